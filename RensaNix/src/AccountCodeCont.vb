''' <summary>
''' Shows one account code as a tile whose properties pass values straight through to child labels
''' and pictures, so the owner fills them in and reads them back. Clicks on the edit and delete
''' pictures raise EditAccountCode and DeleteAccountCode with the control's Tag as the id, leaving
''' the actual edit or delete to whoever handles those events. The bar width is kept in a field as
''' well as on the picture, so a width set before the control loads is applied again when it loads.
''' </summary>
Public Class AccountCodeCont

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private intBar As Integer = 0

    Private Sub AccountCodeCont_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs when the tile is first shown; the bar takes the width that Bar set before, or
        ' none.
        pic_Bar.Width = intBar
    End Sub

#Region "Custom Events"

#Region "Edit Account Code"

    Public Event EditAccountCode(ByVal id As Integer)

    Private Sub EditAccountCode_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Duzenle.Click
        ' The owner must store the record id in Tag. It is converted to Integer when raised, so a
        ' Tag of Nothing gives 0 and a Tag that cannot convert throws on the click.
        RaiseEvent EditAccountCode(Me.Tag)
    End Sub

#End Region

#Region "Delete Account Code"

    Public Event DeleteAccountCode(ByVal id As Integer)

    Private Sub pic_Sil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Sil.Click
        ' Uses the same Tag-as-id rule as the edit click.
        RaiseEvent DeleteAccountCode(Me.Tag)
    End Sub

#End Region

#End Region

#Region "Control Properties"

    Public Property StatusIcon() As System.Drawing.Image
        Get
            Return pic_StatusIcon.Image
        End Get
        Set(ByVal Value As System.Drawing.Image)
            pic_StatusIcon.Image = Value
        End Set
    End Property

    Public Property AccountCode() As String
        Get
            Return lbl_AccountCode.Text
        End Get
        Set(ByVal Value As String)
            lbl_AccountCode.Text = Value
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

    Public intCount As Integer = 0

    ''' <summary>
    ''' Wraps the public field intCount, so both name the same value; nothing in this class reads
    ''' it.
    ''' </summary>
    Public Property Counter() As Integer
        Get
            Return intCount
        End Get
        Set(ByVal Value As Integer)
            intCount = Value
        End Set
    End Property

    ''' <summary>
    ''' For example, setting Bar to 40 before the tile is shown stores 40, and Load sets the width
    ''' to 40 again. Get returns the picture's current width, not the field.
    ''' </summary>
    Public Property Bar() As Integer
        Get
            Return pic_Bar.Width
        End Get
        Set(ByVal Value As Integer)
            intBar = Value
            pic_Bar.Width = Value
        End Set
    End Property

#End Region

End Class
