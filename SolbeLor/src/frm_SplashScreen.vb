Imports Microsoft.Win32

''' <summary>
''' Gates program start behind a license check and a password, with a hidden recovery path. On load
''' it applies the registry-chosen language, sets up help, and ends the process unless the license
''' mode is full or demo. Pressing Enter compares a hash of the typed text against the hash stored
''' under the application's HKLM key, first seeding that value with the default hash when it is
''' absent. A hidden link, revealed by Ctrl+Shift+F12, shows a random code whose derived number also
''' unlocks and resets the stored password. Success hides the input controls and sets
''' blnPasswordCorrect for the caller to read.
''' </summary>
Public Class frm_SplashScreen

    ''' <summary>
    ''' Stays False until a correct password or unlock code is entered with Enter.
    ''' </summary>
    Public blnPasswordCorrect As Boolean = False
    ''' <summary>
    ''' Hash written to the registry when the Password value is missing, and written again after an
    ''' unlock code is accepted.
    ''' </summary>
    Private strDefaultPassword As String = GenerateHash("zalsalio")

    Private Sub frm_SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run first so myDictionary holds the chosen language before the license warning
        ' below looks up its text.
        SetLanguage()

        hlp_Provider.HelpNamespace = strHelpFolder & strHelpFile
        hlp_Provider.SetHelpNavigator(Me, HelpNavigator.Topic)

        txt_Password.Focus()

        ' Trial, use and per-organization modes count as full; demo is limited; any other result
        ' shows a warning and ends the process.
        Select Case CheckProductLicense()
            Case EasyLicense1.LicenseModeEnum.LicenseModeTimeTrial _
                    , EasyLicense1.LicenseModeEnum.LicenseModeUse _
                    , EasyLicense1.LicenseModeEnum.LicenseModePerOrganization

                licFull = True
            Case EasyLicense1.LicenseModeEnum.LicenseModeDemo
                licFull = False
            Case Else
                MessageBox.Show(Me _
                                , myDictionary("Invalid License!") _
                                , myDictionary("Warning!") _
                                , MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End
        End Select

    End Sub

    Private Sub frm_SplashScreen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim reg_Key As RegistryKey = Registry.LocalMachine
        Dim blnPasswordExists As Boolean = False
        ' Ctrl+Shift+F12 only reveals the recovery link; the key still falls through to the Enter
        ' and Escape checks below.
        If e.Shift And e.Control And e.KeyCode = Keys.F12 Then
            llb_Password.Visible = True
        End If
        If e.KeyCode = Keys.Enter Then
            reg_Key = reg_Key.CreateSubKey("SOFTWARE\Prirara\ZalsalioEasy")

            ' Whether or not other values exist, a missing Password value is written with the
            ' default hash, so the comparison below always has a stored hash.
            If reg_Key.ValueCount > 0 Then
                Dim varKeyNames() As String = reg_Key.GetValueNames()
                Dim i As Integer
                For i = 0 To UBound(varKeyNames)
                    If varKeyNames(i) = "Password" Then
                        blnPasswordExists = True
                        Exit For
                    End If
                Next
                If Not blnPasswordExists Then
                    reg_Key.SetValue("Password", strDefaultPassword)
                End If

            Else
                reg_Key.SetValue("Password", strDefaultPassword)
            End If
            ' Or is not short-circuiting, so CheckUnlockKey runs on every Enter, even when the
            ' hash already matches.
            If reg_Key.GetValue("Password", strDefaultPassword) = GenerateHash(txt_Password.Text) Or CheckUnlockKey() Then
                txt_Password.Visible = False
                lbl_Password.Visible = False
                lbl_Random.Visible = False
                llb_Password.Visible = False
                llb_Close.Visible = False

                blnPasswordCorrect = True
            Else
                MessageBox.Show(Me, myDictionary("Wrong Password!"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            reg_Key.Close()
        ElseIf e.KeyCode = Keys.Escape Then
            End
        End If
        txt_Password.Focus()
    End Sub

    Private Sub llb_Close_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Close.LinkClicked
        End
    End Sub 'llb_Close_LinkClicked
    Private Sub llb_Password_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Password.LinkClicked
        Dim generator As Random
        Dim varHex As String()
        generator = New Random
        varHex = New String(15) {}
        varHex(0) = "0"
        varHex(1) = "1"
        varHex(2) = "2"
        varHex(3) = "3"
        varHex(4) = "4"
        varHex(5) = "5"
        varHex(6) = "6"
        varHex(7) = "7"
        varHex(8) = "8"
        varHex(9) = "9"
        varHex(10) = "A"
        varHex(11) = "B"
        varHex(12) = "C"
        varHex(13) = "D"
        varHex(14) = "E"
        varHex(15) = "F"

        Dim i As Integer
        Randomize()
        lbl_Random.Text = ""
        ' Builds 12 hex digits with a dash before positions 4 and 8, giving XXXX-XXXX-XXXX, the 14
        ' characters CheckUnlockKey requires.
        For i = 0 To 11
            If i > 0 And i Mod 4 = 0 Then
                lbl_Random.Text &= "-"
            End If
            lbl_Random.Text &= varHex(generator.Next Mod 16)
        Next
        txt_Password.Focus()

    End Sub 'llb_Password_LinkClicked

    Private Sub SetLanguage()
        Dim reg_Key As RegistryKey = Registry.LocalMachine
        ' Opened read-only; a missing key or missing Language value falls back to en.xml.
        reg_Key = reg_Key.OpenSubKey("SOFTWARE\Prirara\ZalsalioEasy", False)
        If reg_Key Is Nothing Then
            strLanguageFile = "en.xml"
        Else
            strLanguageFile = reg_Key.GetValue("Language", "en.xml")
            reg_Key.Close()
        End If
        ReadLanguageFile(strLanguageFile)
        lbl_Password.Text = myDictionary("Password")
        llb_Password.Text = myDictionary("Password") & "?"
        llb_Close.Text = myDictionary("Close")
    End Sub
    Private Function CheckUnlockKey() As Boolean
        Dim reg_Key As RegistryKey = Registry.LocalMachine

        Dim sum As Integer = 0
        ' An empty label fails here, so the unlock path works only after the recovery link has
        ' been clicked.
        If lbl_Random.Text.Length <> 14 Then
            Return False
        End If
        For i As Integer = 0 To lbl_Random.Text.Length - 1
            sum += Asc(lbl_Random.Text.Chars(i)) * 113
        Next
        ' Example: for 0000-0000-0000 the character codes sum to 666, times 113 is 75258, times 27
        ' minus 143 gives 2031823.
        Dim strGuess As String = CStr(sum * 27 - 143)
        If strGuess = txt_Password.Text Then
            ' A matching code resets the stored password to the default hash before reporting
            ' success.
            reg_Key = reg_Key.CreateSubKey("SOFTWARE\Prirara\ZalsalioEasy")
            reg_Key.SetValue("Password", strDefaultPassword)
            reg_Key.Close()
            Return True
        Else
            'do nothing
            Return False
        End If

    End Function
End Class
