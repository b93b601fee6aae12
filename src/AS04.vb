' Builds asset sticker reports from the asset item table, filtered by asset group, an optional
' department code and an optional running-number range taken from fixed positions inside each
' asset code. The shared connection is opened and closed inside each handler, or left for the data
' adapter to manage. Load must run before any button because it sets the connection string and the
' lookup queries. Preview buttons query and show a report at once. Add Print appends matching rows
' to the form's DataTable1 so several selections can build up before Print A4 Continue prints them
' together; Clear resets that batch.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Public Class AS04
    ''' <summary>
    ''' One connection shared by every handler; each handler opens it and closes it in Finally, so
    ''' only one query uses it at a time.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Dim depSqlStr As String
    Dim groupSqlStr As String

    Private Sub AS04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the two main menu entries when this form closes.
        mainMenu.btnPrintSticker.Enabled = True
        mainMenu.mnuAS04.Enabled = True
    End Sub

    Private Sub AS04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblHeader.Text = Me.Text
        Me.Icon = mainMenu.Icon

        ' The connection string and both lookup queries must be set here, before clearData uses
        ' them to fill the lookups.
        sqlconn.ConnectionString = getSqlConnectionStr()
        depSqlStr = "SELECT DEPARTMENT_ID, DEPARTMENT_NAME FROM SOLDEVO_DEPARTMENT"
        groupSqlStr = "SELECT ASSET_GROUP, ASSET_GROUP_DESC FROM SOLDEVO_GROUP"
        clearData()
    End Sub

    Private Sub clearData()
        ' The two lookups are filled with the same routine but differ in the last argument: False
        ' for the asset group, True for the department.
        fillLookup(sqlconn, groupSqlStr, LueAssetGroup, "ASSET_GROUP", "ASSET_GROUP_DESC", "ASSET_GROUP", "ASSET_GROUP", False)
        fillLookup(sqlconn, depSqlStr, LueDepartCode, "DEPARTMENT_ID", "DEPARTMENT_NAME", "DEPARTMENT_ID", "DEPARTMENT_ID", True)
        ' Empties the batch that Add Print fills, and blanks both lookups so the next search
        ' starts without filters.
        DataTable1.Clear()
        LueAssetGroup.Text = ""
        LueDepartCode.Text = ""

        LueAssetGroup.ClosePopup()
        LueDepartCode.ClosePopup()

        LueAssetGroup.Focus()

    End Sub

    Private Sub BtnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview.Click
        Try

            Dim sqlDa As New SqlClient.SqlDataAdapter
            sqlDa.SelectCommand = sqlconn.CreateCommand
            ' Empty filter values switch a condition off through the '' = @param test, so all four
            ' parameters are always added. Characters 6 to 8 of ASSET_CODE are the department and
            ' characters 17 to 20 the running number. Both are compared as text, so bounds must be
            ' zero-padded: '10' sorts after '0020'.
            sqlDa.SelectCommand.CommandText = "SELECT AI.ASSET_CODE, AI.ASSET_CODE ASSET_CODE_BARCODE, AC_CODE FROM SOLDEVO_ITEM AI LEFT JOIN SOLDEVO_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP " & _
                                            " WHERE AI.ASSET_GROUP = @ASSET_GROUP " & _
                                            " and ('' = @DEPARTMENT or SUBSTRING(AI.ASSET_CODE,6,3) = @DEPARTMENT) " & _
                                            " and ('' = @RUNNING_FROM or SUBSTRING(AI.ASSET_CODE,17,4) >= @RUNNING_FROM) " & _
                                            " and ('' = @RUNNING_TO or SUBSTRING(AI.ASSET_CODE,17,4) <= @RUNNING_TO)"
            sqlDa.SelectCommand.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text.Trim())
            sqlDa.SelectCommand.Parameters.AddWithValue("@DEPARTMENT", LueDepartCode.Text.Trim())
            sqlDa.SelectCommand.Parameters.AddWithValue("@RUNNING_FROM", TbxRunningStart.Text.Trim())
            sqlDa.SelectCommand.Parameters.AddWithValue("@RUNNING_TO", TbxRunningStop.Text.Trim())

            Dim sqlDs As New DataSet

            Dim barCode As New BarcodeConvertData

            ' No explicit Open here: SqlDataAdapter.Fill opens a closed connection itself and
            ' closes it again afterwards.
            sqlDa.Fill(sqlDs, "Sticker")

            ' Each row's barcode column, first a copy of ASSET_CODE from the query, is overwritten
            ' with the Code128 encoding of the code before the rows reach the Crystal report.
            For Each dRow As DataRow In sqlDs.Tables(0).Rows
                dRow("ASSET_CODE_BARCODE") = barCode.Code128(CStr(dRow("ASSET_CODE")), 0)
            Next

            Dim rpt As New BarCodeSticker
            rpt.SetDataSource(sqlDs)
            Me.CrystalReportViewer1.ReportSource = rpt

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Checks the typed asset group when focus leaves the lookup. A match fills the description
    ''' box; no match clears it, shows a message and puts focus back on the lookup.
    ''' </summary>
    Private Sub LueAssetGroup_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueAssetGroup.Leave
        If LueAssetGroup.Text = "" Then
            TbxDesc.Text = ""
        Else

            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.CommandText = "select asset_group, asset_group_desc from soldevo_group where asset_group = @ASSET_GROUP"
                sqlcmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
                Dim mySQLDataReader As SqlDataReader
                mySQLDataReader = sqlcmd.ExecuteReader()
                If mySQLDataReader.Read() Then
                    TbxDesc.Text = mySQLDataReader("asset_group_desc").ToString
                Else
                    TbxDesc.Text = ""
                    MsgBox("ไม่พบหมวดทรัพย์สินนี้")
                    LueAssetGroup.Focus()

                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                LueAssetGroup.Focus()
            Finally
                sqlconn.Close()
            End Try

        End If

    End Sub

    Private Sub BtnPrintA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintA4.Click
        ' The asset group is the one required filter; without it the query would match nothing.
        If LueAssetGroup.Text = "" Then
            MsgBox("กรุณาระบุหมวดทรัพย์สินที่ต้องการก่อน")
            Return
        End If
        Dim stickerRpt As New AssetStickerA4

        Try

            sqlconn.Open()

            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT AI.ASSET_CODE,AC_CODE FROM SOLDEVO_ITEM AI LEFT JOIN SOLDEVO_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP  WHERE AI.ASSET_GROUP = @ASSET_GROUP"
            sqlcmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)

            ' Each optional filter is appended to the SQL only when its box is non-empty, and its
            ' parameter is added only then. Values are not trimmed here, unlike in
            ' BtnPreview_Click.
            If Not LueDepartCode.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,6,3) = @DEPARTMENT"
                sqlcmd.Parameters.AddWithValue("@DEPARTMENT", LueDepartCode.Text)
            End If
            If Not TbxRunningStart.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,17,4) >= @RUNNING_FROM"
                sqlcmd.Parameters.AddWithValue("@RUNNING_FROM", TbxRunningStart.Text)
            End If
            If Not TbxRunningStop.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,17,4) <= @RUNNING_TO"
                sqlcmd.Parameters.AddWithValue("@RUNNING_TO", TbxRunningStop.Text)
            End If

            Dim objDa As New SqlClient.SqlDataAdapter
            Dim blankRow As DataRow
            objDa.SelectCommand = sqlcmd
            objDa.Fill(stickerRpt.DataTable1)

            ' Inserts NudScip empty rows at the top so the first labels on the sheet stay blank;
            ' with a value of 3, printing starts at the fourth label.
            For fi As Integer = 1 To Convert.ToInt32(NudScip.Value)
                blankRow = stickerRpt.DataTable1.NewRow
                stickerRpt.DataTable1.Rows.InsertAt(blankRow, 0)
            Next

            ' These margins fix the A4 label layout and are repeated in BtnPrintA4Cont_Click, so
            ' both paths print onto the same sheet.
            stickerRpt.Margins.Left = 59
            stickerRpt.Margins.Right = 61
            stickerRpt.Margins.Top = 10
            stickerRpt.Margins.Bottom = 0

            ' The count includes the inserted blank rows, so any skip value above zero shows the
            ' preview even when no asset matched.
            If stickerRpt.DataTable1.Rows.Count > 0 Then
                stickerRpt.ShowPreviewDialog()
            Else
                MsgBox("ไม่มีทรัพย์สินใดๆ ตามข้อมูลที่ระบุ")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Prints the batch collected by Add Print. Unlike Print A4, it does not query the database or
    ''' add blank rows.
    ''' </summary>
    Private Sub BtnPrintA4Cont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintA4Cont.Click

        Dim stickerRpt As New AssetStickerA4

        For Each dr As DataRow In Me.DataTable1.Rows
            stickerRpt.DataTable1.ImportRow(dr)
        Next
        stickerRpt.DataTable1 = Me.DataTable1

        stickerRpt.Margins.Left = 59
        stickerRpt.Margins.Right = 61
        stickerRpt.Margins.Top = 10
        stickerRpt.Margins.Bottom = 0

        If stickerRpt.DataTable1.Rows.Count > 0 Then
            stickerRpt.ShowPreviewDialog()
        Else
            MsgBox("ยังไม่ได้กำหนดรายการที่ต้องการพิมพ์")
        End If

    End Sub

    Private Sub BtnAddPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddPrint.Click
        ' Add Print adds rows without querying a new report, so it uses the same required asset
        ' group check as Print A4.
        If LueAssetGroup.Text = "" Then
            MsgBox("กรุณาระบุหมวดทรัพย์สินที่ต้องการก่อน")
            Return
        End If
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT AI.ASSET_CODE,AC_CODE FROM SOLDEVO_ITEM AI LEFT JOIN SOLDEVO_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP  WHERE AI.ASSET_GROUP = @ASSET_GROUP"
            sqlcmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            If Not LueDepartCode.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,6,3) = @DEPARTMENT"
                sqlcmd.Parameters.AddWithValue("@DEPARTMENT", LueDepartCode.Text)
            End If
            If Not TbxRunningStart.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,17,4) >= @RUNNING_FROM"
                sqlcmd.Parameters.AddWithValue("@RUNNING_FROM", TbxRunningStart.Text)
            End If
            If Not TbxRunningStop.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,17,4) <= @RUNNING_TO"
                sqlcmd.Parameters.AddWithValue("@RUNNING_TO", TbxRunningStop.Text)
            End If

            Dim objDa As New SqlClient.SqlDataAdapter
            objDa.SelectCommand = sqlcmd
            ' Fill adds rows to the existing DataTable1 rather than replacing it, so each click
            ' extends the batch. Running the same filters twice adds the same assets twice.
            objDa.Fill(DataTable1)

            ' The page count assumes 24 stickers per page: 30 stickers give 30 / 24 = 1.25 pages.
            lblStickerCount.Text = "จำนวนสติ๊กเกอร์ที่เลือกไว้  " & DataTable1.Rows.Count.ToString & " ดวง = " & ((DataTable1.Rows.Count) / 24).ToString("0.00") & " หน้า"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Clears the form's DataSet1 and resets the label to zero stickers and zero pages.
        Me.DataSet1.Clear()
        lblStickerCount.Text = "จำนวนสติ๊กเกอร์ที่เลือกไว้  0 ดวง = 0 หน้า"

    End Sub

    ''' <summary>
    ''' Uses the AssetSticker layout with the same optional filters as Print A4. There is no check
    ''' for an asset group, no blank rows and no margin changes, and the preview opens even when no
    ''' rows match.
    ''' </summary>
    Private Sub BtnPreviewDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviewDefault.Click
        Dim stickerRpt As AssetSticker = New AssetSticker

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT AI.ASSET_CODE,AC_CODE FROM SOLDEVO_ITEM AI LEFT JOIN SOLDEVO_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP  WHERE AI.ASSET_GROUP = @ASSET_GROUP"
            sqlcmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.Text)
            If Not LueDepartCode.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,6,3) = @DEPARTMENT"
                sqlcmd.Parameters.AddWithValue("@DEPARTMENT", LueDepartCode.Text)
            End If
            If Not TbxRunningStart.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,17,4) >= @RUNNING_FROM"
                sqlcmd.Parameters.AddWithValue("@RUNNING_FROM", TbxRunningStart.Text)
            End If
            If Not TbxRunningStop.Text = "" Then
                sqlcmd.CommandText = sqlcmd.CommandText & "   and SUBSTRING(AI.ASSET_CODE,17,4) <= @RUNNING_TO"
                sqlcmd.Parameters.AddWithValue("@RUNNING_TO", TbxRunningStop.Text)
            End If

            Dim objDa As New SqlClient.SqlDataAdapter
            objDa.SelectCommand = sqlcmd
            objDa.Fill(stickerRpt.DataTable1)

            stickerRpt.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
