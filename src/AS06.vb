' Runs a depreciation batch over a chosen range of asset codes. Leaving either code box, once both
' hold text, loads the qualifying assets into DataTable1 and sizes the progress bar. Leaving the
' period box checks the typed period against the latest recorded one. The update button calls the
' ASSET_ITEM_DEPRE_PROCESS stored procedure once per loaded row inside one transaction. Only if
' that commits does it insert or refresh the processed month and year in CS_DEPRE_MONTH_YEAR, in a
' second transaction. One connection field is shared, and each method opens and closes it itself.
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Data

Public Class AS06

    ''' <summary>
    ''' Shared by every database method here. Its connection string is set in Load, so every query
    ''' depends on the form having loaded. Each method opens it and closes it in Finally, which
    ''' keeps it closed between events.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub AS06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When the form closes, the main menu's process-all button and this form's menu item are
        ' enabled again.
        mainMenu.btnProcessAll.Enabled = True
        mainMenu.mnuAS06.Enabled = True
    End Sub

    Private Sub AS06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = mainMenu.Icon
        lblHeader.Text = Me.Text
        ' Must be set before any event below opens the connection.
        sqlconn.ConnectionString = getSqlConnectionStr()

        ' Each PerformStep moves the bar one unit, which matches one processed asset. PercentView
        ' off shows no percentage text.
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = False
        '--------------------------------------------

    End Sub

    ''' <summary>
    ''' Reloads the candidate assets for the typed code range and sets the form state from the
    ''' count. An empty result shows a red message naming the range and disables the processing and
    ''' test buttons; otherwise the count is shown and both buttons are enabled. Errors go to
    ''' msgErr, and the connection is still closed.
    ''' </summary>
    Private Sub getTotalRecord()
        Dim sdtr As SqlDataAdapter
        Dim sdtrCommand As SqlCommand

        ' Cleared first so rows from an earlier range do not mix with the new fill.
        DataTable1.Clear()

        Try
            sqlconn.Open()

            sdtrCommand = sqlconn.CreateCommand
            ' Lists only assets flagged '*' with a positive price that have no row in
            ' SOLDEVO_DEPRE yet. AC_CODE is bounded inclusively at both ends.
            sdtrCommand.CommandText = "SELECT ASSET_CODE, AC_CODE " & _
                                      " FROM SOLDEVO_ITEM " & _
                                      " WHERE DEPRE_FLAG = '*' " & _
                                      " AND [PRICE] IS NOT NULL " & _
                                      " AND [PRICE] > 0 " & _
                                      " AND ASSET_CODE NOT IN (SELECT DISTINCT ASSET_CODE FROM SOLDEVO_DEPRE) " & _
                                      " AND AC_CODE >= @BAC_CODE AND AC_CODE <= @EAC_CODE "
            ' Both codes are trimmed and bound as parameters. When called from the Leave handlers,
            ' both boxes are non-empty.
            sdtrCommand.Parameters.AddWithValue("BAC_CODE", tbxBEGIN_CODE.Text.Trim)
            sdtrCommand.Parameters.AddWithValue("EAC_CODE", tbxEND_CODE.Text.Trim)

            sdtr = New SqlDataAdapter
            sdtr.SelectCommand = sdtrCommand

            sdtr.Fill(DataTable1)

            ' Maximum equals the row count, so one step per processed row fills the bar exactly.
            ' The update loop also reads it back as the total in its status text.
            ProgressBarControl1.Properties.Maximum = DataTable1.Rows.Count
            ProgressBarControl1.Properties.Minimum = 0

            If DataTable1.Rows.Count = 0 Then
                lblRecord.Text = "ตั้งแต่รหัสเริ่มต้น " & tbxBEGIN_CODE.Text.Trim & vbNewLine
                lblRecord.Text &= "จนถึงรหัส " & tbxEND_CODE.Text.Trim & vbNewLine
                lblRecord.Text &= "ไม่มีรายการทรัพย์สินที่สามารถประมวลผลได้ "
                lblRecord.ForeColor = Color.Red

                btnUpdate.Enabled = False
                btnTestDepre.Enabled = False
            Else
                lblRecord.Text = "มีรายการทรัพย์สินทั้งหมด " & DataTable1.Rows.Count & " รายการที่สามารถประมวลผลได้"
                lblRecord.ForeColor = Color.Black

                btnUpdate.Enabled = True
                btnTestDepre.Enabled = True
            End If

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Processes the rows already held in DataTable1 from the last range query, not a fresh query.
    ''' It requires a period and asks for confirmation. It disables itself while running and enables
    ''' itself again afterwards.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim QA As String
        Dim isCompleted As Boolean
        Dim numRecProcessed As Integer

        Dim sqlTrans As SqlTransaction

        If tbxDEPRE_DATE.Text.Trim = "" Then
            msgErr("กรุณากรอกวันที่ประจำงวด")
            Exit Sub
        End If

        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = False

        '----------------------------------------------------------------------------
        QA = ""
        '----------------------------------------------------------------------------
        QA &= "ต้องการประมวลผลค่าเสื่อมราคาตั้งแต่รหัส " & IIf(tbxBEGIN_CODE.Text.Trim = "", "-", tbxBEGIN_CODE.Text.Trim) & " จนถึงรหัส " & IIf(tbxEND_CODE.Text.Trim = "", "-", tbxEND_CODE.Text.Trim) & vbNewLine
        QA &= "โดยที่วันที่ประจำงวดของทรัพย์สินเหล่านี้จะถูกปรับเป็น " & tbxDEPRE_DATE.Text.Trim & vbNewLine
        QA &= "ข้อมูลนี้ถูกต้องหรือไม่?"

        ' Any answer other than Yes leaves everything unchanged.
        If msgQA(QA) = DialogResult.Yes Then
            isCompleted = True
            btnUpdate.Enabled = False
            '---------------------------------------------------------------------------
            numRecProcessed = 0
            '---------------------------------------------------------------------------
            If DataTable1.Rows.Count > 0 Then

                sqlconn.Open()
                ' One transaction covers all stored procedure calls, so a failure on any asset
                ' rolls back the calls already made for earlier assets.
                sqlTrans = sqlconn.BeginTransaction

                Try
                    If DataTable1.Rows.Count > 0 Then

                            For Each row As DataRow In DataTable1.Rows

                                ' A new command per row keeps the parameter list at three values.
                                ' Reusing one command would need its parameters cleared on each
                                ' pass.
                                Dim sqlcommand_ADI_insert As SqlCommand = sqlconn.CreateCommand
                                sqlcommand_ADI_insert.CommandText = "[ASSET_ITEM_DEPRE_PROCESS]"
                                sqlcommand_ADI_insert.Connection = sqlconn
                                sqlcommand_ADI_insert.Transaction = sqlTrans
                                sqlcommand_ADI_insert.CommandType = CommandType.StoredProcedure
                                sqlcommand_ADI_insert.Parameters.AddWithValue("@BCODE", row("ASSET_CODE").ToString)
                                ' The period text is converted on every row, and every row gets
                                ' the same date and user.
                                sqlcommand_ADI_insert.Parameters.AddWithValue("@DEPRE_DATE", convertTH2DB(tbxDEPRE_DATE.Text.Trim))
                                sqlcommand_ADI_insert.Parameters.AddWithValue("@USER_ID", LoginUser)
                                sqlcommand_ADI_insert.ExecuteNonQuery()

                                ' The loop runs on the UI thread, so the explicit Update calls
                                ' force a repaint. Without them, the bar and label would not
                                ' redraw until the loop ends.
                                ProgressBarControl1.PerformStep()
                                ProgressBarControl1.Update()

                                numRecProcessed += 1
                                lblRecord.Text = "ประมวลผลแล้ว " & numRecProcessed & " รายการจาก " & ProgressBarControl1.Properties.Maximum & " รายการ"
                                lblRecord.Update()

                            Next
                        sqlTrans.Commit()
                    End If

                Catch ex As Exception
                    sqlTrans.Rollback()
                    ' Marking the run incomplete skips the month-year step below.
                    isCompleted = False
                    msgErr(ex.Message)
                Finally

                    sqlconn.Close()

                End Try

                    ' Runs in its own transaction after the asset work has committed. A failure
                    ' here rolls back only the month-year record and leaves the processed assets
                    ' in place.
                    If isCompleted Then
                        sqlconn.Open()
                        sqlTrans = sqlconn.BeginTransaction()
                        Try
                            lblRecord.Text = "กำลังบันทึกเดือนและปีของงวดที่ถูกประมวลผล..."
                            Dim sqlcommand_MonthYear As SqlCommand = sqlconn.CreateCommand
                            ' The converted period is read by position: characters 0 to 3 as the
                            ' year and 5 to 6 as the month. For a value laid out as yyyy-MM-dd,
                            ' this yields the four-digit year and the two-digit month. The
                            ' existence check runs in the same transaction.
                            If Not isMonthYearexist(sqlconn, sqlTrans, convertTH2DB(tbxDEPRE_DATE.Text.Trim).Substring(5, 2), convertTH2DB(tbxDEPRE_DATE.Text.Trim).Substring(0, 4)) Then
                                ' A new period row gets the current user, the server time and '*'
                                ' in its last column.
                                sqlcommand_MonthYear.CommandText = "INSERT INTO CS_DEPRE_MONTH_YEAR VALUES(@P_MONTH, @P_YEAR, @P_USER_ID, GETDATE(), '*')"
                                sqlcommand_MonthYear.Transaction = sqlTrans
                                sqlcommand_MonthYear.Connection = sqlconn
                                sqlcommand_MonthYear.Parameters.AddWithValue("@P_MONTH", convertTH2DB(tbxDEPRE_DATE.Text.Trim).Substring(5, 2))
                                sqlcommand_MonthYear.Parameters.AddWithValue("@P_YEAR", convertTH2DB(tbxDEPRE_DATE.Text.Trim).Substring(0, 4))
                                sqlcommand_MonthYear.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                                sqlcommand_MonthYear.ExecuteNonQuery()
                            Else
                                ' An existing period row only has its user and update time
                                ' refreshed.
                                sqlcommand_MonthYear.CommandText = "UPDATE CS_DEPRE_MONTH_YEAR " & _
                                                                   " SET [USER_ID] = @P_USER_ID " & _
                                                                   " , [UPDATE_TIME] = GETDATE() " & _
                                                                   " WHERE DP_MONTH = @P_MONTH " & _
                                                                   " AND DP_YEAR = @P_YEAR "
                                sqlcommand_MonthYear.Transaction = sqlTrans
                                sqlcommand_MonthYear.Connection = sqlconn
                                sqlcommand_MonthYear.Parameters.AddWithValue("@P_MONTH", convertTH2DB(tbxDEPRE_DATE.Text.Trim).Substring(5, 2))
                                sqlcommand_MonthYear.Parameters.AddWithValue("@P_YEAR", convertTH2DB(tbxDEPRE_DATE.Text.Trim).Substring(0, 4))
                                sqlcommand_MonthYear.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                                sqlcommand_MonthYear.ExecuteNonQuery()
                            End If


                            sqlTrans.Commit()
                            lblRecord.Text = "เสร็จสิ้นการประมวลผล"

                        Catch ex As Exception
                            sqlTrans.Rollback()
                            msgErr(ex.Message)
                        Finally
                            sqlconn.Close()

                        End Try
                    End If
            End If

            btnUpdate.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Opens the DEPRE_TEST report in a reportForm. Nothing happens when no candidate assets are
    ''' loaded.
    ''' </summary>
    Private Sub btnTestDepre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestDepre.Click

        If DataTable1.Rows.Count > 0 Then
            Dim rpt As New DEPRE_TEST
            Dim frm As New reportForm(rpt, "DEPRE_TEST")

            frm.Show()
        End If

    End Sub

    ''' <summary>
    ''' Both code boxes must hold text before the range is queried, so leaving the first box does
    ''' nothing until the second is filled.
    ''' </summary>
    Private Sub tbxBEGIN_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxBEGIN_CODE.Leave
        If tbxBEGIN_CODE.Text.Trim <> "" And tbxEND_CODE.Text.Trim <> "" Then
            getTotalRecord()
        End If
    End Sub

    Private Sub tbxEND_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxEND_CODE.Leave
        If tbxBEGIN_CODE.Text.Trim <> "" And tbxEND_CODE.Text.Trim <> "" Then
            getTotalRecord()
        End If
    End Sub

    ''' <summary>
    ''' Accepts the typed period only if it is the same as or later than the latest recorded
    ''' DP_YEAR/DP_MONTH. The same month passes, and so does any date when no period is recorded
    ''' yet. It starts as True, but a failing query returns False after the error message.
    ''' </summary>
    Private Function checkDepreDate() As Boolean
        checkDepreDate = True
        Try
            sqlconn.Open()
            Dim sqlcommand As SqlCommand = sqlconn.CreateCommand
            sqlcommand.CommandText = "SELECT TOP 1 [DP_MONTH], [DP_YEAR], USED_FLAG FROM CS_DEPRE_MONTH_YEAR ORDER BY [DP_YEAR] DESC, [DP_MONTH] DESC"
            Dim dtr As SqlDataReader = sqlcommand.ExecuteReader()
            Dim iValueYear As Integer
            Dim iValueMonth As Integer
            If dtr.Read Then
                ' The typed period is read as day/month/year: index 1 of the slash split is the
                ' month and index 2 is the year, each converted implicitly to Integer. Text that
                ' does not split this way throws, lands in the Catch and returns False. Example:
                ' with the latest record at year Y, month 5, a typed year Y with month 4 fails,
                ' while month 5 or any later year passes.
                iValueYear = tbxDEPRE_DATE.Text.Trim.Split("/")(2)
                iValueMonth = tbxDEPRE_DATE.Text.Trim.Split("/")(1)

                If iValueYear > CInt(dtr("DP_YEAR").ToString.Trim()) Then
                    checkDepreDate = True
                ElseIf iValueYear = CInt(dtr("DP_YEAR").ToString.Trim()) Then
                    If iValueMonth >= CInt(dtr("DP_MONTH").ToString.Trim()) Then
                        checkDepreDate = True
                    Else
                        msgErr("ต้องกรอกงวดที่ประมวลผลให้มากกว่าหรือเท่ากับงวดของเดือน " & dtr("DP_MONTH").ToString.Trim() & " และปี " & dtr("DP_YEAR").ToString.Trim())
                        checkDepreDate = False
                    End If
                Else
                    msgErr("ต้องกรอกงวดที่ประมวลผลให้มากกว่าหรือเท่ากับงวดของเดือน " & dtr("DP_MONTH").ToString.Trim() & " และปี " & dtr("DP_YEAR").ToString.Trim())
                    checkDepreDate = False
                End If

            Else
                checkDepreDate = True
            End If

            dtr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
            checkDepreDate = False
        Finally
            sqlconn.Close()
        End Try


    End Function

    ''' <summary>
    ''' A rejected period is cleared and focus is returned to the box. The update button's
    ''' empty-period check then stops a run until a valid period is entered.
    ''' </summary>
    Private Sub tbxDEPRE_DATE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxDEPRE_DATE.Leave
        If tbxDEPRE_DATE.Text.Trim() <> "" Then
            If Not checkDepreDate() Then
                tbxDEPRE_DATE.Text = ""
                tbxDEPRE_DATE.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tells whether CS_DEPRE_MONTH_YEAR already has a row for the given year and month. It runs on
    ''' the caller's open connection and transaction, which SqlClient requires when a transaction is
    ''' pending on that connection. A query error is shown through msgErr and the result stays
    ''' False, so the caller then takes the insert path.
    ''' </summary>
    Private Function isMonthYearexist(ByVal conn As SqlConnection, ByVal TC As SqlTransaction, ByVal month As String, ByVal year As String) As Boolean
        isMonthYearexist = False
        Try

            Dim sqlcommand As SqlCommand = conn.CreateCommand
            sqlcommand.CommandText = "SELECT * FROM CS_DEPRE_MONTH_YEAR WHERE DP_YEAR = @P_YEAR AND DP_MONTH = @P_MONTH"
            sqlcommand.Transaction = TC
            sqlcommand.Parameters.AddWithValue("@P_YEAR", year)
            sqlcommand.Parameters.AddWithValue("@P_MONTH", month)
            Dim dtr As SqlDataReader = sqlcommand.ExecuteReader
            '------------------------------------------------------------

            If dtr.Read = True Then
                isMonthYearexist = True
            Else
                isMonthYearexist = False
            End If

            ' Closed here because the caller's INSERT or UPDATE follows on the same connection.
            ' That command cannot run while this reader is still open.
            dtr.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        End Try

    End Function
End Class
