''' <summary>
''' Hosts ReportViewer1 for one report: the constructor stores the report ID, document and hashtable
''' and sets both titles, and Load hands them with a parameter table to ReportViewer1.
''' </summary>
Public Class ReportViewerForm
    Dim _ReportID As String = ""
    Dim _UseReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Dim _DVList As New Hashtable

    Public Sub New(ByVal ReportID As String, ByVal UseReport As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal DVList As Hashtable, ByVal HeaderName As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me._ReportID = ReportID
        Me._UseReport = UseReport
        ' Replaces the empty Hashtable from the field initializer, so passing Nothing leaves
        ' _DVList as Nothing.
        Me._DVList = DVList
        Me.Text = HeaderName
        LblHeaderName.Text = HeaderName
    End Sub


    Private Sub ReportViewerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parameter table is built first because InitReport takes it as its first argument.
        Dim ParameterDt As DataTable = ReportViewer1.InitParameterTable(_ReportID)
        ReportViewer1.InitReport(ParameterDt, _UseReport, _ReportID, _DVList)

    End Sub
End Class
