' Starts the application by running the main form's message loop, and builds and tears down that
' form with its designer components.
Imports CF = CommonFunctions
Imports MC = MultiChart
Imports RensaNix
Imports ZalsalioCommon
Imports ZalsalioCommon.frm_Options

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    <STAThread()> _
        Public Shared Sub Main()
        ' Blocks on the single-threaded apartment thread until the form closes.
        Application.Run(frm_Main)
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


End Class
