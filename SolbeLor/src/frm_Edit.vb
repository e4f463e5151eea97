' A modal dialog for editing a name and description pair. Callers set ItemName and Description
' before showing it, and the Load handler applies localized captions and copies those values into
' the text boxes. Save writes the boxes back into the properties and returns OK, while Cancel
' clears both values and returns Cancel.
Imports SolbeLor.mdl_Globals

Public Class frm_Edit

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim mstrName As String
    Dim mstrDescription As String

    Private Sub frm_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()
    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        ' With an empty name, Save does nothing, so the dialog stays open and no result is set.
        If txt_OperatorIsmi.Text.Length > 0 Then 'Operatorgroup ismi girilmiþ
            mstrName = txt_OperatorIsmi.Text
            mstrDescription = txt_OperatorTanimi.Text
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub btn_Iptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Iptal.Click
        'Burada, OperatorGroup kaydý yapmýyoruz...
        mstrName = ""
        mstrDescription = ""
        ' Both values were just cleared, so after Cancel, ItemName and Description read as empty
        ' strings rather than what the caller passed in.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub txt_OperatorIsmi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OperatorIsmi.GotFocus
        ' Selecting all text on focus lets typing replace the existing value.
        txt_OperatorIsmi.SelectAll()
    End Sub

    Private Sub txt_OperatorTanimi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OperatorTanimi.GotFocus
        txt_OperatorTanimi.SelectAll()
    End Sub

    Public Property ItemName() As String
        Get
            Return mstrName
        End Get
        Set(ByVal Value As String)
            mstrName = Value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return mstrDescription
        End Get
        Set(ByVal Value As String)
            mstrDescription = Value
        End Set
    End Property

    ''' <summary>
    ''' This runs only on Load, so the properties must be set before the form is shown, or the boxes
    ''' start empty.
    ''' </summary>
    Private Sub InitForm()
        'form açýlmadan önce bize gelen deðerleri formun elemanlarýna atýyoruz...
        txt_OperatorIsmi.Text = mstrName
        txt_OperatorTanimi.Text = mstrDescription
    End Sub

    Private Sub SetLanguage()
        ' Label captions get " :" appended, while the button captions below are used as-is.
        lbl_OperatorIsmi.Text = (myDictionary.Item("LabelName") & " :")
        lbl_OperatorTanimi.Text = (myDictionary.Item("LabelDesc") & " :")

        btn_Kaydet.Text = myDictionary.Item("Save")
        btn_Iptal.Text = myDictionary.Item("Cancel")

    End Sub

End Class
