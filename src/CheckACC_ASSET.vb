' Runs the stored procedure ASSET_CHECK_DIFF_DEPRE for a month the user types in and shows the
' rows it returns in DataTable1. One connection, kept for the life of the form, gets its
' connection string on load and is opened and closed around each query. Closing the form
' re-enables the main-menu button and menu item for it.
Imports System.Data.SqlClient
Public Class CheckACC_ASSET

    ''' <summary>
    ''' The connection string is set only in Load, so queries depend on Load having run first.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection


    Private Sub ClearControl()
        Me.tbxMonth.Text = ""
        DataTable1.Clear()
    End Sub


    Private Sub CheckACC_ASSET_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = getSqlConnectionStr()
        ClearControl()
    End Sub

    Private Sub CheckACC_ASSET_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.btnCheckacc_asset.Enabled = True
        mainMenu.mnuAS09.Enabled = True
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        If Me.tbxMonth.Text = "" Then
            MessageBox.Show("กรุณากรอกเดือนที่ต้องการตรวจสอบค่าเสื่อมระหว่างโปรแกรม Account และโปรแกรม Asset")
            Me.tbxMonth.Focus()
        Else
            ' Clearing first means an empty or failed query leaves no rows from an earlier month.
            DataTable1.Clear()
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
                sqlcomm.CommandText = "ASSET_CHECK_DIFF_DEPRE"
                sqlcomm.CommandType = CommandType.StoredProcedure
                ' The trimmed text is passed as-is with no format check; only blank input is
                ' stopped above.
                sqlcomm.Parameters.AddWithValue("@MONTH", Me.tbxMonth.Text.Trim())

                Dim adp As New System.Data.SqlClient.SqlDataAdapter
                adp.SelectCommand = sqlcomm
                adp.Fill(DataTable1)
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                ' Closing in Finally lets the next click reopen the connection, even after an
                ' error.
                sqlconn.Close()
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub
    
End Class
