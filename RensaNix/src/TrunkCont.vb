''' <summary>
''' Shows one trunk record as a card of labels and reports user actions on it. Each Val property
''' reads or writes the text of a value label, and the matching plain property (Hat, Tanim and so
''' on) reads or writes its caption label. Headline shortens long titles before a parenthesis.
''' Clicking the edit or delete picture raises EditTrunk or DeleteTrunk with the integer held in
''' Tag, so the owner must set Tag to the record id and handle the events to act on it.
''' </summary>
Public Class TrunkCont
    ''' <summary>
    ''' Both events carry the id read from Tag, and the control changes no data itself.
    ''' </summary>
    Public Event EditTrunk(ByVal id As Integer)
    Public Event DeleteTrunk(ByVal id As Integer)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Property Headline() As String
        Get
            Return Me.lbl_Head.Text
        End Get
        Set(ByVal Value As String)
            ' Only text before the first "(" is considered, and a Nothing value throws here.
            If Value.IndexOf("(") >= 0 Then
                If Value.Substring(0, Value.IndexOf("(") - 1).Trim.Length > 7 Then
                    Me.lbl_Head.Text = Value.Substring(0, Value.IndexOf("(") - 1).Trim
                Else
                    Me.lbl_Head.Text = Value
                End If


            Else
                Me.lbl_Head.Text = Value
            End If

        End Set
    End Property

    ''' <summary>
    ''' The value properties down to ValMinimumDuration hold only displayed text, with no parsing or
    ''' validation.
    ''' </summary>
    Public Property ValTrunk() As String
        Get
            Return Me.lbl_Val_Hat.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Hat.Text = Value
        End Set
    End Property
    Public Property ValDescription() As String
        Get
            Return Me.lbl_Val_Tanim.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Tanim.Text = Value
        End Set
    End Property
    Public Property ValNumber() As String
        Get
            Return Me.lbl_Val_Numara.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Numara.Text = Value
        End Set
    End Property
    Public Property ValTelecom() As String
        Get
            Return Me.lbl_Val_Telekom.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Telekom.Text = Value
        End Set
    End Property
    Public Property ValUcretlendirme() As String
        Get
            Return Me.lbl_Val_Ucretlendirme.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Ucretlendirme.Text = Value
        End Set
    End Property
    Public Property ValType() As String
        Get
            Return Me.lbl_Val_Tip.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_Tip.Text = Value
        End Set
    End Property
    Public Property ValMinimumDuration() As String
        Get
            Return Me.lbl_Val_MinimumSure.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Val_MinimumSure.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' These properties set the caption labels beside the value labels, so the owner can relabel
    ''' each field.
    ''' </summary>
    Public Property Hat() As String
        Get
            Return Me.lbl_Hat.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Hat.Text = Value
        End Set
    End Property
    Public Property Tanim() As String
        Get
            Return Me.lbl_Tanim.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Tanim.Text = Value
        End Set
    End Property
    Public Property Numara() As String
        Get
            Return Me.lbl_Numara.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Numara.Text = Value
        End Set
    End Property
    Public Property Telekom() As String
        Get
            Return Me.lbl_Telekom.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Telekom.Text = Value
        End Set
    End Property
    Public Property Ucretlendirme() As String
        Get
            Return Me.lbl_Ucretlendirme.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Ucretlendirme.Text = Value
        End Set
    End Property
    Public Property Tip() As String
        Get
            Return Me.lbl_Tip.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_Tip.Text = Value
        End Set
    End Property
    Public Property MinimumSure() As String
        Get
            Return Me.lbl_MinimumSure.Text
        End Get
        Set(ByVal Value As String)
            Me.lbl_MinimumSure.Text = Value
        End Set
    End Property

    Private Sub pic_Duzenle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Duzenle.Click
        ' CInt turns a Tag of Nothing into 0 and throws InvalidCastException on non-numeric text.
        RaiseEvent EditTrunk(CInt(Me.Tag))
    End Sub

    Private Sub pic_Sil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Sil.Click
        RaiseEvent DeleteTrunk(CInt(Me.Tag))
    End Sub
End Class
