' Report wrapper for ASR10.rpt, in the form of RP002_H.vb. The .rpt layout is not in the project;
' the report engine stand-in needs only the name.
Public Class ASR10
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ASR10.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
