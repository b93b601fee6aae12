' Shows a Crystal report filtered by a department code and a stock date. The view button checks
' the date, rebuilds the shared parameter collection, then calls ViewReport. ViewReport points
' every report table at the configured SQL Server connection, verifies the database, and hands
' both the parameters and the report to the viewer. The report object is created on Load and
' closed when the form closes, so ViewReport only works in between.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class AST02

    Private ActiveReport As ReportDocument
    ''' <summary>
    ''' Collects values added by AddParameterWithValue. ClearReport replaces it before each run;
    ''' otherwise the previous run's fields would stay in it.
    ''' </summary>
    Private pfs As New ParameterFields

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)

        Dim myTables As Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables

            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            'Call set proc's owner if report use store procedures
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next

    End Sub

    Private Function PrepareReportConnection() As ConnectionInfo

        Dim myConnectionInfo As New ConnectionInfo
        myConnectionInfo.AllowCustomConnection = True
        myConnectionInfo.ServerName = CFDataSource
        myConnectionInfo.DatabaseName = CFDatabase
        myConnectionInfo.UserID = CFUser
        myConnectionInfo.Password = "YOUR_DB_PASSWORD"
        myConnectionInfo.Type = ConnectionInfoType.SQL
        Return myConnectionInfo

    End Function

    Public Overloads Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)

        Dim pf As New ParameterField
        Dim dv As New ParameterDiscreteValue

        pf.ParameterFieldName = ParamName
        dv.Value = Value
        pf.CurrentValues.Add(dv)
        pfs.Add(pf)

    End Sub

    Private Sub ClearReport()
        pfs = New ParameterFields
    End Sub

    Public Sub ViewReport()
        SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
        ' The logon has to be applied first, because VerifyDatabase checks the report against the
        ' reassigned server and database.
        ActiveReport.VerifyDatabase()
        CrystalReportViewer1.ParameterFieldInfo = (pfs)
        CrystalReportViewer1.ReportSource = ActiveReport

    End Sub

    Private Sub AST02_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this form back on when the form closes.
        mainMenu.mnuAST02.Enabled = True
        If ActiveReport IsNot Nothing Then
            ActiveReport.Close()
            ActiveReport.Dispose()
        End If
    End Sub

    Private Sub AST02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = getSqlConnectionStr()
        Me.Text = "AST02  ASSET LOSS REPORT"

        ActiveReport = New AST02_Report
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก [Stock Date]", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ClearReport()
        ' A blank department code is sent as "0" rather than an empty string.
        AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
        AddParameterWithValue("@STOCK_DATE", DateFunction.ThDate2DBDate(TbxStockDate.Text.Trim))
        ViewReport()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxDepCode.Text = ""
        TbxStockDate.Text = ""
        ' Clears both inputs and discards the collected parameters, but the viewer keeps showing
        ' the last report.
        ClearReport()
    End Sub

End Class
