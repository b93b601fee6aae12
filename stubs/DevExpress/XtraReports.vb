' Stand-in for DevExpress XtraReports, written from the project's calls: a report holds labels and a data source, and its preview lists them.
Namespace DevExpress.XtraReports.UI

    Public Class XRLabel
        Public Property Text As String = ""
    End Class

    Public Class Band
        Public ReadOnly Property Controls As New List(Of XRLabel)
    End Class

    Public Class XtraReport
        Inherits System.ComponentModel.Component

        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property Bands As New List(Of Band)

        ' A modal window: the label texts, one per line, above the data rows.
        Public Sub ShowPreviewDialog()
            Dim labels As New System.Windows.Forms.TextBox With {
                .Name = "ReportText", .Multiline = True, .ReadOnly = True, .Height = 120,
                .Dock = System.Windows.Forms.DockStyle.Top,
                .Text = String.Join(Environment.NewLine, Bands.SelectMany(Function(b) b.Controls).Select(Function(l) l.Text))}
            Dim rows As New System.Windows.Forms.DataGridView With {
                .Name = "ReportRows", .ReadOnly = True, .AllowUserToAddRows = False,
                .Dock = System.Windows.Forms.DockStyle.Fill, .DataSource = DataRows()}
            Using preview As New System.Windows.Forms.Form With {.Text = Me.GetType().Name, .Width = 800, .Height = 600}
                preview.Controls.Add(rows)
                preview.Controls.Add(labels)
                preview.ShowDialog()
            End Using
        End Sub

        ' A DataSet gives the table named by DataMember, or its first table.
        Private Function DataRows() As Object
            Dim data As DataSet = TryCast(DataSource, DataSet)
            If data Is Nothing Then Return DataSource
            If DataMember <> "" Then Return data.Tables(DataMember)
            Return If(data.Tables.Count > 0, data.Tables(0), Nothing)
        End Function
    End Class

End Namespace
