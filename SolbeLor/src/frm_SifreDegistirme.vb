' Lets the user change a stored password. On load, the form's captions are filled from
' myDictionary. On submit, the old-password entry is hashed with GenerateHash and compared with
' the Password value under HKLM\SOFTWARE\Prirara\ZalsalioEasy. The new hash is written back only
' when that comparison matches and both new-password boxes are non-empty and equal.
Imports Microsoft.Win32

Public Class frm_SifreDegistirme

#Region "Form"

    Private Sub frm_SifreDegistirme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Captions are looked up in myDictionary by their English text before the form is shown.
        SetLanguage()
        txt_EskiSifre.Focus()

    End Sub

    Private Sub btn_Onayla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Onayla.Click
        Dim regKey As RegistryKey
        regKey = Registry.LocalMachine

        ' Opened writable because the new hash is later written through this same key;
        ' CreateSubKey opens Prirara and ZalsalioEasy if present or creates them.
        regKey = regKey.CreateSubKey("SOFTWARE\Prirara\ZalsalioEasy")
        ' If no Password value exists, the old-password hash is compared against "x" instead.
        Dim existingPassword As String = regKey.GetValue("Password", "x")

        If GenerateHash(txt_EskiSifre.Text) <> existingPassword Then
            MessageBox.Show(Me, myDictionary.Item("Old password is incorrect"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' An empty new password or a mismatch with the repeat box rejects the change and
            ' leaves the registry value as it was.
            If txt_YeniSifre.Text = "" Or txt_YeniSifre.Text <> txt_YeniSifreTekrar.Text Then
                MessageBox.Show(Me, myDictionary.Item("Re-enter 'New Password' and 'Repeat New Password' fields"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                regKey.SetValue("Password", GenerateHash(txt_YeniSifre.Text))
                MessageBox.Show(Me, myDictionary.Item("Password is successfully changed"), myDictionary.Item("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        ' Every branch reaches this line, so the key opened above is closed whether or not the
        ' password changed.
        regKey.Close()
        regKey = Nothing
    End Sub

    Private Sub btn_Iptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Iptal.Click

        Me.Close()
    End Sub

#End Region

#Region "Functions"

    Private Sub SetLanguage()
        Me.Text = myDictionary.Item("Change Password")
        grb_SifreDegistir.Text = myDictionary.Item("Change Password")
        lbl_EskiSifre.Text = myDictionary.Item("Old Password") & " :"
        lbl_YeniSifre.Text = myDictionary.Item("New Password") & " :"
        lbl_YeniSifreTekrar.Text = myDictionary.Item("Repeat New Password") & " :"
        btn_Onayla.Text = myDictionary.Item("Submit")
        btn_Iptal.Text = myDictionary.Item("Cancel")
    End Sub

#End Region

End Class
