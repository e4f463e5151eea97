''' <summary>
''' One entry of a report slide menu: the report panel that slides open below its title label,
''' and the height it opens to.
''' </summary>
Public Class clsSlideMenu
    Public MenuHeight As Integer
    Public Opened As Boolean
    Public panel As Panel
    Public label As Label

    Public Sub New(ByVal pnlMenu As Panel, ByVal lblMenu As Label)
        panel = pnlMenu
        label = lblMenu
        MenuHeight = pnlMenu.Height
    End Sub
End Class
