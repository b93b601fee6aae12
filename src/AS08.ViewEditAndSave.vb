' Lets a user look up the depreciation rows for one account code, edit the twelve period amounts
' in a grid, and write them back. View clears the form, LoadDetail fills DataTable1 from
' SOLDEVO_DEPRE and the item price total from SOLDEVO_ITEM, and CAL_Total_Depre sums AC_DEPRE into
' TbxTotalDepre. Grid edits to DP1 to DP12 recompute that row's AC_DEPRE and the total. Save sends
' every row of DataTable1 through a stored procedure in one transaction and reloads on success.
' All database work shares the form-level sqlconn, whose connection string is set on Load.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data
Partial Public Class AS08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the price box and empties DataTable1 but leaves tbxAccode alone, so View can reload
    ''' the same code; Load and Clear blank the code themselves.
    ''' </summary>
    Private Sub ClearControl()

        TbxTotalPrice.Text = ""
        DataTable1.Clear()

    End Sub

    Private Sub AS08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' sqlconn gets its connection string here, before any LoadDetail or SaveData call opens
        ' it.
        sqlconn.ConnectionString = assetModule.getSqlConnectionStr()
        ClearControl()
        tbxAccode.Text = ""
    End Sub

    Private Sub AS08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When this form closes, sets the edit button and the AS08 menu item on mainMenu back to
        ' enabled.
        mainMenu.BtnEditDP.Enabled = True
        mainMenu.mnuAS08.Enabled = True
    End Sub

    Private Sub LoadDetail()
        '----  ทรัพย์สิน  ----
        DataTable1.Clear()
        Try
            sqlconn.Open()
            Dim sad As SqlDataAdapter
            Dim sdr As SqlDataReader
            Dim com As SqlCommand = sqlconn.CreateCommand

            ' Dates come back as text in SQL Server style 103 (dd/mm/yyyy), and STATUS codes '0',
            ' '*', 'E' and '@' become display labels, with any other code shown empty. Rows are
            ' ordered by asset and then depreciation year, so each asset's years sit together.
            com.CommandText = " SELECT [ASSET_CODE], [DESCRIPTION], [MODEL], [ASSET_PRICE], [ASSET_RATE], [AC_DEPRE], [DEPRE_YEAR] " & _
                 " , [DP1], [DP2], [DP3], [DP4], [DP5], [DP6], [DP7], [DP8], [DP9], [DP10], [DP11], [DP12] " & _
                 " , (CASE WHEN STATUS = '0' THEN 'ทรัพย์สินใหม่' " & _
                 " " & vbTab & "WHEN STATUS = '*' THEN 'กำลังหักค่าเสื่อมอยู่' " & _
                 " " & vbTab & "WHEN STATUS = 'E' THEN 'หักค่าเสื่อมหมดแล้ว' " & _
                 " " & vbTab & "WHEN STATUS = '@' THEN 'ปิดบัญชี/ขายแล้ว' " & _
                 " " & vbTab & "ELSE '' END" & vbTab & "  " & _
                 " " & vbTab & ") [STATUS] " & _
                 " , CONVERT(VARCHAR(10), END_DATE, 103) END_DATE, [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE " & _
                 " , CONVERT(VARCHAR(10), [DEPRE_DATE], 103) DEPRE_DATE " & _
                 " , CONVERT(VARCHAR(10), [EXPIRE_DATE], 103) EXPIRE_DATE " & _
                 " , [AC_CODE] " & _
                 " , CONVERT(VARCHAR(10), [BUY_DATE], 103) BUY_DATE, CONVERT(VARCHAR(10), [BEGIN_DATE] , 103) BEGIN_DATE " & _
                 " FROM [SOLDEVO_DEPRE] " & _
                 " WHERE AC_CODE = @AC_CODE order by ac_code, asset_code, depre_year "


            com.CommandType = CommandType.Text
            ' The code is trimmed here, so "A01 " and "A01" query the same rows.
            com.Parameters.AddWithValue("@AC_CODE", tbxAccode.Text.Trim)

            sad = New SqlDataAdapter
            sad.SelectCommand = com
            ' Fill runs on the connection opened above and leaves it open for the second query
            ' below.
            sad.Fill(DataTable1)

            Dim comp As SqlCommand = sqlconn.CreateCommand
            comp.CommandText = " SELECT AC_CODE,SUM(ISNULL(PRICE,0)) PRICE " & _
                " FROM SOLDEVO_ITEM  " & _
                " WHERE AC_CODE = @AC_CODE " & _
                " GROUP BY AC_CODE "

            comp.Parameters.AddWithValue("@AC_CODE", tbxAccode.Text.Trim)

            ' GROUP BY on a single code yields at most one row; ISNULL makes null prices count as
            ' 0.
            sdr = comp.ExecuteReader()
            ' With no matching items, Read is False and TbxTotalPrice keeps what it held; after a
            ' save, which reloads without ClearControl, that is the earlier total.
            If sdr.Read() Then
                TbxTotalPrice.Text = sdr("PRICE").ToString
            End If

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            ' Runs whether or not a query failed, and closing the connection also ends the open
            ' reader.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Only an exactly empty box is rejected; a code of spaces passes here and is trimmed to
        ' empty in LoadDetail.
        If tbxAccode.Text = "" Then
            MessageBox.Show("กรุณากรอกรหัสบัญชีที่ต้องการแก้ไขค่าเสื่อมราคา")
            tbxAccode.Focus()
            Exit Sub
        Else
        End If
        ' Order matters: clear, load the rows, then total the loaded AC_DEPRE values.
        ClearControl()
        LoadDetail()
        CAL_Total_Depre()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        tbxAccode.Text = ""
    End Sub

    Private Sub AdvBandedGridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles AdvBandedGridView1.CellValueChanged

        ' Only edits to the twelve period columns recompute AC_DEPRE; other columns go straight to
        ' the total at the end.
        If e.Column Is AdvBandedGridView1.Columns.Item("DP1") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP2") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP3") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP4") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP5") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP6") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP7") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP8") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP9") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP10") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP11") _
            Or e.Column Is AdvBandedGridView1.Columns.Item("DP12") Then

            Dim R As DataRow = Nothing
            Dim Ac_Dep As Decimal
            ' A handle of -999998 is read through the view itself; any other handle is mapped to
            ' its source index in DataTable1.
            If e.RowHandle = -999998 Then
                R = AdvBandedGridView1.GetDataRow(e.RowHandle)
            Else
                R = DataTable1.Rows(AdvBandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' Val turns empty or DBNull cells (ToString gives "") into 0, so DP1 = 100, DP2 = 50
            ' and the rest empty gives AC_DEPRE = 150.
            Ac_Dep = Val(R("DP1").ToString) + Val(R("DP2").ToString) + Val(R("DP3").ToString) + Val(R("DP4").ToString) + Val(R("DP5").ToString) + Val(R("DP6").ToString) _
                        + Val(R("DP7").ToString) + Val(R("DP8").ToString) + Val(R("DP9").ToString) + Val(R("DP10").ToString) + Val(R("DP11").ToString) + Val(R("DP12").ToString)

            R("AC_DEPRE") = Ac_Dep

        End If
        ' Runs after every cell change, so TbxTotalDepre follows each edit.
        CAL_Total_Depre()
    End Sub

    Private Sub CAL_Total_Depre()
        Dim total As Decimal = 0
        ' An empty table leaves the total at 0; two rows with AC_DEPRE 150 and 200 give 350.
        If DataTable1.Rows.Count > 0 Then
            For Each R As DataRow In DataTable1.Rows
                total += Val(R("AC_DEPRE").ToString)
            Next
        End If
        TbxTotalDepre.EditValue = total
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Recomputes the shown total from the grid rows before they are written.
        CAL_Total_Depre()
        ' LoadDetail runs only when SaveData succeeds, so grid edits are kept when the save
        ' fails.
        If SaveData() Then LoadDetail()

    End Sub

    Private Function SaveData() As Boolean
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand

            ' Every row's write goes through this one transaction, committed only after the loop
            ' finishes.
            Dim sqlTran As SqlTransaction =
            sqlconn.BeginTransaction

            sqlCmd = sqlconn.CreateCommand
            sqlCmd.Connection = sqlconn
            sqlCmd.Transaction = sqlTran

            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[Asset_Edit_depre_save]"
            ' Parameters are created once and their values overwritten for each row; all are
            ' VarChar(255), so numeric amounts are sent as text for the procedure to handle.
            sqlCmd.Parameters.Add("@P_AC_CODE", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@P_ASSET_CODE", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@P_DEPRE_YEAR", SqlDbType.VarChar, 255)

            sqlCmd.Parameters.Add("@p_DP1", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP2", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP3", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP4", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP5", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP6", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP7", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP8", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP9", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP10", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP11", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_DP12", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@p_AC_DEPRE", SqlDbType.VarChar, 255)

            ' The user id is set once and shared by every row's call.
            sqlCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            For Each R As DataRow In DataTable1.Rows
                sqlCmd.Parameters("@P_AC_CODE").Value = R("AC_CODE")
                sqlCmd.Parameters("@P_ASSET_CODE").Value = R("ASSET_CODE")
                sqlCmd.Parameters("@P_DEPRE_YEAR").Value = R("DEPRE_YEAR")

                sqlCmd.Parameters("@p_DP1").Value = R("DP1")
                sqlCmd.Parameters("@p_DP2").Value = R("DP2")
                sqlCmd.Parameters("@p_DP3").Value = R("DP3")
                sqlCmd.Parameters("@p_DP4").Value = R("DP4")
                sqlCmd.Parameters("@p_DP5").Value = R("DP5")
                sqlCmd.Parameters("@p_DP6").Value = R("DP6")
                sqlCmd.Parameters("@p_DP7").Value = R("DP7")
                sqlCmd.Parameters("@p_DP8").Value = R("DP8")
                sqlCmd.Parameters("@p_DP9").Value = R("DP9")
                sqlCmd.Parameters("@p_DP10").Value = R("DP10")
                sqlCmd.Parameters("@p_DP11").Value = R("DP11")
                sqlCmd.Parameters("@p_DP12").Value = R("DP12")
                sqlCmd.Parameters("@p_AC_DEPRE").Value = R("AC_DEPRE")
                ' One procedure call per row of DataTable1, identified by account, asset and
                ' depreciation year.
                sqlCmd.ExecuteNonQuery()
            Next
            sqlTran.Commit()
            ' Set only after the commit; on any exception the function returns its default False,
            ' so btnSave_Click skips the reload.
            SaveData = True
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed whether the save succeeded or not.
            sqlconn.Close()
        End Try
    End Function

End Class
