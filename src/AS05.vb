' Runs the ASSET_STATUS_PROCESS stored procedure for a month and year typed by the user. Load sets
' the connection string on the form-level connection, and each Process click opens that
' connection, runs the procedure inside a transaction and closes it again. Closing the form turns
' the main menu's matching controls back on.
Imports System.Data.SqlClient
Public Class AS05
    Dim sqlconn As New SqlConnection
    Private Sub AS05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.btnUpdateStatus.Enabled = True
        mainMenu.mnuAS05.Enabled = True
    End Sub

    Private Sub AS05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = mainMenu.Icon
        lblHeader.Text = Me.Text

        sqlconn.ConnectionString = getSqlConnectionStr()
        tbxMONTH.Text = ""
        tbxYear.Text = ""
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        ' Only blank input is rejected, and the trimmed text is passed as-is, so any checking of
        ' the month or year values is left to the procedure.
        If tbxMONTH.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอกเดือน", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If tbxYear.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอกปี", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqltrans As SqlTransaction = sqlconn.BeginTransaction()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            With sqlcmd
                .Connection = sqlconn
                .Transaction = sqltrans
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[ASSET_STATUS_PROCESS]"
                .Parameters.AddWithValue("@MONTH", tbxMONTH.Text.Trim)
                .Parameters.AddWithValue("@YEAR", tbxYear.Text.Trim)
                .ExecuteNonQuery()
            End With
            ' Reached only if ExecuteNonQuery does not throw.
            sqltrans.Commit()

            MsgBox("ปรับปรุงสถานะทรัพย์สินเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here on every path lets the shared connection be opened again on the next
            ' click.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        tbxMONTH.Text = ""
        tbxYear.Text = ""
    End Sub
End Class
