' Stand-in for Crystal Reports, written from the project's calls: a report keeps its name, tables, data source and parameters; nothing is laid out.
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property Database As New Database
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        ' Whatever SetDataSource was given (a DataSet, DataTable or DataView).
        Public ReadOnly Property DataSource As Object

        Public Sub SetDataSource(ByVal source As Object)
            _DataSource = source
        End Sub

        ' There is no report file whose links could be checked.
        Public Sub VerifyDatabase()
        End Sub

        ' Closing the report lets go of its data source.
        Public Sub Close()
            _DataSource = Nothing
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String = ""
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String = ""
        Public Property Location As String = ""
        Public Property LogOnInfo As New TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As TableLogOnInfo)
            Me.LogOnInfo = logOnInfo
        End Sub
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFields
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class

End Namespace
