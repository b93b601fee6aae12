' Shows a Crystal Reports document in a viewer and gathers its parameter values from database
' tables. The constructor reads the report's parameter rows into DataTable1 and its title from
' CS_REPORT2 over one connection that it opens and closes itself. When the button is clicked, the
' handler points every report table at the configured SQL Server database. It then checks and
' converts each parameter's DEFAULT value by its CAL_PATTERN and hands the values and report to
' the viewer. Validation stops at the first bad parameter and shows a message instead of the
' report.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class reportForm
    
    ''' <summary>
    ''' Report supplied by the caller; the click handler does nothing while it is Nothing.
    ''' </summary>
    Private activeReport As ReportDocument
    ''' <summary>
    ''' REPORT_ID key used by both the parameter query and the header query.
    ''' </summary>
    Private selectedReport As String
    Private sqlconn As New SqlConnection()
    Public Sub New(ByVal reportFile As ReportDocument, ByVal reportName As String)
        Dim sqlStr As String
        InitializeComponent()
        activeReport = reportFile
        selectedReport = reportName
        sqlconn.ConnectionString = getSqlConnectionStr()
        ' Single quotes in the report ID are doubled before concatenation. The column aliases
        ' match the names PrepareParameter reads, and DEFAULT is bracketed because it is a
        ' reserved word.
        sqlStr = "SELECT [Report_id] REPORT_ID, [Param_id] PARAM_ID, [Param_Name] PARAM_NAME, " & _
                             " [Param_desc] PARAM_DESC, [Param_no] PARAM_NO, [Require_Valid] REQUIRE_VALID, " & _
                             " [Cal_Pattern] CAL_PATTERN, [Default] [DEFAULT]," & _
                             " [Range_Valid_From] RANGE_VALID_FROM, [Range_Valid_To] RANGE_VALID_TO " & _
                             " FROM CS_REPORT_PARAM2 WHERE REPORT_ID = '" & Replace(selectedReport, "'", "''") & "' "
        ' Open sits outside the Try, so a failed open propagates out of the constructor. Once it
        ' is open, Finally closes it even if filling the table throws.
        sqlconn.Open()
        Try
            fillDataTable(sqlconn, sqlStr, Me.DataTable1)
            ' Needs the connection still open, which is why it runs inside the Try before Close.
            setReportHeader(sqlconn)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As _
               ConnectionInfo, ByVal myReportDocument As ReportDocument)

        Dim myTable As CrystalDecisions.CrystalReports.Engine.Table
        Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo

        For Each myTable In myReportDocument.Database.Tables()
            myTableLogonInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            ' Only tables whose name contains "proc" (any case) get the database and owner prefix.
            ' The StartsWith test stops a second call from prefixing twice. For example, database
            ' Sales with location procX becomes Sales.dbo.procX.
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso _
                Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If
            'set server name for crystal report
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next
    End Sub
    Private Function PrepareReportConnection() As ConnectionInfo
        Dim myConnectionInfo As New ConnectionInfo()

        ' Set the properties to logon to the database
        myConnectionInfo.AllowCustomConnection = True
        myConnectionInfo.ServerName = CFDataSource
        myConnectionInfo.DatabaseName = CFDatabase
        myConnectionInfo.UserID = CFUser
        myConnectionInfo.Password = "YOUR_DB_PASSWORD"
        myConnectionInfo.Type = ConnectionInfoType.SQL
        Return myConnectionInfo
    End Function
    ''' <summary>
    ''' Returns Nothing and sets ReturnMsg at the first parameter that fails. Otherwise it returns
    ''' one field per row, in row order, and leaves ReturnMsg untouched. With no rows, the arrays
    ''' are empty and an empty ParameterFields comes back. The caller tests ReturnMsg, not the
    ''' return value.
    ''' </summary>
    Private Function PrepareParameter(ByRef ReturnMsg As String) As ParameterFields
        Dim x As Integer
        ' Prepare parameter fields.  
        Dim myParams As New ParameterFields
        ' Each array holds one entry per parameter row; the loop indexes
        ' them by row number.
        Dim myParam(DataTable1.Rows.Count - 1) As ParameterField
        Dim myDiscreteValue(DataTable1.Rows.Count - 1) As ParameterDiscreteValue
        Dim iPositionCurRow As Integer = 0

        For x = 0 To DataTable1.Rows.Count - 1
            Dim ParamName As String
            Dim ParamValue As String
            Dim CalPattern As String
            Dim TempValue As String
            With DataTable1
                ParamName = .Rows(x)("PARAM_ID").ToString
                ParamValue = .Rows(x)("DEFAULT").ToString
                CalPattern = .Rows(x)("CAL_PATTERN").ToString
                ' Patterns other than Date, Number, Currency and Text leave the raw value
                ' unchanged.
                TempValue = ParamValue
                myParam(x) = New ParameterField
                myParam(x).ParameterFieldName = ParamName
                myDiscreteValue(x) = New ParameterDiscreteValue
                '========= validate data type and pattern of params=============
                ' validate required field is filled
                If .Rows(x)("REQUIRE_VALID").ToString = "1" And ParamValue.Trim = "" Then
                    ReturnMsg = "ต้องกรอกพารามิเตอร์  " & .Rows(x)("PARAM_NAME").ToString
                    Return Nothing
                End If
                ' case valid each type
                Dim myRegEx As Regex
                Dim rs1, rs2 As Boolean
                If CalPattern = "Date" Then
                    ' The pattern has no anchors, so IsMatch succeeds when a d/m/yy or d/m/yyyy
                    ' date appears anywhere in the value. For 05/03/2567, the day is 05, the month
                    ' 03, and the year 25 plus 67. isAvailableDate then decides whether the date
                    ' is usable.
                    myRegEx = New Regex("([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]")
                    ' ถ้ามีการระบุค่า ParamValue จึงจะทำการเช็ค
                    If ParamValue <> "" Then
                        rs1 = myRegEx.IsMatch(ParamValue)
                        If rs1 Then
                            'convert to AD for the database
                            rs2 = isAvailableDate(ParamValue)
                            If rs2 Then
                                TempValue = convertTH2DB(ParamValue)
                            Else
                                ReturnMsg = "ค่า วันเดือนปี ในพารามิเตอร์ " & .Rows(x)("PARAM_NAME").ToString & " ที่ระบุไม่สามารถใช้ได้"
                                Return Nothing
                            End If
                        Else
                            ReturnMsg = "กรุณากรอกค่าในพารามิเตอร์ " & .Rows(x)("PARAM_NAME").ToString & " ในรูปแบบ dd/mm/yyyy เท่านั้น"
                            Return Nothing
                        End If
                    End If
                ElseIf CalPattern = "Number" Then
                    myRegEx = New Regex("^[0-9]+$")
                    ' ถ้ามีการระบุค่า ParamValue จึงจะทำการเช็ค
                    If ParamValue <> "" Then
                        Dim myInt As Integer
                        ' The regex tests the trimmed text, and TryParse also rejects values
                        ' beyond Integer's range. The value is stored re-parsed, so " 007 "
                        ' becomes "7".
                        rs1 = myRegEx.IsMatch(ParamValue.Trim) AndAlso Integer.TryParse(ParamValue, myInt)
                        If rs1 Then
                            TempValue = myInt.ToString.Trim
                        Else
                            ReturnMsg = "กรุณากรอกค่า " & .Rows(x)("PARAM_NAME").ToString & " ในรูปแบบตัวเลขเท่านั้น"
                            Return Nothing
                        End If
                    End If
                ElseIf CalPattern = "Currency" Then
                    myRegEx = New Regex("\d+(\.\d{3})")
                    ' ถ้ามีการระบุค่า ParamValue จึงจะทำการเช็ค
                    If ParamValue <> "" Then
                        Dim myDbl As Double
                        ' The parsed number is reformatted with three decimals before the regex
                        ' test. Under a culture with "." as decimal separator, 1234.5 becomes
                        ' "1,234.500", and that string is what gets stored.
                        rs1 = Double.TryParse(ParamValue, myDbl) AndAlso myRegEx.IsMatch(myDbl.ToString("n3"))
                        If rs1 Then
                            TempValue = myDbl.ToString("n3")
                        Else
                            ReturnMsg = "กรุณากรอกค่า " & .Rows(x)("PARAM_NAME").ToString & " ในรูปแบบตัวเลขเท่านั้น"
                            Return Nothing
                        End If
                    End If

                ElseIf CalPattern = "Text" Then
                    TempValue = ParamValue.Trim
                End If
                ' validation between data
                If Not (.Rows(x)("RANGE_VALID_FROM").ToString.Trim = "" And .Rows(x)("RANGE_VALID_TO").ToString.Trim = "") Then
                    If (CalPattern = "Number" Or CalPattern = "Currency") Then
                        ' The comparison uses Val of the raw value, not TempValue, and applies
                        ' only to Number and Currency rows.
                        If Val(ParamValue) < Val(.Rows(x)("RANGE_VALID_FROM").ToString.Trim) Or _
                            Val(ParamValue) > Val(.Rows(x)("RANGE_VALID_TO").ToString.Trim) Then
                            ReturnMsg = "กรุณากรอกค่า " & .Rows(x)("PARAM_NAME").ToString & _
                                " ให้อยู่ในช่วงที่กำหนดคือ ตั้งแต่ " & .Rows(x)("RANGE_VALID_FROM").ToString.Trim & _
                                " ถึง " & .Rows(x)("RANGE_VALID_TO").ToString.Trim
                            Return Nothing
                        End If
                    End If
                End If

                ' Each field receives exactly one discrete value, the converted TempValue.
                myDiscreteValue(x).Value = TempValue
                myParam(x).CurrentValues.Add(myDiscreteValue(x))
                myParams.Add(myParam(x))

            End With
        Next
        Return myParams
    End Function
    Private Sub setReportHeader(ByVal sqlconnect As SqlConnection)
        Try
            Dim sqlcmd As SqlCommand = sqlconnect.CreateCommand()
            sqlcmd.CommandText = "SELECT REPORT_DESC FROM CS_REPORT2 WHERE REPORT_ID = @REPORT_ID "
            ' A Nothing report ID is sent as an empty string so the parameter always has a value.
            sqlcmd.Parameters.AddWithValue("@REPORT_ID", If(selectedReport, String.Empty))

            Dim reader As SqlDataReader = sqlcmd.ExecuteReader()
            If reader.Read() = True Then
                Me.lblReportHeader.Text = reader.Item("REPORT_DESC").ToString()
                Me.Text = reader.Item("REPORT_DESC").ToString()
            Else
                Me.lblReportHeader.Text = "Report Document"
                Me.Text = "Report Document"
            End If
            reader.Read()

        Catch ex As Exception
            ' Errors are shown rather than rethrown, so the constructor still finishes and closes
            ' the connection.
            msgErr(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If activeReport Is Nothing Then
            Return
        End If
        Dim msg As String = String.Empty
        Me.Cursor = Cursors.WaitCursor
        ' Logon details are applied before VerifyDatabase, so verification runs against the
        ' configured server and database.
        SetDBLogonForReport(PrepareReportConnection(), activeReport)
        activeReport.VerifyDatabase()
        Dim myParams As ParameterFields = PrepareParameter(msg)
        ' A non-empty message means validation failed. In that case the viewer keeps its previous
        ' report and parameters.
        If msg <> "" Then
            Me.Cursor = Cursors.Default
            MsgBox(msg)
        Else
            ' Set the report source.
            Me.CrystalReportViewer1.ParameterFieldInfo = myParams
            Me.CrystalReportViewer1.ReportSource = activeReport
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub reportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Reuses the icon of loginForm.
        Me.Icon = loginForm.Icon
    End Sub
End Class
