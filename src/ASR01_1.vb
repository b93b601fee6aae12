' Report wrapper for ASR01_1.rpt, in the form of RP002_H.vb. The .rpt layout is not in the project;
' the report engine stand-in needs only the name.
Public Class ASR01_1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ASR01_1.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
