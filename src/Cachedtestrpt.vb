' Lets the Crystal Reports cache create and hold instances of the testrpt report. Its property
' values are fixed, and each CreateReport call returns a new testrpt that carries this component's
' Site.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


<Global.System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedtestrpt
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Property IsCacheable() As Boolean _
        Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean _
        Implements ICachedReport.ShareDBLogonInfo
        Get
            ' This is always False, and the setter discards any assigned value.
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan _
        Implements ICachedReport.CacheTimeOut
        Get
            ' The timeout comes from the shared constant, so changing that constant also changes
            ' Cachedtestreportdoneprintrpt1.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument _
        Implements ICachedReport.CreateReport
        Dim rpt As testrpt
        rpt = New testrpt
        ' Copying Site keeps the new report in the same container as this component.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String _
        Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
