Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report over its work table; the layout is the embedded rpt_Gorusme_Listesi.rpt.
''' </summary>
Public Class rpt_Gorusme_Listesi
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rpt_Gorusme_Listesi.rpt"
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
            Return "SolbeLor.rpt_Gorusme_Listesi.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
