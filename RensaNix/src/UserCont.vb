''' <summary>
''' Windows Forms user control that shows one user's details as a picture, a headline and two sets
''' of labels, and reports edit or delete clicks to its host. Every property reads and writes the
''' matching child control directly, with no backing field, so a getter returns whatever is
''' currently displayed. The edit and delete picture clicks raise EditUser or DeleteUser with the
''' control's Tag converted to Integer. The host must therefore set Tag to the user's id before
''' either click is handled.
''' </summary>
Public Class UserCont
    ' Events
    Public Event EditUser(ByVal id As Integer)
    Public Event DeleteUser(ByVal id As Integer)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property UserPicture() As Image
        Get
            Return (Me.pic_KullaniciResmi.Image)
        End Get
        Set(ByVal Value As Image)
            Me.pic_KullaniciResmi.Image = Value
        End Set
    End Property
    Public Property Headline() As String
        Get
            Return (Me.lbl_Head.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Head.Text = Value
        End Set
    End Property
    Public Property ValName() As String
        Get
            Return (Me.lbl_Val_Isim.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Isim.Text = Value
        End Set
    End Property
    Public Property ValLastname() As String
        Get
            Return (Me.lbl_Val_Soyad.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Soyad.Text = Value
        End Set
    End Property
    Public Property ValEmail() As String
        Get
            Return (Me.lbl_Val_Email.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Email.Text = Value
        End Set
    End Property
    Public Property ValInternal() As String
        Get
            Return (Me.lbl_Val_Dahililer.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Dahililer.Text = Value
        End Set
    End Property
    Public Property ValAccountCode() As String
        Get
            Return (Me.lbl_Val_AccountCodelar.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_AccountCodelar.Text = Value
        End Set
    End Property
    Public Property ValDepartment() As String
        Get
            Return (Me.lbl_Val_Departman.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Departman.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' These unprefixed properties write to a separate set of labels from the Val-prefixed ones
    ''' above. Setting Isim does not change ValName, and the reverse.
    ''' </summary>
    Public Property Isim() As String
        Get
            Return (Me.lbl_Isim.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Isim.Text = Value
        End Set
    End Property
    Public Property Soyad() As String
        Get
            Return (Me.lbl_Soyad.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Soyad.Text = Value
        End Set
    End Property
    Public Property Email() As String
        Get
            Return (Me.lbl_Email.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Email.Text = Value
        End Set
    End Property
    Public Property Dahililer() As String
        Get
            Return (Me.lbl_Dahililer.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Dahililer.Text = Value
        End Set
    End Property
    Public Property AccountCodelar() As String
        Get
            Return (Me.lbl_AccountCodelar.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_AccountCodelar.Text = Value
        End Set
    End Property
    Public Property Departman() As String
        Get
            Return (Me.lbl_Departman.Text)
        End Get
        Set(ByVal Value As String)
            Me.lbl_Departman.Text = Value
        End Set
    End Property

    Private Sub pic_Duzenle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Duzenle.Click
        ' CInt turns Tag into the id: a Tag of "42" raises EditUser(42), and a Tag of Nothing
        ' gives 0. A non-numeric Tag throws InvalidCastException, and the event is not raised.
        RaiseEvent EditUser(CInt(Me.Tag))
    End Sub

    Private Sub pic_Sil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Sil.Click
        ' The id comes from Tag through the same conversion as the edit click, so it has the same
        ' results for Nothing or non-numeric values.
        RaiseEvent DeleteUser(CInt(Me.Tag))

    End Sub
End Class
