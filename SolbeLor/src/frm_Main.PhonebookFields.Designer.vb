Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents mni_Dummy3 As System.Windows.Forms.MenuItem
    Friend WithEvents mni_CheckForUpdates As System.Windows.Forms.MenuItem

#Region "Rehber"

#Region "Rehber Menu"

    Friend WithEvents pnl_Rehber As System.Windows.Forms.Panel
    Friend WithEvents pnl_Rehber_Tab As System.Windows.Forms.Panel
    Friend WithEvents lbl_Rehber_Tab_Listele As System.Windows.Forms.Label
    Friend WithEvents lbl_Rehber_Tab_YeniKayit As System.Windows.Forms.Label
    Friend WithEvents lbl_Rehber_Tab_Arama As System.Windows.Forms.Label

#Region "Arama"

    Friend WithEvents pnl_Rehber_Arama As System.Windows.Forms.Panel
    Friend WithEvents btn_Rehber_Arama_AramaYap As System.Windows.Forms.Button
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents rad_Rehber_Arama_Veya As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rehber_Arama_Ve As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Rehber_Arama_Telefon As System.Windows.Forms.Label
    Friend WithEvents lbl_Rehber_Arama_Sirket As System.Windows.Forms.Label
    Friend WithEvents lbl_Rehber_Arama_Soyad As System.Windows.Forms.Label
    Friend WithEvents lbl_Rehber_Arama_Isim As System.Windows.Forms.Label
    Friend WithEvents txt_Rehber_Arama_Telefon As System.Windows.Forms.TextBox
    Friend WithEvents txt_Rehber_Arama_Sirket As System.Windows.Forms.TextBox
    Friend WithEvents txt_Rehber_Arama_Soyad As System.Windows.Forms.TextBox
    Friend WithEvents txt_Rehber_Arama_Isim As System.Windows.Forms.TextBox
    Friend WithEvents lsv_Rehber_Arama As System.Windows.Forms.ListView
    Friend WithEvents btn_Rehber_Arama_Sil As System.Windows.Forms.Button
    Friend WithEvents btn_Rehber_Arama_Degistir As System.Windows.Forms.Button

#End Region

#Region "Yeni Kayıt"

    Friend WithEvents pnl_Rehber_YeniKayit As System.Windows.Forms.Panel
    Friend WithEvents btn_Rehber_ExceldenAl As System.Windows.Forms.Button
    Friend WithEvents dtg_Rehber_YeniKayit As System.Windows.Forms.DataGrid
    Friend WithEvents btn_Rehber_Kaydet As System.Windows.Forms.Button

#End Region

#Region "Liste"

    Friend WithEvents pnl_Rehber_Listele As System.Windows.Forms.Panel
    Friend WithEvents pnl_Rehber_LetterIndex As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents rad_Rehber_SearchBySirket As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rehber_SearchBySoyad As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rehber_SearchByIsim As System.Windows.Forms.RadioButton
    Friend WithEvents lsv_Rehber_Liste As System.Windows.Forms.ListView
    Friend WithEvents btn_Rehber_Liste_Sil As System.Windows.Forms.Button
    Friend WithEvents btn_Rehber_Liste_Degistir As System.Windows.Forms.Button
    Friend WithEvents chdr_Arama_Isim As System.Windows.Forms.ColumnHeader
    Friend WithEvents chdr_Arama_Soyad As System.Windows.Forms.ColumnHeader
    Friend WithEvents chdr_Arama_Sirket As System.Windows.Forms.ColumnHeader
    Friend WithEvents chdr_Arama_Telefon As System.Windows.Forms.ColumnHeader
    Friend WithEvents chdr_Liste_Isim As System.Windows.Forms.ColumnHeader
    Friend WithEvents chdr_Liste_Soyad As System.Windows.Forms.ColumnHeader
    Friend WithEvents chdr_Liste_Sirket As System.Windows.Forms.ColumnHeader
    Friend WithEvents chrd_Liste_Telefon As System.Windows.Forms.ColumnHeader

#End Region

#End Region

#End Region

#Region "Icons"

    Friend WithEvents pnl_SubMenuArea4 As System.Windows.Forms.Panel
    Friend WithEvents pic_Icons_UcretlendirmeAraci As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Icons_YedeklemeAraci As System.Windows.Forms.PictureBox
    Friend WithEvents chk_Dahililer_Rapor1_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_LM_KullaniciKodlari As System.Windows.Forms.Label
    Friend WithEvents pnl_KullaniciKodlari As System.Windows.Forms.Panel
    Friend WithEvents pnl_KullaniciKodlari_Bottom As System.Windows.Forms.Panel
    Friend WithEvents pnl_KullaniciKodlari_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_KullaniciKodlari_SlideMenu As System.Windows.Forms.Panel
    Friend WithEvents lbl_KullaniciKodlari_SM_Dummy As System.Windows.Forms.Label
    Friend WithEvents pnl_KullaniciKodlari_SM04 As System.Windows.Forms.Panel

#End Region

End Class
