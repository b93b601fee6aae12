' Windows form that shows the Crystal report titled as an asset wrong-department report, filtered
' by department code and stock date. Loading the form creates the report document. The view button
' checks input, rebuilds the shared parameter collection pfs, then ViewReport points every report
' table at the configured SQL Server database and passes parameters and report to the viewer.
' ClearReport must run before parameters are added, or earlier values pile up. Closing re-enables
' the main menu item and releases the report.
Imports DevExpress.XtraEditors
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Public Class AST04

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)

        Dim myTables As Tables = myReportDocument.Database.Tables

        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            ' Tables whose name contains "proc" in any case get the database and dbo schema
            ' prefixed to their location unless it already starts with them, e.g. database DB1 and
            ' location sp_x become DB1.dbo.sp_x.
            If (myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1) AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If
            ' Server and database are also written straight onto each table's logon info after
            ' applying it.
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next myTable

    End Sub

    Private Function PrepareReportConnection() As ConnectionInfo

        Dim connInfo As New ConnectionInfo()
        connInfo.AllowCustomConnection = True

        connInfo.ServerName = CStr(CFDataSource)
        connInfo.DatabaseName = CStr(CFDatabase)
        connInfo.UserID = CStr(CFUser)
        connInfo.Password = "YOUR_PASSWORD"
        connInfo.Type = ConnectionInfoType.SQL

        Return connInfo
    End Function

    Private ActiveReport As ReportDocument

    '//////////////////////////////////////////////////////////////////////
#Region "Define Report Parameter"

    Dim pfs As New ParameterFields

    ''' <summary>
    ''' Each call appends a new field, so a repeated name is added twice unless ClearReport ran
    ''' first.
    ''' </summary>
    Public Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)
        Dim Pfield As New ParameterField
        Dim pdvalue As New ParameterDiscreteValue

        Pfield.ParameterFieldName = ParamName
        pdvalue.Value = Value
        Pfield.CurrentValues.Add(pdvalue)

        Me.pfs.Add(Pfield)

    End Sub
#End Region
    '//////////////////////////////////////////////////////////////////////

    Private Sub ClearReport()
        Me.pfs = New ParameterFields
    End Sub

    Public Sub ViewReport()

        SetDBLogonForReport(Me.PrepareReportConnection, ActiveReport)
        ' Runs after the logon is applied, so the check is made against the runtime database.
        ActiveReport.VerifyDatabase()
        ' Parameters are set before the report source is assigned.
        Me.CrystalReportViewer1.ParameterFieldInfo = pfs
        Me.CrystalReportViewer1.ReportSource = ActiveReport

    End Sub

    Private Sub AST04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuAST04.Enabled = True
        ' Guards against a form closed before the report existed or already released.
        If ActiveReport IsNot Nothing Then
            ActiveReport.Close()
            ActiveReport.Dispose()
            ActiveReport = Nothing
        End If
    End Sub

    Private Sub AST04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = getSqlConnectionStr()
        Me.Text = "AST04  ASSET WRONG DEPARTMENT REPORT"
        ActiveReport = New AST04_Report
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' Stock date is required; department code is optional.
        If Me.TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก [Stock Date]", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Call ClearReport()
        ' An empty department code is sent as "0".
        Call AddParameterWithValue("@DEP_CODE", IIf(Me.TbxDepCode.Text.Trim = "", "0", Me.TbxDepCode.Text.Trim))
        Call AddParameterWithValue("@STOCK_DATE", ThDate2DBDate(Me.TbxStockDate.Text.Trim))

        Call ViewReport()

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Me.TbxDepCode.Text = ""
        Me.TbxStockDate.Text = ""

        ' Resets only the parameters; the viewer keeps the last report shown.
        Call ClearReport()
    End Sub
End Class
