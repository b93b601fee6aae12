' Report wrapper for AST02_Report.rpt, in the form of RP002_H.vb. The .rpt layout is not in the project;
' the report engine stand-in needs only the name.
Public Class AST02_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "AST02_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
