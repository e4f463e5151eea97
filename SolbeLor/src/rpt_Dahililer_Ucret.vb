' Typed report class for the embedded layout rpt_Dahililer_Ucret.rpt, the report produced by
' Cachedrpt_Dahililer_Ucret.CreateReport. The overridden resource properties identify which
' embedded .rpt ReportClass loads. The Section properties give direct handles to the layout's
' sections in positional order. Every setter discards its argument, keeping the resource names
' constant.
Option Explicit On
Option Strict On

Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
'''	Summary description for rpt_Dahililer_Ucret.
''' </summary>
Public Class rpt_Dahililer_Ucret
	Inherits ReportClass

	Public Sub New()
	MyBase.New
	End Sub

	''' <summary>
	''' Unqualified resource name of the layout; keep it in step with FullResourceName and the
	''' actual .rpt file.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "rpt_Dahililer_Ucret.rpt"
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

	Public Overrides Property FullResourceName() As String
		Get
			Return "SolbeLor.rpt_Dahililer_Ucret.rpt"
		End Get
		Set(ByVal value As String)
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' First section of the report definition, index 0.
	''' </summary>
	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section1() As Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property

	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section2() As Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property

	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section6() As Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property

	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section3() As Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property

	''' <summary>
	''' Section7 returns index 4; use the index, not the name, when mapping properties to layout
	''' sections.
	''' </summary>
	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section7() As Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property

	''' <summary>
	''' Section4 returns index 5, the sixth section.
	''' </summary>
	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property

	''' <summary>
	''' Index 6 is the seventh section; this is the property most sensitive to the layout losing a
	''' section.
	''' </summary>
	<Browsable(False),DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property

End Class
