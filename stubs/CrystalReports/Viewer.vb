' Stand-in for Crystal Reports, written from the project's calls: the viewer lists the report's name, its parameter values and its data rows.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        ' Name and parameters, one per line.
        Public ReadOnly ReportText As New System.Windows.Forms.TextBox With {
            .Name = "ReportText", .Multiline = True, .ReadOnly = True, .ScrollBars = System.Windows.Forms.ScrollBars.Vertical,
            .Dock = System.Windows.Forms.DockStyle.Top, .Height = 120}
        ' The rows of the report's data source.
        Public ReadOnly ReportRows As New System.Windows.Forms.DataGridView With {
            .Name = "ReportRows", .ReadOnly = True, .AllowUserToAddRows = False, .Dock = System.Windows.Forms.DockStyle.Fill}

        Private _ReportSource As Object
        Private _ParameterFieldInfo As ParameterFields

        ' Designer settings that only the real viewer acts on.
        Public Property ActiveViewIndex As Integer
        Public Property DisplayBackgroundEdge As Boolean
        Public Property DisplayGroupTree As Boolean
        Public Property DisplayStatusBar As Boolean
        Public Property DisplayToolbar As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Sub New()
            Controls.Add(ReportRows)
            Controls.Add(ReportText)
        End Sub

        Public Property ParameterFieldInfo As ParameterFields
            Get
                Return _ParameterFieldInfo
            End Get
            Set(ByVal value As ParameterFields)
                _ParameterFieldInfo = value
                ShowReport()
            End Set
        End Property

        Public Property ReportSource As Object
            Get
                Return _ReportSource
            End Get
            Set(ByVal value As Object)
                _ReportSource = value
                ShowReport()
            End Set
        End Property

        Private Sub ShowReport()
            Dim report As ReportDocument = TryCast(_ReportSource, ReportDocument)
            ' Only a ReportDocument is shown; a file path string or any other object clears the
            ' viewer, whereas the Crystal viewer also loads a report from the path of a report
            ' file.
            If report Is Nothing Then
                ReportText.Text = ""
                ReportRows.DataSource = Nothing
                Return
            End If
            Dim lines As New List(Of String)
            Dim name As String = report.GetType().Name
            If TypeOf report Is ReportClass Then name &= " (" & CType(report, ReportClass).ResourceName & ")"
            lines.Add("Report: " & name)
            Dim fields As New List(Of ParameterField)(report.DataDefinition.ParameterFields)
            If _ParameterFieldInfo IsNot Nothing Then fields.AddRange(_ParameterFieldInfo)
            For Each field As ParameterField In fields
                lines.Add(field.ParameterFieldName & " = " & String.Join(", ", field.CurrentValues.Select(Function(v) Convert.ToString(v.Value))))
            Next
            ReportText.Text = String.Join(Environment.NewLine, lines)

            ' A DataSet shows its first table.
            Dim data As Object = report.DataSource
            If TypeOf data Is DataSet Then
                ReportRows.DataSource = If(CType(data, DataSet).Tables.Count > 0, CType(data, DataSet).Tables(0), Nothing)
            Else
                ReportRows.DataSource = data
            End If
        End Sub
    End Class

End Namespace
