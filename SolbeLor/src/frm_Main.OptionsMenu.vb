Partial Public Class frm_Main

#Region " Options menu "

    ''' <summary>
    ''' Company settings (Firma ayarlari)
    ''' </summary>
    Private Sub mni_FirmaAyarlari_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_FirmaAyarlari.Click
        ShowOptionsDialog(New frm_SirketAyarlari)
    End Sub

    ''' <summary>
    ''' Call-direction patterns (Arama yonu ayarlari)
    ''' </summary>
    Private Sub mni_AramaYonuAyarlari_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_AramaYonuAyarlari.Click
        ShowOptionsDialog(New frm_AramaYonuAyarlari)
    End Sub

    ''' <summary>
    ''' Mobile numbers, their users and tariffs (Mobil konfigurasyonu)
    ''' </summary>
    Private Sub mni_MobilKonfigurasyonu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_MobilKonfigurasyonu.Click
        ShowOptionsDialog(New frm_MobilKonfigurasyonu)
    End Sub

    ''' <summary>
    ''' Change the password (Sifre degistirme)
    ''' </summary>
    Private Sub mni_SifreDegistirme_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_SifreDegistirme.Click
        ShowOptionsDialog(New frm_SifreDegistirme)
    End Sub

    ''' <summary>
    ''' ShowDialog does not dispose a form when it closes, so the dialog is disposed once it returns.
    ''' </summary>
    Private Sub ShowOptionsDialog(ByVal frmDialog As Form)
        frmDialog.ShowDialog()
        frmDialog.Dispose()
    End Sub

#End Region

End Class
