' TEMPORARY: frm_Main members of the main window (issue 5) still to write; this file goes then.
Partial Public Class frm_Main
    Private Sub CalculateScrollObjectPositions()
    End Sub
    Private Sub CheckScrollLimits(ByVal intTop As Integer)
    End Sub
    Private Sub WndFullScreen(ByVal blnFull As Boolean)
    End Sub
    Private Sub UnselectAllTabs()
    End Sub
    Private Sub PreparePanel(ByVal objTag As Object)
    End Sub
End Class
