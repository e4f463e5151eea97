Public Class frm_Hakkinda
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Replaces the designer's Turkish texts before the form first appears.
    ''' </summary>
    Private Sub frm_Hakkinda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Form açılırken...

        'Set language
        SetLanguage()
    End Sub

    ''' <summary>
    ''' Enter and Escape also reach here via AcceptButton and CancelButton; Close handles modeless
    ''' Show, where the button's DialogResult alone does not close the form.
    ''' </summary>
    Private Sub btn_Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kapat.Click
        'Form kapatılıyor...
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets language in form according to users choice
    ''' </summary>
    Private Sub SetLanguage()
        'Sets language in form according to users choice
        Me.Text = myDictionary("About SolbeLor")
        Me.lbl_LegalNotice.Text = myDictionary("About Message")
        Me.lbl_Copyright.Text = myDictionary("Copyright")
        Me.btn_Kapat.Text = myDictionary("Close")
    End Sub
End Class
