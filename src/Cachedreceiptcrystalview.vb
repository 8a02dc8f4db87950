' Supplies receiptcrystalview reports through the Crystal Reports cached-report interface. A
' caller gets a new report from CreateReport, while the other members return fixed cache settings
' and a key that does not depend on the request.
Option Strict Off
Option Explicit On

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedreceiptcrystalview
Inherits System.ComponentModel.Component
Implements CrystalDecisions.ReportSource.ICachedReport
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The getter always returns true, and the empty setter discards any assigned value, so caching
    ''' cannot be switched off through this property.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get

        Set
        End Set

    End Property

    ''' <summary>
    ''' Always false; assigned values are ignored, as with IsCacheable.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get

        Set
        End Set

    End Property

    ''' <summary>
    ''' Always the library's default timeout constant; assigned values are ignored.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get

        Set
        End Set

    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a separate receiptcrystalview, and copying Site gives the report this
        ' component's container.
        Dim report As receiptcrystalview = new receiptcrystalview
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so no request-specific cache key is supplied.
        Dim key As String = Nothing
        Return key
    End Function
End Class
