' Lets the user pick assets that have not yet been transferred, collect their codes in a list and
' move them all to one department in a single database transaction. Leaving either lookup filter
' reloads the grid through displayGrid. The add and remove buttons copy asset codes between the
' grid and transferList and keep the count label current. BtnTransOut then calls the
' ASSET_TRANSFER stored procedure once per listed code. The form shares one SqlConnection whose
' connection string is set in Load before any query, and the methods here open it only around
' their own work and close it in Finally blocks.
Imports System.Data.SqlClient

Public Class AS01
    ''' <summary>
    ''' Shared by every query on this form; the methods in this class open it just before their
    ''' database work and close it afterwards.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' SQL text for the two lookup controls, assigned once in Load.
    ''' </summary>
    Dim depSqlStr, groupSqlStr As String

    ''' <summary>
    ''' Re-enables the two mainMenu controls tied to this form when it closes.
    ''' </summary>
    Private Sub AS01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.BtnTransOut.Enabled = True
        mainMenu.mnuAS01.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be assigned before fillLookup and setMaskTransDep run, since both
    ''' use sqlconn.
    ''' </summary>
    Private Sub AS01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Icon Program
        Me.Icon = loginForm.Icon

        ' SQL Connection String
        sqlconn.ConnectionString = getSqlConnectionStr()

        ' Header
        lblHeader.Text = Me.Text

        ' SQL String
        depSqlStr = "SELECT DEPARTMENT_ID, DEPARTMENT_NAME FROM SOLDEVO_DEPARTMENT"
        groupSqlStr = "SELECT ASSET_GROUP, ASSET_GROUP_DESC FROM SOLDEVO_GROUP"

        ' Fill data to lookupEdit
        fillLookup(sqlconn, groupSqlStr, LueAssetGroup, "ASSET_GROUP", "ASSET_GROUP_DESC", "ASSET_GROUP", "ASSET_GROUP", False)
        ' The group lookup is keyed and shown by ASSET_GROUP and the department lookup by
        ' DEPARTMENT_ID; only the final Boolean differs in form between the two calls.
        fillLookup(sqlconn, depSqlStr, LueDepartCode, "DEPARTMENT_ID", "DEPARTMENT_NAME", "DEPARTMENT_ID", "DEPARTMENT_ID", True)

        ' Clear status bar hint
        lblTotalList.Text = "ทั้งหมด 0 รายการ"

        ' set control properties
        setMaskTransDep()

        ' Clear data
        transferList.Items.Clear()
        ' Resets the form to the same empty state that BtnTransOut restores after a successful
        ' transfer.
        DataTable1.Clear()
        LueAssetGroup.Text = ""
        LueDepartCode.Text = ""
        TbxTransTo.Text = ""
        LueAssetGroup.ClosePopup() 'ClosePopup
        LueDepartCode.ClosePopup() 'ClosePopup

    End Sub

    ''' <summary>
    ''' Returns True when the code is already an item of transferList, since IndexOf gives -1 when
    ''' it is absent. The add buttons use this to keep each asset code in the list at most once.
    ''' </summary>
    Private Function checkInList(ByVal assetCode As String) As Boolean

        Select Case transferList.Items.IndexOf(assetCode)

            Case Is > -1
                Return True

            Case Else
                Return False

        End Select

    End Function

    ''' <summary>
    ''' Rebuilds DataTable1 from the current text of both lookups, picking one of four query forms
    ''' by which filters are filled in. Every form lists only items whose TRANS_FLAG is null and
    ''' joins each item to its group row. The caller must open the connection first and close it
    ''' afterwards.
    ''' </summary>
    Private Sub displayGrid(ByVal sqlconnect As SqlClient.SqlConnection)

        Dim objCmd As SqlClient.SqlCommand = sqlconnect.CreateCommand
        Dim objAdapter As New SqlClient.SqlDataAdapter
        Dim selAssetGroup, selDepartCode As String

        selAssetGroup = Me.LueAssetGroup.Text
        selDepartCode = Me.LueDepartCode.Text

        ' Prepended to every WHERE clause; its trailing 'and' joins it to the group-join condition
        ' that follows.
        Dim sqlWhere As String = "TRANS_FLAG is null and "

        If selAssetGroup = "" And selDepartCode = "" Then

            ' No filter given, so the query lists all untransferred items. Style 103 of CONVERT
            ' turns the four dates into dd/mm/yyyy text.
            objCmd.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, " & _
                                 "        CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, " & _
                                 "        CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, " & _
                                 "        CONVERT(VARCHAR(20),END_DATE,103) END_DATE, " & _
                                 "        AI.ASSET_CODE, " & _
                                 "        AI.ASSET_GROUP, " & _
                                 "        AI.ASSET_TYPE, " & _
                                 "        AI.AC_CODE, " & _
                                 "        AG.ASSET_GROUP_DESC, " & _
                                 "        AI.PURCHASE_CODE, " & _
                                 "        AI.MODEL, " & _
                                 "        AI.QTY, " & _
                                 "        AI.PRICE, " & _
                                 "        AI.REF, " & _
                                 "        AI.LIFE, " & _
                                 "        AI.REMARK, " & _
                                 "        AI.CANCEL_FLAG, " & _
                                 "        AI.REPORT_DP_FLAG, " & _
                                 "        AI.LOCATION, " & _
                                 "        AI.TRANS_FLAG, " & _
                                 "        AI.TRANSFER_FROM, " & _
                                 "        AI.TRANSFER_TO, " & _
                                 "        AI.DESTROY_FLAG " & _
                                 " FROM SOLDEVO_ITEM AI, " & _
                                 "      SOLDEVO_GROUP AG " & _
                                 " WHERE " & _
                                 sqlWhere & _
                                 " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP " & _
                                 " AND ORDER BY AI.ASSET_CODE ASC"

        ElseIf selAssetGroup <> "" And selDepartCode = "" Then

            ' Group only: this filters on the item's own ASSET_GROUP column, while the join to
            ' SOLDEVO_GROUP still matches characters 10 to 15 of ASSET_CODE.
            objCmd.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, " & _
                                 "        CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, " & _
                                 "        CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, " & _
                                 "        CONVERT(VARCHAR(20),END_DATE,103) END_DATE, " & _
                                 "        AI.ASSET_CODE, " & _
                                 "        AI.ASSET_GROUP, " & _
                                 "        AI.ASSET_TYPE, " & _
                                 "        AI.AC_CODE, " & _
                                 "        AG.ASSET_GROUP_DESC, " & _
                                 "        AI.PURCHASE_CODE, " & _
                                 "        AI.MODEL, " & _
                                 "        AI.QTY, " & _
                                 "        AI.PRICE, " & _
                                 "        AI.REF, " & _
                                 "        AI.LIFE, " & _
                                 "        AI.REMARK, " & _
                                 "        AI.CANCEL_FLAG, " & _
                                 "        AI.REPORT_DP_FLAG, " & _
                                 "        AI.LOCATION, " & _
                                 "        AI.TRANS_FLAG, " & _
                                 "        AI.TRANSFER_FROM, " & _
                                 "        AI.TRANSFER_TO, " & _
                                 "        AI.DESTROY_FLAG " & _
                                 " FROM SOLDEVO_ITEM  AI, " & _
                                 "      SOLDEVO_GROUP AG " & _
                                 " WHERE " & _
                                 sqlWhere & _
                                 " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP " & _
                                 " AND AI.ASSET_GROUP = @ASSET_GROUP " & _
                                 " ORDER BY AI.ASSET_CODE ASC"
            objCmd.Parameters.AddWithValue("@ASSET_GROUP", selAssetGroup)

        ElseIf selAssetGroup = "" And selDepartCode <> "" Then

            ' Department only: the department is read from ASSET_CODE itself, as characters 6 to
            ' 8. A row matches only when those three characters equal the lookup text exactly.
            objCmd.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, " & _
                                 "        CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, " & _
                                 "        CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, " & _
                                 "        CONVERT(VARCHAR(20),END_DATE,103) END_DATE, " & _
                                 "        AI.ASSET_CODE, " & _
                                 "        AI.ASSET_GROUP, " & _
                                 "        AI.ASSET_TYPE, " & _
                                 "        AI.AC_CODE, " & _
                                 "        AG.ASSET_GROUP_DESC, " & _
                                 "        AI.PURCHASE_CODE, " & _
                                 "        AI.MODEL, " & _
                                 "        AI.QTY, " & _
                                 "        AI.PRICE, " & _
                                 "        AI.REF, " & _
                                 "        AI.LIFE, " & _
                                 "        AI.REMARK, " & _
                                 "        AI.CANCEL_FLAG, " & _
                                 "        AI.REPORT_DP_FLAG, " & _
                                 "        AI.LOCATION, " & _
                                 "        AI.TRANS_FLAG, " & _
                                 "        AI.TRANSFER_FROM, " & _
                                 "        AI.TRANSFER_TO, " & _
                                 "        AI.DESTROY_FLAG " & _
                                 " FROM SOLDEVO_ITEM  AI, " & _
                                 "      SOLDEVO_GROUP AG " & _
                                 " WHERE " & _
                                 sqlWhere & _
                                 " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP " & _
                                 " AND SUBSTRING(AI.ASSET_CODE,6,3) = @DEPART_CODE " & _
                                 " ORDER BY AI.ASSET_CODE ASC"
            objCmd.Parameters.AddWithValue("@DEPART_CODE", selDepartCode)

        Else

            ' Both filters are given, so the group column and the department characters must both
            ' match.
            objCmd.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, " & _
                                 "        CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, " & _
                                 "        CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, " & _
                                 "        CONVERT(VARCHAR(20),END_DATE,103) END_DATE, " & _
                                 "        AI.ASSET_CODE, " & _
                                 "        AI.ASSET_GROUP, " & _
                                 "        AI.ASSET_TYPE, " & _
                                 "        AI.AC_CODE, " & _
                                 "        AG.ASSET_GROUP_DESC, " & _
                                 "        AI.PURCHASE_CODE, " & _
                                 "        AI.MODEL, " & _
                                 "        AI.QTY, " & _
                                 "        AI.PRICE, " & _
                                 "        AI.REF, " & _
                                 "        AI.LIFE, " & _
                                 "        AI.REMARK, " & _
                                 "        AI.CANCEL_FLAG, " & _
                                 "        AI.REPORT_DP_FLAG, " & _
                                 "        AI.LOCATION, " & _
                                 "        AI.TRANS_FLAG, " & _
                                 "        AI.TRANSFER_FROM, " & _
                                 "        AI.TRANSFER_TO, " & _
                                 "        AI.DESTROY_FLAG " & _
                                 " FROM SOLDEVO_ITEM  AI, " & _
                                 "      SOLDEVO_GROUP AG " & _
                                 " WHERE " & _
                                 sqlWhere & _
                                 " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP " & _
                                 " AND AI.ASSET_GROUP = @ASSET_GROUP " & _
                                 " AND SUBSTRING(AI.ASSET_CODE,6,3) = @DEPART_CODE " & _
                                 " ORDER BY AI.ASSET_CODE ASC"
            objCmd.Parameters.AddWithValue("@ASSET_GROUP", selAssetGroup)
            objCmd.Parameters.AddWithValue("@DEPART_CODE", selDepartCode)

        End If

        ' DataSet1 is cleared before the fill, and Fill adds the query's rows to DataTable1.
        objAdapter.SelectCommand = objCmd
        Me.DataSet1.Clear()
        objAdapter.Fill(Me.DataTable1)

    End Sub

    ''' <summary>
    ''' Reloads the grid only when the group lookup has text, so emptying it leaves the grid as it
    ''' was. displayGrid also applies the department lookup's current text, and Finally closes the
    ''' connection even if the query throws.
    ''' </summary>
    Private Sub LueAssetGroup_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetGroup.Leave
        If Me.LueAssetGroup.Text = "" Then
            'Do nothing
        Else
            sqlconn.Open()
            Try
                displayGrid(sqlconn)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Works like the group handler but is triggered by leaving the department lookup.
    ''' </summary>
    Private Sub LueDepartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueDepartCode.Leave
        If Me.LueDepartCode.Text = "" Then
            'Do nothing
        Else
            sqlconn.Open()
            Try
                displayGrid(sqlconn)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds the asset codes of the selected grid rows. Only non-negative row handles are kept
    ''' before GetDataRow is called, and codes already listed are skipped.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim selectedIndices As List(Of Integer)
        Dim i As Int32

        If Me.GridView1.SelectedRowsCount >= 1 Then

            selectedIndices = New List(Of Int32)
            ' Handles are gathered into a list first, so the second loop works from a fixed set.
            For i = 0 To Me.GridView1.SelectedRowsCount - 1
                If Me.GridView1.GetSelectedRows()(i) > -1 Then selectedIndices.Add(Me.GridView1.GetSelectedRows()(i))
            Next

            For Each i In selectedIndices
                Select Case checkInList(Me.GridView1.GetDataRow(i)("ASSET_CODE").ToString)
                    Case False
                        transferList.Items.Add(Me.GridView1.GetDataRow(i)("ASSET_CODE").ToString)
                    Case Else
                        'Do Nothing
                End Select
            Next

        End If

        ' Status text showing the current number of listed codes.
        lblTotalList.Text = "ทั้งหมด " & transferList.Items.Count.ToString & " รายการ"

    End Sub

    ''' <summary>
    ''' Walks every row index from 0 to RowCount - 1 and adds each code that is not yet in
    ''' transferList.
    ''' </summary>
    Private Sub btnAddAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAll.Click
        Dim i As Int32

        For i = 0 To Me.GridView1.RowCount - 1

            Select Case checkInList(Me.GridView1.GetDataRow(i)("ASSET_CODE").ToString)
                Case False
                    transferList.Items.Add(Me.GridView1.GetDataRow(i)("ASSET_CODE").ToString)
                Case Else
                    'Do nothing
            End Select

        Next i

        lblTotalList.Text = "ทั้งหมด " & transferList.Items.Count.ToString & " รายการ"

    End Sub

    ''' <summary>
    ''' Removes the selected items in three steps: copy the indices, turn them into item strings,
    ''' and only then remove them. Each removal shifts later indices and changes SelectedIndices;
    ''' with items 1 and 3 of five selected, removing item 1 first would move old item 3 to index 2.
    ''' Removing by value is exact because the add buttons never list a code twice.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim selectedIndices As List(Of Integer)
        Dim selectedItems As List(Of String)
        Dim i As Int32
        Dim currentIndex As Int32
        Dim currentItem As String

        If transferList.Items.Count > 0 Then

            If transferList.SelectedIndices.Count >= 1 Then

                selectedItems = New List(Of String)
                selectedIndices = New List(Of Int32)
                For i = 0 To transferList.SelectedIndices.Count - 1
                    selectedIndices.Add(transferList.SelectedIndices(i))
                Next

                For Each currentIndex In selectedIndices
                    selectedItems.Add(transferList.Items(currentIndex).ToString)
                Next

                For Each currentItem In selectedItems
                    transferList.Items.Remove(currentItem)
                Next

            End If
        End If

        ' Refreshes the count after removal, or unchanged when nothing was selected.
        lblTotalList.Text = "ทั้งหมด " & transferList.Items.Count.ToString & " รายการ"

    End Sub

    Private Sub btnRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAll.Click

        ' The label is rebuilt from the list's count, which is now zero.
        transferList.Items.Clear()
        lblTotalList.Text = "ทั้งหมด " & transferList.Items.Count.ToString & " รายการ"

    End Sub

    ''' <summary>
    ''' Builds a regular-expression mask for TbxTransTo from every DEPARTMENT_ID, so the destination
    ''' box accepts only one of those IDs. For IDs 01 and 02 the loop yields '01|02|', and the
    ''' trailing pipe is cut to give the alternation '01|02'.
    ''' </summary>
    Private Sub setMaskTransDep()
        Dim strDepart As String = ""

        sqlconn.Open()

        Try

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            Dim sdr As SqlDataReader

            sqlcmd.CommandText = "SELECT DEPARTMENT_ID FROM SOLDEVO_DEPARTMENT " & _
                                 "ORDER BY DEPARTMENT_ID ASC "

            sdr = sqlcmd.ExecuteReader

            While sdr.Read
                strDepart = strDepart & sdr("DEPARTMENT_ID").ToString & "|"
            End While

            sdr.Close()

        Catch ex As Exception

            ' A read error is only shown to the user; the mask is still set from whatever IDs were
            ' read before it.
            msgErr(ex.Message)

        Finally

            sqlconn.Close()

        End Try

        ' Drops the final separator; the Length check keeps Remove from getting index -1 when no
        ' row was read.
        If strDepart.Length > 0 Then strDepart = strDepart.Remove(strDepart.Length - 1, 1)

        TbxTransTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        TbxTransTo.Properties.Mask.EditMask = strDepart

    End Sub

    ''' <summary>
    ''' Transfers every listed asset to the department in TbxTransTo. Both checks run before the
    ''' connection opens. All stored-procedure calls share one transaction, so one failed asset
    ''' rolls back those already sent, and the form is reset only after a successful commit.
    ''' </summary>
    Private Sub BtnTransOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTransOut.Click
        Dim complete As Boolean = False
        Dim trans As SqlTransaction
        Dim increCnt As Int32

        If TbxTransTo.Text = "" Then
            msgErr("กรุณากรอกแผนกที่จะโอน")
            TbxTransTo.Focus()
            Exit Sub
        End If

        If transferList.Items.Count = 0 Then
            msgErr("ไม่มีรายการทรัพย์สินที่จะโอน")
            Exit Sub
        End If

        sqlconn.Open()

        trans = sqlconn.BeginTransaction

        Try

            ' Builds one command per listed code. Each command must carry the transaction, because
            ' ADO.NET refuses to run a command on a connection that has a pending local
            ' transaction unless its Transaction is set.
            For increCnt = 0 To transferList.Items.Count - 1

                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.Transaction = trans
                cmd.CommandText = "[ASSET_TRANSFER]"
                cmd.CommandType = CommandType.StoredProcedure
                ' The timeout is in seconds, applied to each stored-procedure call.
                cmd.CommandTimeout = 1000

                cmd.Parameters.AddWithValue("@P_ASSET_CODE", transferList.Items(increCnt).ToString)
                cmd.Parameters.AddWithValue("@P_TRANSFER_TO", TbxTransTo.Text)
                ' The user from assetModule.LoginUser is sent with every transfer.
                cmd.Parameters.AddWithValue("@P_USER_ID", assetModule.LoginUser)

                cmd.ExecuteNonQuery()

            Next increCnt
            trans.Commit()
            ' Set only after Commit returns, so the reset below never runs after a rollback.
            complete = True

        Catch ex As Exception

            ' Undoes every transfer made in this click, not only the failing one, before the error
            ' is shown.
            trans.Rollback()
            msgErr(ex.Message)

        Finally

            sqlconn.Close()

        End Try

        ' On success the list, grid, filters and destination box are cleared, matching the state
        ' Load leaves.
        If complete = True Then

            'Clear data
            transferList.Items.Clear()
            DataTable1.Clear()
            LueAssetGroup.Text = ""
            LueDepartCode.Text = ""
            TbxTransTo.Text = ""
            LueAssetGroup.ClosePopup() 'ClosePopup
            LueDepartCode.ClosePopup() 'ClosePopup

            ' Clear status bar hint
            lblTotalList.Text = "ทั้งหมด 0 รายการ"

            msgOK("ทำรายการโอนเรียบร้อย")

        End If
    End Sub
End Class
