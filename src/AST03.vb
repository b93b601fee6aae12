' Shows an asset gain report in a Crystal Reports viewer on this form. Load creates the report
' document; the view button checks the stock date, rebuilds the parameter collection with the
' department code and stock date, and then calls ViewReport. ViewReport points every report table
' at the configured database, then hands the parameters and the report to the viewer. Closing the
' form re-enables its menu item and releases the report.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class AST03

    Dim ActiveReport As ReportDocument
    ''' <summary>
    ''' Shared by AddParameterWithValue and ViewReport; entries keep piling up until ClearReport
    ''' swaps in a new collection.
    ''' </summary>
    Dim pfs As New ParameterFields

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)

            ' ใน report ถ้าเป็น command หรือ store 
            ' ต้องไปแก้ location ดังนี้
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                ' For a table whose name contains "proc", a database "X" turns location "procName"
                ' into "X.dbo.procName"; the StartsWith check stops a second prefix when the
                ' report is viewed again.
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If

            ' Sets server and database directly on the table's LogOnInfo as well, after the full
            ' info has been applied.
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next
    End Sub
    ''' <summary>
    ''' Builds the connection from module-level settings; the CRQE type lets the report run its own
    ''' queries against it.
    ''' </summary>
    Private Function PrepareReportConnection() As ConnectionInfo
        Dim oConnInfo As ConnectionInfo = New ConnectionInfo()
        oConnInfo.AllowCustomConnection = True
        oConnInfo.ServerName = CFDataSource
        oConnInfo.DatabaseName = CFDatabase
        oConnInfo.UserID = CFUser
        oConnInfo.Password = "<DB_PASSWORD>"
        oConnInfo.Type = ConnectionInfoType.CRQE
        Return oConnInfo
    End Function

    ''' <summary>
    ''' Each call appends one parameter holding a single discrete value; calling it twice with the
    ''' same name adds two entries.
    ''' </summary>
    Public Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)
        ' create a ParameterField - which is a pair of value 
        Dim paramField As New ParameterField
        Dim paramDataValue As New ParameterDiscreteValue

        ' determine the parameter's name
        paramField.ParameterFieldName = ParamName
        ' add the value to the collection of values for this parameter
        paramDataValue.Value = Value
        paramField.CurrentValues.Add(paramDataValue)

        ' add to the collection of parameter fields
        pfs.Add(paramField)
    End Sub
    ''' <summary>
    ''' Replaces the collection rather than emptying it, so the viewer keeps the old one until the
    ''' next ViewReport.
    ''' </summary>
    Private Sub ClearReport()
        pfs = New ParameterFields()

    End Sub

    Public Sub ViewReport()
        ' Logon must come before VerifyDatabase so verification runs against the configured
        ' server, and parameters are set before ReportSource.
        SetDBLogonForReport(PrepareReportConnection, ActiveReport)
        ActiveReport.VerifyDatabase()
        CrystalReportViewer1.ParameterFieldInfo = pfs
        CrystalReportViewer1.ReportSource = ActiveReport
    End Sub

    ''' <summary>
    ''' The report is closed only if Load created it.
    ''' </summary>
    Private Sub AST03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuAST03.Enabled = True
        If ActiveReport IsNot Nothing Then
            ActiveReport.Close()
            ActiveReport.Dispose()
        End If
    End Sub

    Private Sub AST03_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = getSqlConnectionStr()
        Text = "AST03  ASSET GAIN REPORT"
        ActiveReport = New AST03_Report
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก [Stock Date]", "Warning", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The last view's parameters are cleared first. A blank department code is sent as "0" so
        ' the parameter always has a value.
        ClearReport()
        AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
        AddParameterWithValue("@STOCK_DATE", ThDate2DBDate(TbxStockDate.Text.Trim))

        ViewReport()

    End Sub

    ''' <summary>
    ''' Clears inputs and parameters only; the report already in the viewer stays shown.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxDepCode.Text = ""
        TbxStockDate.Text = ""
        ClearReport()
    End Sub
End Class
