' Supplies the Crystal Reports caching engine with ASR12 report instances through the
' ICachedReport contract. The engine reads the property getters to decide whether and for how long
' to cache. It calls CreateReport to build a fresh document and GetCustomizedCacheKey to get an
' optional key. Every getter returns a fixed value, and every setter discards what it is given.
Imports System.ComponentModel

'''<summary>
'''Represents the cached version of the ASR12 report.
'''  Use the CreateReport() method to return an instance of the report.
'''  This class supports the Crystal Reports caching engine. 
'''</summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedASR12
    Inherits Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' False keeps database logon information from being shared between cached instances of
            ' this report.
            Return false
        End Get
        Set
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As ASR12 = new ASR12
        ' Copying Site places the new report in the same component container as this wrapper.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function
End Class
