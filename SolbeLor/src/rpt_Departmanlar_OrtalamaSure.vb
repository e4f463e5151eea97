' Loads a Crystal Reports layout embedded in the assembly through a typed ReportClass and offers a
' Component through which a report source creates and caches it. Resource names locate the .rpt,
' and seven properties expose its sections by position for code that adjusts them. The caching
' class returns a new report per CreateReport call. Every setting it reports is constant:
' cacheable, no shared logon and the default timeout.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel


Public Class rpt_Departmanlar_OrtalamaSure
    Inherits ReportClass

    ''' <summary>
    ''' Fixed value; the setter accepts assignments but stores nothing.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rpt_Departmanlar_OrtalamaSure.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Has to match the manifest resource name of the embedded .rpt, meaning the root namespace
    ''' followed by ResourceName. A mismatch leaves the engine without a layout.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "SolbeLor.rpt_Departmanlar_OrtalamaSure.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Each section property reads the section collection by position. Property numbers and indexes
    ''' differ past the second entry, for example Section6 returns index 2 and Section5 returns
    ''' index 6. Reordering sections in the .rpt silently changes what callers receive. The
    ''' attributes hide these properties from the designer and from code serialization.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(2)
        End Get
    End Property


    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(4)
        End Get
    End Property


    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return MyBase.ReportDefinition.Sections(6)
        End Get
    End Property


End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedrpt_Departmanlar_OrtalamaSure
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Builds a separate report object for every request and passes on this component's Site so it
    ''' shares the same container.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As rpt_Departmanlar_OrtalamaSure = New rpt_Departmanlar_OrtalamaSure
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' No customized key is produced, so the default cache key applies.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As System.String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

#Region "Designer Generated code"
    ''' <summary>
    ''' Always True; assignments through the setter have no effect.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' False keeps logon information private to each cached report instance.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property
#End Region

End Class
