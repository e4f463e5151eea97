' Exposes an embedded Crystal Reports layout through a typed ReportClass and a companion caching
' Component. The engine loads the layout from the manifest resource named by FullResourceName, and
' seven read-only properties reach its sections by index. A report source that holds the Component
' calls CreateReport for each new document. It reads the fixed caching settings from the remaining
' ICachedReport members, which ignore every assignment.
Option Strict Off
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel


Public Class rpt_Departmanlar_EnUzunAramalar
    Inherits ReportClass

    ''' <summary>
    ''' Kept constant, with the setter intentionally ignoring input so the resource lookup cannot be
    ''' redirected.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rpt_Departmanlar_EnUzunAramalar.rpt"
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
    ''' The namespace prefix plus the file name must match the embedded resource name character for
    ''' character, otherwise the engine finds no layout to load.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "SolbeLor.rpt_Departmanlar_EnUzunAramalar.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Index 0 is the first section in the layout's collection. The property numbers do not follow
    ''' the indexes: Section6 maps to 2, Section3 to 3, Section7 to 4, Section4 to 5 and Section5 to
    ''' 6. Any change to the section order in the .rpt changes what these return.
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

''' <summary>
''' The toolbox icon is taken from the report.bmp resource in the assembly that defines
''' ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedrpt_Departmanlar_EnUzunAramalar
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' A new report object is built on every call rather than reused, and it inherits this
    ''' component's Site.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As rpt_Departmanlar_EnUzunAramalar = New rpt_Departmanlar_EnUzunAramalar
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Nothing means no custom key, so the report source relies on its default caching key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As System.String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

#Region "Designer Generated code"
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Returning False means cached instances do not share database logon information.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Always reports the library's default timeout; values assigned through the setter are
    ''' dropped.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property
#End Region

End Class
