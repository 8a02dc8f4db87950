' Wraps the testreportdoneprintrpt1 report so the Crystal Reports caching layer can build and
' cache instances of it. The cache reads the three fixed property values to decide whether and how
' long to cache, then calls CreateReport whenever it needs a fresh report document.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


<Global.System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedtestreportdoneprintrpt1
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Property IsCacheable() As Boolean _
        Implements ICachedReport.IsCacheable
        Get
            ' This value is fixed, and the empty setter discards any assignment, so caching cannot
            ' be switched off through this property.
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean _
        Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan _
        Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument _
        Implements ICachedReport.CreateReport
        Dim rpt As testreportdoneprintrpt1
        rpt = New testreportdoneprintrpt1
        ' Passes this component's Site to the new report so both sit in the same container
        ' context.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String _
        Implements ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing supplies no custom key, which leaves key generation to the caching
        ' engine.
        Return Nothing
    End Function
End Class
