' Loads asset rows from a chosen XML file into DataTable1, checks them, and saves the accepted
' rows through the AST01_PROC001 stored procedure. BtnLoadXML fills the table and disables Save.
' BtnGetData then sets CHECK_STATUS on each row, and enables Save only when the file has no
' repeated ASSET_CODE and every row was checked. btnSave inserts the rows marked OK in one
' transaction and removes them from the table. SqlConn is shared by both database steps and is
' opened and closed within each click.
Imports System.Data.SqlClient
Imports System.text
Imports System.IO


Public Class AST01
    Private Sub ClearControl()
        ' btnSave later converts this value with DateFunction.ThDate2DBDate, so it must stay in
        ' the format THDateNow produces.
        Me.TbxInputDate.Text = DateFunction.THDateNow
        Me.TbeBrowse.Text = ""
        Me.btnSave.Enabled = False
        DataSet1.Clear()
    End Sub
    ''' <summary>
    ''' Always returns True, so saving is gated only by whether btnSave is enabled.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        Return True
    End Function
    Private Sub AST01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuAST01.Enabled = True
    End Sub
    Private Sub AST01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SqlConn.ConnectionString = getSqlConnectionStr()
        ClearControl()
    End Sub
    Private Sub TbeBrowse_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbeBrowse.ButtonClick
        ' Only the first editor button opens the file dialog; any other button is ignored.
        If e.Button Is TbeBrowse.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TbeBrowse.Text = OpenFileDialog1.FileName
            End If
        End If
    End Sub
    Private Sub BtnLoadXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoadXML.Click
        Try
            If TbeBrowse.Text = "" Then
                MsgBox("Please select XML File first.")
                Exit Sub
            End If
            ' The table is cleared first so rows from an earlier file do not mix with the new
            ' ones, and Save stays off until the new rows are checked.
            DataTable1.Clear()
            Me.btnSave.Enabled = False
            DataTable1.ReadXml(TbeBrowse.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub BtnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetData.Click
        ' Loop 1st check duplicate asset code. if found then change check_status = DUT and stop process 
        Dim foundDupAsset As Boolean = False

        ' Each row is compared with every later row, so the outer loop stops one short of the end.
        ' For codes A, B, A, rows 0 and 2 get DUT. Comparison uses ToString, so null and empty
        ' codes match each other.
        For i As Integer = 0 To DataTable1.Rows.Count - 2
            Dim row1 As DataRow = DataTable1.Rows(i)
            For j As Integer = i + 1 To DataTable1.Rows.Count - 1
                If row1.Item("ASSET_CODE").ToString = DataTable1.Rows(j).Item("ASSET_CODE").ToString Then
                    row1.Item("CHECK_STATUS") = "DUT"
                    DataTable1.Rows(j).Item("CHECK_STATUS") = "DUT"
                    foundDupAsset = True
                End If
            Next
        Next
        ' Any in-file duplicate skips the database check entirely, leaving the DUT marks visible
        ' for the user to resolve.
        If foundDupAsset = True Then
            Me.btnSave.Enabled = False
            MsgBox("ใน Table นี้มีหมายเลข Mat No. ซ้ำ กรุณาลบหมายเลขที่ซ้ำ แล้วตรวจสอบใหม่อีกครั้ง")
        Else
            Try
                Me.SqlConn.Open()
                Dim cmd As SqlCommand
                Dim rdr As SqlDataReader
                cmd = SqlConn.CreateCommand
                cmd.CommandText = " select count(*) NCOUNT from SOLDEVO_CHECK " & _
                                  " where ASSET_CODE = @ASSET_CODE "
                ' The parameter is added once and only its value changes per row, so one command
                ' serves the whole loop.
                cmd.Parameters.Add("@ASSET_CODE", SqlDbType.VarChar, 255)
                For Each row As DataRow In DataTable1.Rows
                    ' Resets the status so marks from an earlier run do not carry over.
                    row.Item("CHECK_STATUS") = System.DBNull.Value
                    cmd.Parameters("@ASSET_CODE").Value = row.Item("ASSET_CODE").ToString
                    rdr = cmd.ExecuteReader
                    If rdr.Read Then
                        If Val(rdr.Item("NCOUNT").ToString) > 0 Then
                            row.Item("CHECK_STATUS") = "DUP"
                        End If
                    End If
                    ' The reader must be closed before the next ExecuteReader on the same
                    ' connection.
                    rdr.Close()
                    ' DBNull.ToString gives an empty string, so rows with no existing match become
                    ' OK.
                    If row.Item("CHECK_STATUS").ToString = "" Then
                        row.Item("CHECK_STATUS") = "OK"
                    End If
                Next
                Me.btnSave.Enabled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Me.SqlConn.Close()
            End Try
        End If
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ClearControl()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If ValidateSave() Then
            Try
                Me.SqlConn.Open()
                Dim sqlTrans As SqlTransaction
                Dim sqlCmd As SqlCommand
                ' If any insert throws, Commit is skipped and no rows are removed from the table.
                sqlTrans = SqlConn.BeginTransaction
                sqlCmd = SqlConn.CreateCommand
                sqlCmd.Transaction = sqlTrans
                sqlCmd.Connection = SqlConn
                sqlCmd.CommandType = CommandType.StoredProcedure
                sqlCmd.CommandText = "[AST01_PROC001]"
                sqlCmd.Parameters.AddWithValue("@p_INPUT_DATE", DateFunction.ThDate2DBDate(TbxInputDate.Text))
                sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                sqlCmd.Parameters.Add("@p_ASSET_CODE", SqlDbType.VarChar, 255)
                sqlCmd.Parameters.Add("@p_DEPARTMENT_ID", SqlDbType.VarChar, 255)
                sqlCmd.Parameters.Add("@p_STATUS", SqlDbType.VarChar, 255)
                sqlCmd.Parameters.Add("@p_CHECKER", SqlDbType.VarChar, 255)
                ' Saved rows are collected and deleted after the loop, because deleting inside the
                ' For Each would change the collection being enumerated.
                Dim remRows As New ArrayList
                For Each row As DataRow In DataTable1.Rows
                    If row.Item("CHECK_STATUS").ToString = "OK" Then
                        sqlCmd.Parameters("@p_ASSET_CODE").Value = row.Item("ASSET_CODE")
                        sqlCmd.Parameters("@p_DEPARTMENT_ID").Value = row.Item("DEPARTMENT")
                        sqlCmd.Parameters("@p_STATUS").Value = row.Item("STATUS")
                        sqlCmd.Parameters("@p_CHECKER").Value = row.Item("CHECKER")
                        sqlCmd.ExecuteNonQuery()
                        remRows.Add(row)
                    End If
                Next
                sqlTrans.Commit()

                For Each r As DataRow In remRows
                    r.Delete()
                Next
                ' Removes the deleted rows, so the table keeps only rows that were not saved, such
                ' as DUP rows.
                DataTable1.AcceptChanges()

                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Me.SqlConn.Close()
            End Try
        End If
    End Sub
End Class
