''' <summary>
''' The legend of a MultiChart: a heading and one coloured box with its text per entry. The
''' entries are listed in Legends and drawn after BuildLegends; when they are taller than
''' VirtualHeight, the legend keeps that height and scrolls.
''' </summary>
Public Class Legend
    Inherits System.Windows.Forms.Panel

    Public Class clsLegend
        Public Color As Color
        Public Text As String

        Public Sub New(ByVal clrLegend As Color, ByVal strText As String)
            Color = clrLegend
            Text = strText
        End Sub
    End Class

    Private Const intRowHeight As Integer = 16
    Private strHeadText As String = ""
    Public Legends As New Collection()
    Public VirtualHeight As Integer = 0

    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.BackColor = Color.White
        Me.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Me.AutoScroll = True
    End Sub

    Public Property HeadText() As String
        Get
            Return strHeadText
        End Get
        Set(ByVal Value As String)
            strHeadText = Value
            Me.Invalidate()
        End Set
    End Property

    Public Sub Clear()
        While Me.Legends.Count <> 0
            Me.Legends.Remove(1)
        End While
    End Sub

    ''' <summary>
    ''' Sizes the legend for its heading and entries, up to VirtualHeight when that is set, and
    ''' redraws it.
    ''' </summary>
    Public Sub BuildLegends()
        Dim intContentHeight As Integer = (Me.Legends.Count + 1) * intRowHeight + 4

        Me.AutoScrollMinSize = New Size(0, intContentHeight)
        If Me.VirtualHeight > 0 Then
            Me.Height = Math.Min(Me.VirtualHeight, intContentHeight)
        Else
            Me.Height = intContentHeight
        End If
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnScroll(ByVal se As System.Windows.Forms.ScrollEventArgs)
        MyBase.OnScroll(se)
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim intTop As Integer
        Dim objLegend As clsLegend

        e.Graphics.TranslateTransform(0, Me.AutoScrollPosition.Y)
        e.Graphics.DrawString(strHeadText, New Font(Me.Font, FontStyle.Bold), Brushes.Black, 2, 2)
        For i = 1 To Me.Legends.Count
            objLegend = CType(Me.Legends(i), clsLegend)
            intTop = i * intRowHeight + 2
            e.Graphics.FillRectangle(New SolidBrush(objLegend.Color), 4, intTop + 2, 10, 10)
            e.Graphics.DrawRectangle(Pens.Black, 4, intTop + 2, 10, 10)
            e.Graphics.DrawString(objLegend.Text, Me.Font, Brushes.Black, 18, intTop)
        Next
    End Sub
End Class
