''' <summary>
''' A form that takes a department code and a stock date, passes them as parameters to its Crystal
''' report, and shows the report in the viewer against the configured SQL Server database. Load
''' creates the report object. The view button checks the input, resets the shared parameter
''' collection, adds both parameters and calls ViewReport. ViewReport applies the logon to every
''' report table, verifies the database and then binds the parameters and the report to the viewer.
''' Closing the form re-enables its menu item and releases the report.
''' </summary>
Public Class AST05

    Dim ActiveReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    ''' <summary>
    ''' Shared by AddParameterWithValue, ClearReport and ViewReport; without ClearReport, repeated
    ''' views would keep adding parameters under the same names.
    ''' </summary>
    Dim pfs As New CrystalDecisions.Shared.ParameterFields

    ''' <summary>
    ''' Each table gets the same ConnectionInfo through ApplyLogOnInfo, so the report reads from the
    ''' server chosen at run time rather than the one stored in the report.
    ''' </summary>
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As CrystalDecisions.Shared.ConnectionInfo, ByVal myReportDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        '#### This will be called for reports which do not have xxx_dao procedures. 
        '#### However this also works for this kind report.

        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables
        Dim myTable As CrystalDecisions.CrystalReports.Engine.Table

        myTables = myReportDocument.Database.Tables

        For Each myTable In myTables
            Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo = myTable.LogOnInfo

            myTableLogonInfo.ConnectionInfo = myConnectionInfo

            myTable.ApplyLogOnInfo(myTableLogonInfo)

            ' ### To support tables within Stored Procedures, we need to modify the
            ' ### Location field to include the database name. This is a work-around.
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then    ' #### SP: 必须加上DB Name
                myTable.Location = myConnectionInfo.DatabaseName + ".dbo." + myTable.Location
            End If

            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName

        Next

    End Sub

    ''' <summary>
    ''' AllowCustomConnection lets these settings replace the connection saved in the report.
    ''' </summary>
    Private Function PrepareReportConnection() As CrystalDecisions.Shared.ConnectionInfo
        Dim myConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo()

        'Set the connection info properties.
        myConnectionInfo.AllowCustomConnection = True
        ' 
        ' Server name for Connection
        ' 
        myConnectionInfo.ServerName = CFDataSource
        ' 
        ' Database name for Connection
        ' 
        myConnectionInfo.DatabaseName = CFDatabase
        myConnectionInfo.UserID = CFUser
        myConnectionInfo.Password = "YOUR_DB_PASSWORD"

        myConnectionInfo.Type = CrystalDecisions.Shared.ConnectionInfoType.SQL

        Return myConnectionInfo

    End Function

    ''' <summary>
    ''' ParamName must match a parameter defined in the report; each call adds one discrete value.
    ''' </summary>
    Public Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)
        Dim pf As New CrystalDecisions.Shared.ParameterField
        Dim CurrentValue As New CrystalDecisions.Shared.ParameterDiscreteValue

        pf.ParameterFieldName = ParamName
        CurrentValue.Value = Value
        pf.CurrentValues.Add(CurrentValue)

        pfs.Add(pf)
    End Sub

    Private Sub ClearReport()
        pfs = New CrystalDecisions.Shared.ParameterFields
    End Sub

    ''' <summary>
    ''' The logon has to be applied before VerifyDatabase. The parameters are given to the viewer
    ''' before its ReportSource, so they are already set when the report loads.
    ''' </summary>
    Public Sub ViewReport()
        SetDBLogonForReport(PrepareReportConnection, ActiveReport)
        ActiveReport.VerifyDatabase()
        CrystalReportViewer1.ParameterFieldInfo = pfs
        CrystalReportViewer1.ReportSource = ActiveReport
    End Sub

    Private Sub AST05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuAST05.Enabled = True
        ' ActiveReport is Nothing if the form closes before Load has set it.
        If ActiveReport IsNot Nothing Then
            ActiveReport.Close()
            ActiveReport.Dispose()
        End If
    End Sub

    Private Sub AST05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = getSqlConnectionStr()
        Me.Text = "AST05  ASSET LIST REPORT"
        ActiveReport = New AST05_Report
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        If TbxStockDate.Text.Trim = "" Then
            MessageBox.Show("กรุณากรอก [Stock Date]", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ClearReport()
            ' A blank department code is sent as "0".
            AddParameterWithValue("@DEP_CODE", IIf(TbxDepCode.Text.Trim = "", "0", TbxDepCode.Text.Trim))
            ' The stock date text is converted by ThDate2DBDate before it is passed.
            AddParameterWithValue("@STOCK_DATE", DateFunction.ThDate2DBDate(TbxStockDate.Text.Trim))
            ViewReport()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        TbxDepCode.Text = ""
        TbxStockDate.Text = ""
        ' Only the inputs and the parameters are cleared; the viewer still shows the last report.
        ClearReport()
    End Sub

End Class
