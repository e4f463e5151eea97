' Shows an entry's icon, number, user name, percentage and status icon, plus a bar whose width is
' set in pixels through Bar. Bar keeps the width in intBar as well as applying it, so the Load
' handler can reapply it. Clicking the edit or delete picture raises EditInternal or
' DeleteInternal with the control's Tag as the id. Counter only stores a number and changes
' nothing on screen.
Partial Public Class InternalCont

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public intCount As Integer = 0
    Private intBar As Integer = 0

    Private Sub InternalCont_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The bar takes the width that Bar set before the control loaded, or none.
        pic_Bar.Width = intBar
    End Sub

    Public Property PhoneIcon() As System.Drawing.Image
        Get
            Return pic_DahiliIcon.Image
        End Get
        Set(ByVal value As System.Drawing.Image)
            pic_DahiliIcon.Image = value
        End Set
    End Property

    Public Property StatusIcon() As System.Drawing.Image
        Get
            Return pic_StatusIcon.Image
        End Get
        Set(ByVal value As System.Drawing.Image)
            pic_StatusIcon.Image = value
        End Set
    End Property

    Public Property Internal() As String
        Get
            Return lbl_DahiliNo.Text
        End Get
        Set(ByVal Value As String)
            If Value.Length > 7 Then
                ' A value longer than 7 characters switches the label to size 11, and nothing here
                ' restores the old size for a later, shorter value.
                lbl_DahiliNo.Font = New System.Drawing.Font(lbl_DahiliNo.Font.FontFamily.Name, 11)
            End If
            lbl_DahiliNo.Text = Value
        End Set
    End Property

    Public Property User() As String
        Get
            Return lbl_Kullanici.Text
        End Get
        Set(ByVal Value As String)
            lbl_Kullanici.Text = Value
        End Set
    End Property

    Public Property Percent() As String
        Get
            Return lbl_YuzdeOran.Text
        End Get
        Set(ByVal Value As String)
            lbl_YuzdeOran.Text = Value
        End Set
    End Property

    Public Property Counter() As Integer
        Set(ByVal Value As Integer)
            intCount = Value
        End Set
        Get
            Return intCount
        End Get
    End Property


    ''' <summary>
    ''' Bar = 50 makes the bar 50 pixels wide; the getter reads the live width, not intBar.
    ''' </summary>
    Public Property Bar() As Integer
        Set(ByVal Value As Integer)
            intBar = Value
            pic_Bar.Width = Value
        End Set
        Get
            Return pic_Bar.Width
        End Get
    End Property


    Private Sub EditInternal_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Duzenle.Click
        ' CInt fails unless Tag holds a value that converts to Integer, so Tag must be set before
        ' a click.
        RaiseEvent EditInternal(CInt(Me.Tag))
    End Sub

    Private Sub pic_Sil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Sil.Click
        RaiseEvent DeleteInternal(CInt(Me.Tag))
    End Sub

    Public Event EditInternal(ByVal id As Integer)

    Public Event DeleteInternal(ByVal id As Integer)
End Class
