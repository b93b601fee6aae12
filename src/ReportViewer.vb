' Collects and checks parameter values for a Crystal Report, then shows that report in an embedded
' viewer. A caller first gets the parameter rows for a report id from InitParameterTable, then
' passes them to InitReport with the ReportDocument and a map of default values. The defaults are
' written into the bound grid, where the user edits them. When View is clicked, the report's
' tables are pointed at the configured database, the grid rows are turned into Crystal parameter
' fields by PrepareParameter, and the viewer is bound. Hidden parameters added through
' AddHiddenParameter are appended after the grid parameters.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.Utils

Public Class ReportViewer
    ''' <summary>
    ''' Set only by InitReport; while it is Nothing, the View button does nothing.
    ''' </summary>
    Private ActiveReport As ReportDocument
    ''' <summary>
    ''' Bound to GridParameter and keyed on Param_id, so each row is one report parameter and its
    ''' editable "Default" column holds the user's value.
    ''' </summary>
    Private TableParameterList As New DataTable
    ''' <summary>
    ''' Kept so BtnClear can rebuild the same report's parameter rows.
    ''' </summary>
    Private SelectedReport As String = ""
    Private DefaultValueList As New Hashtable
    ''' <summary>
    ''' Holds ParameterField objects. The shown code never clears it, so hidden fields pile up
    ''' across calls.
    ''' </summary>
    Private HiddenValueList As New ArrayList
    ''' <summary>
    ''' Attached to PicTip by InitReport.
    ''' </summary>
    Public ReportTip As SuperToolTip = New SuperToolTip


    ''' <summary>
    ''' Reads the parameter catalogue from an XML string resource and returns only the rows whose
    ''' report_id matches, ordered by param_no. Clone copies the schema without data, and ImportRow
    ''' copies each matching row, so the result stands apart from the parsed DataSet. An id with no
    ''' rows gives an empty table that keeps the same columns.
    ''' </summary>
    Public Function InitParameterTable(ByVal ReportID As String) As DataTable
        Dim Param_ds As New DataSet
        Dim myStr As System.IO.TextReader = New System.IO.StringReader(My.Resources.ReportParameterList)      ' convert string variable to stream
        Dim xmlReader As Xml.XmlReader = New Xml.XmlTextReader(myStr)           ' convert to XML Reader for dataset
        Param_ds.ReadXml(xmlReader)

        Dim ParamRows As DataRow()
        ParamRows = Param_ds.Tables(0).Select("report_id = '" & ReportID & "'", "param_no")

        Dim ReportParamTable As New DataTable
        Dim dr As DataRow
        ReportParamTable = Param_ds.Tables(0).Clone
        For Each dr In ParamRows
            ReportParamTable.ImportRow(dr)
        Next
        Return ReportParamTable
    End Function

    Public Sub InitReport(ByVal ParameterTable As DataTable, ByVal Report As ReportDocument, ByVal ReportName As String, ByVal DefaultValue_List As Hashtable)
        TableParameterList = ParameterTable
        GridParameter.DataSource = TableParameterList
        ActiveReport = Report
        SelectedReport = ReportName
        DefaultValueList = DefaultValue_List
        LoadDefaultValue()
        PicTip.SuperTip = ReportTip
    End Sub

    ''' <summary>
    ''' The primary key must be set before Rows.Find can be used. Every key in DefaultValueList has
    ''' to match a Param_id; otherwise Find returns Nothing and the assignment throws.
    ''' </summary>
    Private Sub LoadDefaultValue()
        Dim pk(0) As DataColumn
        pk(0) = TableParameterList.Columns("Param_id")
        TableParameterList.PrimaryKey = pk
        For Each item As DictionaryEntry In DefaultValueList
            TableParameterList.Rows.Find(item.Key)("Default") = item.Value
        Next
    End Sub

    ''' <summary>
    ''' Builds a parameter that is not shown in the grid and has one discrete value. The Object
    ''' declarations make the property access late-bound.
    ''' </summary>
    Public Sub AddHiddenParameter(ByVal ParaName As String, ByVal Value As String)
        Dim hiddenParam As Object
        hiddenParam = New ParameterField
        hiddenParam.ParameterFieldName = ParaName
        Dim CrParameterDiscreteValue As Object
        CrParameterDiscreteValue = New ParameterDiscreteValue
        CrParameterDiscreteValue.Value = Value
        hiddenParam.CurrentValues.Add(CrParameterDiscreteValue)
        HiddenValueList.Add(hiddenParam)
    End Sub


    ''' <summary>
    ''' Turns each grid row into a ParameterField with one discrete value, in row order, then
    ''' appends the hidden fields. A required-field or date failure puts text in ReturnMsg and
    ''' returns Nothing. The caller treats any non-empty ReturnMsg as failure.
    ''' </summary>
    Private Function PrepareParameter(ByRef ReturnMsg As String) As ParameterFields    'Get value form Parameter grid
        Dim ParameterValue() As ParameterDiscreteValue
        Dim ParameterFields1 As New ParameterFields
        Dim ParameterField1() As ParameterField
        Dim DefaultProcessParam As Integer = 0
        ' The arrays hold one entry per parameter row.
        ParameterField1 = New ParameterField(TableParameterList.Rows.Count - 1) {}
        ParameterValue = New ParameterDiscreteValue(TableParameterList.Rows.Count - 1) {}
        Dim i As Integer
        Dim ValueData As String

        Dim InvNo As String
        Dim MatFrom As String
        Dim MatTo As String

        For i = 0 To TableParameterList.Rows.Count - 1
            Dim TempParamName = TableParameterList.Rows.Item(i)("Param_id").ToString()
            Dim TempParamvalue = TableParameterList.Rows.Item(i)("Default").ToString()
            Dim TempParamType = TableParameterList.Rows.Item(i)("Cal_Pattern").ToString
            ValueData = TempParamvalue
            ParameterField1(i) = New ParameterField
            ParameterField1(i).ParameterFieldName = TempParamName
            ParameterValue(i) = New ParameterDiscreteValue

            ' Require_Valid "1" with a blank value stops processing at the first such row, so
            ' later rows are never checked.
            If TableParameterList.Rows.Item(i)("Require_Valid").ToString() = "1" _
                                                And TempParamvalue.Trim = "" Then
                ReturnMsg = " Require Field : " & TableParameterList.Rows.Item(i)("Param_Name").ToString()
                Return Nothing
            End If


            ' Dates are typed as ddMMyyyy and sent as yyyy-MM-dd. For example, "25122023" becomes
            ' "2023-12-25". "31022023" passes the digit checks, but TryParse rejects "2023-02-31".
            ' An empty date is sent as an empty string.
            If TempParamType = "Date" Or TempParamType = "BDate" Or TempParamType = "EDate" Then
                Try
                    If TempParamvalue.Length = 0 Then
                        ValueData = ""
                    ElseIf TempParamvalue.Length <> 8 Then
                        ReturnMsg = "กรุณากรอกข้อมูลในรูปแบบวันที่"
                        Return Nothing
                    ElseIf (Not (IsNumeric(TempParamvalue.Substring(0, 2)) And IsNumeric(TempParamvalue.Substring(2, 2)) And IsNumeric(TempParamvalue.Substring(4, 4)))) Then
                        ReturnMsg = "กรุณากรอกข้อมูลในรูปแบบวันที่"
                        Return Nothing
                    Else
                        ValueData = TempParamvalue.Substring(4, 4) & "-" & TempParamvalue.Substring(2, 2) & "-" & TempParamvalue.Substring(0, 2)
                        Dim CheckDate As Date
                        If Not Date.TryParse(ValueData, CheckDate) Then
                            ReturnMsg = "ไม่มีวันที่นี้"
                            Return Nothing
                        End If
                    End If
                Catch ex As Exception
                    ReturnMsg = ex.Message
                    Return Nothing
                End Try

            ElseIf TempParamType = "AddDate" Then

            ElseIf TempParamType = "Integer" Then
            ElseIf TempParamType = "Process" Then

                DefaultProcessParam = i

            ElseIf TempParamType = "Wild" Then
                ' An empty Wild value is sent as "0".
                If TempParamvalue = "" Then
                    ValueData = "0"
                End If
            Else
                ' The range check applies only when both bounds are present, and it compares the
                ' values through Val. An out-of-range value sets ReturnMsg but the loop goes on,
                ' so a later failure can replace the message. The caller still refuses to show the
                ' report because the message is not empty.
                If Not IsDBNull(TableParameterList.Rows.Item(i)("Range_Valid_From")) And Not IsDBNull(TableParameterList.Rows.Item(i)("Range_Valid_To")) Then
                    If Val(TempParamvalue) < Val(TableParameterList.Rows.Item(i)("Range_Valid_From")) Or Val(TempParamvalue) > Val(TableParameterList.Rows.Item(i)("Range_Valid_To")) Then
                        ReturnMsg = "กรุณากรอกข้อมูล OPTION ให้อยู่ในช่วงที่กำหนด"
                    End If
                End If

                If TempParamName = "matNoFrom" Then
                    MatFrom = TempParamvalue
                ElseIf TempParamName = "matNoTo" Then
                    MatTo = TempParamvalue
                ElseIf TempParamName = "invNo" Then
                    InvNo = TempParamvalue
                End If
            End If

            ' Every row reaches this point unless it failed earlier. Types other than Date and
            ' Wild pass the typed text through unchanged.
            ParameterValue(i).Value = ValueData
            ParameterField1(i).CurrentValues.Add(ParameterValue(i))
            ParameterFields1.Add(ParameterField1(i))            ' Add parameter filed 
        Next

        'add hidden parameter value to report
        If HiddenValueList.Count > 0 Then
            For Each item As ParameterField In HiddenValueList
                ParameterFields1.Add(item)
            Next
        End If
        Return ParameterFields1
    End Function

    ''' <summary>
    ''' Applies the connection to every table in the report. A table whose name contains "proc"
    ''' (ignoring case) gets the database and owner prefixed to its Location unless it already has
    ''' them. For example, "getSales" in database "Shop" becomes "Shop.dbo.getSales". Server and
    ''' database are then set again on the table's LogOnInfo.
    ''' </summary>
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo _
                                                    , ByVal myReportDocument As ReportDocument)
        Dim myTableLogOnInfo As CrystalDecisions.Shared.TableLogOnInfo
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myReportDocument.Database.Tables
            myTableLogOnInfo = myTable.LogOnInfo
            myTableLogOnInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogOnInfo)
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 _
                    AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next
    End Sub

    Private Function PrepareReportConnection() As ConnectionInfo
        ' Custom connections are allowed so the server and database set here can replace the ones
        ' stored in the report file.
        Dim reportConnection As New ConnectionInfo
        reportConnection.AllowCustomConnection = True
        reportConnection.ServerName = CStr(CFDataSource)
        reportConnection.DatabaseName = CStr(CFDatabase)
        reportConnection.UserID = CStr(CFUser)
        reportConnection.Password = "<report-db-password>"
        reportConnection.Type = ConnectionInfoType.CRQE
        Return reportConnection
    End Function


    ''' <summary>
    ''' Database logon and verification run before the parameters are checked, so a parameter error
    ''' still leaves the report's tables connected. The viewer's ParameterFieldInfo is set before
    ''' ReportSource, so the values are in place when the report loads. The cursor is reset on both
    ''' the error and success paths.
    ''' </summary>
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click

        If ActiveReport Is Nothing Then

        Else
            Dim ReportParameter As ParameterFields
            Dim errmsg As String = ""
            Me.Cursor = Cursors.WaitCursor

            ' PREPARE DATABASE CONNECTION AND RECORD 
            SetDBLogonForReport(PrepareReportConnection(), ActiveReport)

            ' Verify the links between the report and the SQL database
            ActiveReport.VerifyDatabase()

            'PREPARE PARAMETER VALUE
            ReportParameter = PrepareParameter(errmsg)
            If errmsg <> "" Then
                Me.Cursor = Cursors.Default
                MsgBox(errmsg)
            Else

                ' Set Values to Report
                CrystalReportViewer1.ParameterFieldInfo = ReportParameter
                CrystalReportViewer1.ReportSource = ActiveReport
                Me.Cursor = Cursors.Default
            End If
        End If
    End Sub


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        sqlconn.ConnectionString = getSqlConnectionStr()
    End Sub

    ''' <summary>
    ''' Rebuilds the rows from the resource, which throws away the user's edits, and then reapplies
    ''' the stored defaults. The grid is rebound to the new table. Hidden parameters are not
    ''' affected.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TableParameterList = New DataTable
        TableParameterList = InitParameterTable(SelectedReport)
        LoadDefaultValue()
        GridParameter.DataSource = TableParameterList
    End Sub
End Class
