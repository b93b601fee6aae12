Imports DevExpress.XtraReports.UI

''' <summary>
''' The all-branch asset printout of ASR11: header labels that ASR11 fills, and the rows it
''' copies into DataSet1.
''' </summary>
Public Class ASR11_Report
    Inherits XtraReport

    Friend DataSet1 As New DataSet
    Friend LblDate As New XRLabel
    Friend LblTime As New XRLabel
    Friend LblDestroyed As New XRLabel
    Friend LblDateRange As New XRLabel

    Public Sub New()
        Dim header As New Band
        header.Controls.AddRange({LblDate, LblTime, LblDestroyed, LblDateRange})
        Bands.Add(header)
        DataSource = DataSet1
    End Sub
End Class
