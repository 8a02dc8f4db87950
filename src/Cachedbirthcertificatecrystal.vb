' Provides the birth certificate report in two forms: a cache-aware component that hands out
' report instances, and the report class that loads its layout from an embedded resource. The
' cache component implements ICachedReport, so the Crystal report engine calls CreateReport
' whenever it needs a fresh document and reads the caching properties to decide how long to keep
' it. Every caching property returns a fixed value and ignores assignments, so caching can only be
' changed by overriding these members in a subclass.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class Cachedbirthcertificatecrystal
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Builds a new, unloaded birthcertificatecrystal on every call; the report source decides when
    ''' to call it and when to reuse a cached copy.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As birthcertificatecrystal = New birthcertificatecrystal()
        ' Passes this component's site on, so the report belongs to the same design container as
        ' the component that created it.
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Returns Nothing, so no custom key is supplied and every request is cached the same way,
    ''' whatever the request context holds.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    ''' <summary>
    ''' The empty setter discards the value, so caching stays on even if a caller sets this to
    ''' False.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False, so cached reports do not share database logon details between requests.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Always returns the library's default timeout; assigned values are ignored.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property
End Class

''' <summary>
''' Typed report whose layout ReportClass finds through the resource names below; the five section
''' properties give designer-hidden access to its sections.
''' </summary>
Public Class birthcertificatecrystal
    Inherits ReportClass

    ''' <summary>
    ''' Holds only the file name, while FullResourceName adds the namespace prefix.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "birthcertificatecrystal.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Must match the embedded resource name, which is the namespace, a dot and the file name:
    ''' "tortanix" + "." + "birthcertificatecrystal.rpt". A mismatch stops the layout from loading.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "tortanix.birthcertificatecrystal.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Section1 to Section5 read Sections(0) to Sections(4) in order, so they rely on the layout
    ''' having at least five sections.
    ''' </summary>
    <ComponentModel.Browsable(False), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <ComponentModel.Browsable(False), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <ComponentModel.Browsable(False), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <ComponentModel.Browsable(False), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <ComponentModel.Browsable(False), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
