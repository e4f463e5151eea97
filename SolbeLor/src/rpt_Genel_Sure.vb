Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report over its work table; the layout is the embedded rpt_Genel_Sure.rpt.
''' </summary>
Public Class rpt_Genel_Sure
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rpt_Genel_Sure.rpt"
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
            Return "SolbeLor.rpt_Genel_Sure.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
