' Stand-in for Crystal Reports, written from the project's calls: connection, logon and parameter values.
Namespace CrystalDecisions.Shared

    Public Enum ConnectionInfoType
        SQL
        CRQE
    End Enum

    Public Class ConnectionInfo
        Public Property AllowCustomConnection As Boolean
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
        Public Property Type As ConnectionInfoType
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    ' The report wrappers return their parameter fields under this type.
    Public Interface IParameterField
    End Interface

    Public Class ParameterDiscreteValue
        Public Property Value As Object
    End Class

    Public Class ParameterField
        Implements IParameterField
        Public Property ParameterFieldName As String = ""
        Public ReadOnly Property CurrentValues As New List(Of ParameterDiscreteValue)
    End Class

    Public Class ParameterFields
        Inherits List(Of ParameterField)
    End Class

    ' Only named by the report wrappers' ToolboxBitmap attribute.
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
