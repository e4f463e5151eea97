' Adapts the rpt_Dahililer_Sure report class to Crystal Reports' ICachedReport contract, letting
' the engine cache report instances. Caching behaviour comes from properties that return constants
' and ignore assignment. CreateReport is the single place a new report object is built. Changing
' any setting means editing the getter, because no setter keeps a value.
Option Explicit On 
Option Strict On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedrpt_Dahililer_Sure
Inherits Component
	Implements CrystalDecisions.ReportSource.ICachedReport

	Public Sub New()
	MyBase.New
	End Sub

	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set
			'Do nothing
		End Set
	End Property

	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set
			'Do nothing
		End Set
	End Property

	''' <summary>
	''' Timeout comes from the library's CachedReportConstants.DEFAULT_TIMEOUT; the setter ignores
	''' new values, so a custom timeout needs a getter change.
	''' </summary>
	Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			'Do nothing
		End Set
	End Property

	''' <summary>
	''' Returns a new report each time, carrying over this component's Site so both sit in the same
	''' container.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rptDoc As rpt_Dahililer_Sure = New rpt_Dahililer_Sure
		rptDoc.Site = Site
		Return rptDoc
	End Function

	''' <summary>
	''' Always Nothing, regardless of the request context passed in.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As System.String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function

End Class
