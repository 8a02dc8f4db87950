Option Strict Off
Option Explicit On

''' <summary>
''' The toolbox icon is read from the report.bmp resource stored beside the ExportOptions type.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedsampleprintcry
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' This always returns True and the setter discards its value, so assigning False here does not
    ''' turn caching off.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True 'set this to false if you do not want to cache your report
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    'set this to true only if you want to share DB login info
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' This always returns False and the setter discards its value.
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    'change the CacheTimeOut only if you want to expire caches in less than 
    'the CrystalReportViewer's default CacheTimeOut , e.g. when the database gets updated
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The library default timeout is always returned, and assigned values are ignored.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Each call builds a new sampleprintcry instance, which shares this component's Site.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New sampleprintcry
        rpt.Site = Me.Site 'This is to set the site of the report created to the site of the Cachedsampleprintcry.  
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As System.String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing adds no text to the internal cache key.
        Dim key As String = Nothing
        'if you want to add any string to the internal cachekey , e.g. passing in different 
        'database names through logoninfo, append it to key in an override
        Return key
    End Function
End Class
