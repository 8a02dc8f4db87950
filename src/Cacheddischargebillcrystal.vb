' Supplies the dischargebillcrystal report through Crystal Reports' cached-report interface.
' CreateReport builds a fresh report on each call, and the properties return fixed caching
' settings whose setters discard any assigned value.
Option Strict Off
Option Explicit On

Imports System
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class Cacheddischargebillcrystal
    Inherits System.ComponentModel.Component
    Implements ICachedReport
	
	
	Public Sub New()
		MyBase.New
	End Sub
	
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim report As dischargebillcrystal
		report = New dischargebillcrystal
		' The new report takes this component's Site, so both sit in the same container.
		report.Site = Me.Site
		Return report
	End Function
	
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
	    ' Nothing is returned for every request, so no per-request cache key is supplied.
	    Dim key As String = Nothing
		Return key
	End Function
	
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
		Get
			Return true
		End Get
		Set
		End Set
	End Property
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
		Get
			Return false
		End Get
		Set
		End Set
	End Property
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
		Get
			' The library's default timeout is always returned, whatever was assigned.
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property
End Class
