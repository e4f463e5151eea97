Partial Public Class frm_Main

    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'pic_BannerLogo
        '
        Me.pic_BannerLogo.Image = CType(resources.GetObject("pic_BannerLogo.Image"), System.Drawing.Image)
        Me.pic_BannerLogo.Location = New System.Drawing.Point(0, 0)
        Me.pic_BannerLogo.Name = "pic_BannerLogo"
        Me.pic_BannerLogo.Size = New System.Drawing.Size(304, cIntBannerHeight)
        Me.pic_BannerLogo.TabIndex = 0
        Me.pic_BannerLogo.TabStop = False
        '
        'pnl_Menu
        '
        Me.pnl_Menu.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_Help)
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_Options)
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_View)
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_Tools)
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_Calls)
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_Definitions)
        Me.pnl_Menu.Controls.Add(Me.lbl_MM_File)
        Me.pnl_Menu.Controls.Add(Me.pnl_Spacer)
        Me.pnl_Menu.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Menu.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Menu.Name = "pnl_Menu"
        Me.pnl_Menu.Size = New System.Drawing.Size(736, 22)
        Me.pnl_Menu.TabIndex = 4
        '
        'lbl_MM_Help
        '
        Me.lbl_MM_Help.AutoSize = True
        Me.lbl_MM_Help.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_Help.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_Help.Location = New System.Drawing.Point(317, 2)
        Me.lbl_MM_Help.Name = "lbl_MM_Help"
        Me.lbl_MM_Help.Size = New System.Drawing.Size(44, 16)
        Me.lbl_MM_Help.TabIndex = 41
        Me.lbl_MM_Help.Text = " Yardım"
        Me.lbl_MM_Help.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MM_Options
        '
        Me.lbl_MM_Options.AutoSize = True
        Me.lbl_MM_Options.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_Options.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_Options.Location = New System.Drawing.Point(277, 2)
        Me.lbl_MM_Options.Name = "lbl_MM_Options"
        Me.lbl_MM_Options.Size = New System.Drawing.Size(40, 16)
        Me.lbl_MM_Options.TabIndex = 40
        Me.lbl_MM_Options.Text = "Ayarlar"
        Me.lbl_MM_Options.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MM_View
        '
        Me.lbl_MM_View.AutoSize = True
        Me.lbl_MM_View.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_View.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_View.Location = New System.Drawing.Point(222, 2)
        Me.lbl_MM_View.Name = "lbl_MM_View"
        Me.lbl_MM_View.Size = New System.Drawing.Size(55, 16)
        Me.lbl_MM_View.TabIndex = 39
        Me.lbl_MM_View.Text = " Görünüm"
        Me.lbl_MM_View.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MM_Tools
        '
        Me.lbl_MM_Tools.AutoSize = True
        Me.lbl_MM_Tools.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_Tools.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_Tools.Location = New System.Drawing.Point(182, 2)
        Me.lbl_MM_Tools.Name = "lbl_MM_Tools"
        Me.lbl_MM_Tools.Size = New System.Drawing.Size(40, 16)
        Me.lbl_MM_Tools.TabIndex = 38
        Me.lbl_MM_Tools.Text = "Araçlar"
        Me.lbl_MM_Tools.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MM_Calls
        '
        Me.lbl_MM_Calls.AutoSize = True
        Me.lbl_MM_Calls.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_Calls.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_Calls.Location = New System.Drawing.Point(116, 2)
        Me.lbl_MM_Calls.Name = "lbl_MM_Calls"
        Me.lbl_MM_Calls.Size = New System.Drawing.Size(66, 16)
        Me.lbl_MM_Calls.TabIndex = 37
        Me.lbl_MM_Calls.Text = " Görüşmeler"
        Me.lbl_MM_Calls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MM_Definitions
        '
        Me.lbl_MM_Definitions.AutoSize = True
        Me.lbl_MM_Definitions.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_Definitions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_Definitions.Location = New System.Drawing.Point(39, 2)
        Me.lbl_MM_Definitions.Name = "lbl_MM_Definitions"
        Me.lbl_MM_Definitions.Size = New System.Drawing.Size(77, 16)
        Me.lbl_MM_Definitions.TabIndex = 36
        Me.lbl_MM_Definitions.Text = " Tanımlamalar"
        Me.lbl_MM_Definitions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_MM_File
        '
        Me.lbl_MM_File.AutoSize = True
        Me.lbl_MM_File.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_MM_File.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MM_File.Location = New System.Drawing.Point(0, 2)
        Me.lbl_MM_File.Name = "lbl_MM_File"
        Me.lbl_MM_File.Size = New System.Drawing.Size(39, 16)
        Me.lbl_MM_File.TabIndex = 35
        Me.lbl_MM_File.Text = " Dosya"
        Me.lbl_MM_File.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_Spacer
        '
        Me.pnl_Spacer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Spacer.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Spacer.Name = "pnl_Spacer"
        Me.pnl_Spacer.Size = New System.Drawing.Size(736, 2)
        Me.pnl_Spacer.TabIndex = 0
        '
        'ctm_SM_File
        '
        Me.ctm_SM_File.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_Quit})
        '
        'mni_Quit
        '
        Me.mni_Quit.Index = 0
        Me.mni_Quit.Text = "Çıkış"
        '
        'mni_SwitchView
        '
        Me.mni_SwitchView.Index = 0
        Me.mni_SwitchView.Text = "İkon Tipi Görünüme Geç"
        '
        'ctm_SM_View
        '
        Me.ctm_SM_View.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_SwitchView})
        '
        'tmr_Scroll
        '
        Me.tmr_Scroll.Interval = 20
        '
        'tmr_MenuOpenClose_Genel
        '
        Me.tmr_MenuOpenClose_Genel.Interval = 10
        '
        'tmr_Scroll2
        '
        Me.tmr_Scroll2.Interval = 20
        '
        'tmr_MenuOpenClose_Departmanlar
        '
        Me.tmr_MenuOpenClose_Departmanlar.Interval = 10
        '
        'tmr_MenuOpenClose_Kullanicilar
        '
        Me.tmr_MenuOpenClose_Kullanicilar.Interval = 10
        '
        'tmr_MenuOpenClose_Dahililer
        '
        Me.tmr_MenuOpenClose_Dahililer.Interval = 10
        '
        'tmr_MenuOpenClose_Hatlar
        '
        Me.tmr_MenuOpenClose_Hatlar.Interval = 10
        '
        'ofd_ExcelFileSelector
        '
        Me.ofd_ExcelFileSelector.Filter = "Microsoft Excel Dosyaları (*.xls)|*.xls"
        Me.ofd_ExcelFileSelector.Title = "Excel Dosyasını Seçin"
        '
        'ctm_SM_Help
        '
        Me.ctm_SM_Help.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_Help, Me.mni_Dummy2, Me.mni_About, Me.mni_Dummy3, Me.mni_CheckForUpdates})
        '
        'mni_Help
        '
        Me.mni_Help.Index = 0
        Me.mni_Help.Text = "Yardım"
        '
        'mni_Dummy2
        '
        Me.mni_Dummy2.Index = 1
        Me.mni_Dummy2.Text = "-"
        '
        'mni_About
        '
        Me.mni_About.Index = 2
        Me.mni_About.Text = "Hakkında"
        '
        'mni_Dummy3
        '
        Me.mni_Dummy3.Index = 3
        Me.mni_Dummy3.Text = "-"
        '
        'mni_CheckForUpdates
        '
        Me.mni_CheckForUpdates.Index = 4
        Me.mni_CheckForUpdates.Text = "Güncellemeleri Kontrol Et"
        '
        'ctm_SM_Definitions
        '
        Me.ctm_SM_Definitions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_DahiliTanimlama, Me.mni_AccountCodeTanimlama, Me.mni_KullaniciTanimlama, Me.mni_DepartmanTanimlama, Me.mni_HatTanimlama})
        '
        'mni_DahiliTanimlama
        '
        Me.mni_DahiliTanimlama.Index = 0
        Me.mni_DahiliTanimlama.Text = "Dahili Tanımlama"
        '
        'mni_AccountCodeTanimlama
        '
        Me.mni_AccountCodeTanimlama.Index = 1
        Me.mni_AccountCodeTanimlama.Text = "Account Code Tanımlama"
        '
        'mni_KullaniciTanimlama
        '
        Me.mni_KullaniciTanimlama.Index = 2
        Me.mni_KullaniciTanimlama.Text = "Kullanıcı Tanımlama"
        '
        'mni_DepartmanTanimlama
        '
        Me.mni_DepartmanTanimlama.Index = 3
        Me.mni_DepartmanTanimlama.Text = "Departman Tanımlama"
        '
        'mni_HatTanimlama
        '
        Me.mni_HatTanimlama.Index = 4
        Me.mni_HatTanimlama.Text = "Hat Tanımlama"
        '
        'ctm_SM_Calls
        '
        Me.ctm_SM_Calls.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_GorusmeListesi})
        '
        'mni_GorusmeListesi
        '
        Me.mni_GorusmeListesi.Index = 0
        Me.mni_GorusmeListesi.Text = "Görüşme Listesi"
        '
        'ctm_SM_Options
        '
        Me.ctm_SM_Options.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_DilSecimi, Me.mni_Dummy1, Me.mni_FirmaAyarlari, Me.mni_AramaYonuAyarlari, Me.mni_MobilKonfigurasyonu, Me.mni_SifreDegistirme})
        '
        'mni_DilSecimi
        '
        Me.mni_DilSecimi.Index = 0
        Me.mni_DilSecimi.Text = "Dil Seçimi"
        '
        'mni_Dummy1
        '
        Me.mni_Dummy1.Index = 1
        Me.mni_Dummy1.Text = "-"
        '
        'mni_FirmaAyarlari
        '
        Me.mni_FirmaAyarlari.Index = 2
        Me.mni_FirmaAyarlari.Text = "Firma Ayarları"
        '
        'mni_AramaYonuAyarlari
        '
        Me.mni_AramaYonuAyarlari.Index = 3
        Me.mni_AramaYonuAyarlari.Text = "Arama Yönü Ayarları"
        '
        'mni_MobilKonfigurasyonu
        '
        Me.mni_MobilKonfigurasyonu.Index = 4
        Me.mni_MobilKonfigurasyonu.Text = "Mobil Konfigürasyonu"
        '
        'mni_SifreDegistirme
        '
        Me.mni_SifreDegistirme.Index = 5
        Me.mni_SifreDegistirme.Text = "Şifre Değiştir"
        '
        'ctm_SM_Tools
        '
        Me.ctm_SM_Tools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_YedeklemeAraci, Me.mni_UcretlendirmeAraci})
        '
        'mni_YedeklemeAraci
        '
        Me.mni_YedeklemeAraci.Index = 0
        Me.mni_YedeklemeAraci.Text = "Yedekleme Aracı"
        '
        'mni_UcretlendirmeAraci
        '
        Me.mni_UcretlendirmeAraci.Index = 1
        Me.mni_UcretlendirmeAraci.Text = "Ücretlendirme Aracı"
        '
        'tmr_GuncellemeKontrol
        '
        Me.tmr_GuncellemeKontrol.Interval = 2000
        '
        'tmr_MenuOpenClose_KullaniciKodlari
        '
        Me.tmr_MenuOpenClose_KullaniciKodlari.Interval = 10
        '
        'ctm_HM_Edit
        '
        Me.ctm_HM_Edit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_New, Me.mni_Edit, Me.mni_Delete})
        '
        'mni_New
        '
        Me.mni_New.Index = 0
        Me.mni_New.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_New_NewOperator, Me.mni_New_NewTariff, Me.mni_New_NewPrefix})
        Me.mni_New.Text = "&Yeni"
        '
        'mni_New_NewOperator
        '
        Me.mni_New_NewOperator.Index = 0
        Me.mni_New_NewOperator.Text = "Yeni &Operatör"
        '
        'mni_New_NewTariff
        '
        Me.mni_New_NewTariff.Index = 1
        Me.mni_New_NewTariff.Text = "Yeni &Tarife"
        '
        'mni_New_NewPrefix
        '
        Me.mni_New_NewPrefix.Index = 2
        Me.mni_New_NewPrefix.Text = "Yeni &Prefix"
        '
        'mni_Edit
        '
        Me.mni_Edit.Index = 1
        Me.mni_Edit.Text = "&Düzenle"
        '
        'mni_Delete
        '
        Me.mni_Delete.Index = 2
        Me.mni_Delete.Text = "&Sil"
        '
        'ctm_HM_Grid
        '
        Me.ctm_HM_Grid.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mni_AddNewRow})
        '
        'mni_AddNewRow
        '
        Me.mni_AddNewRow.Index = 0
        Me.mni_AddNewRow.Text = "&Yeni Satır Ekle"
        '
        'frm_Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(768, 876)
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.lbl_WndMinimize)
        Me.Controls.Add(Me.lbl_WndMaximizeExSize)
        Me.Controls.Add(Me.lbl_WndClose)
        Me.Controls.Add(Me.lbl_Corner)
        Me.Controls.Add(Me.lbl_Caption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(700, 450)
        Me.Name = "frm_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SolbeLor"
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Telekomlar.ResumeLayout(False)
        Me.pnl_OperatorEditor.ResumeLayout(False)
        Me.pnl_OperatorEditor_Yonler.ResumeLayout(False)
        CType(Me.grdPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_OperatorEditor_Yardim.ResumeLayout(False)
        Me.pnl_OperatorEditor_Takvim.ResumeLayout(False)
        CType(Me.grdDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Dahililer.ResumeLayout(False)
        Me.pnl_Dahililer_SlideMenu.ResumeLayout(False)
        Me.pnl_Dahililer_SM04.ResumeLayout(False)
        Me.grb_Dahililer_Rapor4_Dahililer.ResumeLayout(False)
        Me.grb_Dahililer_Rapor4_AramaYonu.ResumeLayout(False)
        Me.grb_Dahililer_Rapor4_TarihAraligi.ResumeLayout(False)
        Me.pnl_Dahililer_SM03.ResumeLayout(False)
        Me.grb_Dahililer_Rapor3_Dahililer.ResumeLayout(False)
        Me.grb_Dahililer_Rapor3_AramaYonu.ResumeLayout(False)
        Me.grb_Dahililer_Rapor3_AramaTipi.ResumeLayout(False)
        Me.grb_Dahililer_Rapor3_TarihAraligi.ResumeLayout(False)
        Me.pnl_Dahililer_SM02.ResumeLayout(False)
        Me.grb_Dahililer_Rapor2_Dahililer.ResumeLayout(False)
        Me.grb_Dahililer_Rapor2_AramaYonu.ResumeLayout(False)
        Me.grb_Dahililer_Rapor2_AramaTipi.ResumeLayout(False)
        Me.grb_Dahililer_Rapor2_TarihAraligi.ResumeLayout(False)
        Me.pnl_Dahililer_SM01.ResumeLayout(False)
        Me.grb_Dahililer_Rapor1_Dahililer.ResumeLayout(False)
        Me.grb_Dahililer_Rapor1_AramaYonu.ResumeLayout(False)
        Me.grb_Dahililer_Rapor1_AramaTipi.ResumeLayout(False)
        Me.grb_Dahililer_Rapor1_TarihAraligi.ResumeLayout(False)
        Me.pnl_KullaniciKodlari.ResumeLayout(False)
        Me.pnl_KullaniciKodlari_SlideMenu.ResumeLayout(False)
        Me.pnl_KullaniciKodlari_SM04.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.ResumeLayout(False)
        Me.pnl_KullaniciKodlari_SM03.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.ResumeLayout(False)
        Me.pnl_KullaniciKodlari_SM02.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.ResumeLayout(False)
        Me.pnl_KullaniciKodlari_SM01.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.ResumeLayout(False)
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.ResumeLayout(False)
        Me.pnl_OperatorSecici.ResumeLayout(False)
        Me.pnl_Rehber.ResumeLayout(False)
        Me.pnl_Rehber_Tab.ResumeLayout(False)
        Me.pnl_Rehber_Arama.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.pnl_Rehber_YeniKayit.ResumeLayout(False)
        CType(Me.dtg_Rehber_YeniKayit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Rehber_Listele.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.pnl_Departmanlar.ResumeLayout(False)
        Me.pnl_Departmanlar_Top.ResumeLayout(False)
        Me.pnl_Departmanlar_DepartmanBorder.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.pnl_Departmanlar_DepartmanInfoArea.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnl_Departmanlar_SlideMenu.ResumeLayout(False)
        Me.pnl_Departmanlar_SM06.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor6_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor6_AramaYonu.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor6_TarihAraligi.ResumeLayout(False)
        Me.pnl_Departmanlar_SM05.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor5_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor5_AramaAdedi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor5_AramaYonu.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor5_AramaTipi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor5_TarihAraligi.ResumeLayout(False)
        Me.pnl_Departmanlar_SM04.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor4_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor4_AramaAdedi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor4_AramaYonu.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor4_AramaTipi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor4_TarihAraligi.ResumeLayout(False)
        Me.pnl_Departmanlar_SM03.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor3_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor3_AramaYonu.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor3_AramaTipi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor3_TarihAraligi.ResumeLayout(False)
        Me.pnl_Departmanlar_SM02.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor2_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor2_AramaYonu.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor2_AramaTipi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor2_TarihAraligi.ResumeLayout(False)
        Me.pnl_Departmanlar_SM01.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor1_Departmanlar.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor1_AramaYonu.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor1_AramaTipi.ResumeLayout(False)
        Me.grb_Departmanlar_Rapor1_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel.ResumeLayout(False)
        Me.pnl_Genel_Top.ResumeLayout(False)
        Me.pnl_Genel_GenelBorder.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.pnl_Genel_GenelInfoArea.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.pnl_Genel_DepartmanBorder.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.pnl_Genel_DepartmanInfoArea.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.pnl_Genel_KullaniciBorder.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.pnl_Genel_KullaniciInfoArea.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.pnl_Genel_SlideMenu.ResumeLayout(False)
        Me.pnl_Genel_SM11.ResumeLayout(False)
        Me.grb_Rapor11_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor11_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM10.ResumeLayout(False)
        Me.grb_Rapor10_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor10_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM09.ResumeLayout(False)
        Me.grb_Rapor9_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor9_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM08.ResumeLayout(False)
        Me.grb_Rapor8_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor8_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM07.ResumeLayout(False)
        Me.grb_Rapor7_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor7_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor7_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM06.ResumeLayout(False)
        Me.grb_Rapor6_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor6_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor6_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM05.ResumeLayout(False)
        Me.grb_Rapor5_AramaAdedi.ResumeLayout(False)
        Me.grb_Rapor5_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor5_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor5_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM04.ResumeLayout(False)
        Me.grb_Rapor4_AramaAdedi.ResumeLayout(False)
        Me.grb_Rapor4_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor4_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor4_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM03.ResumeLayout(False)
        Me.grb_Rapor3_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor3_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor3_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM02.ResumeLayout(False)
        Me.grb_Rapor2_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor2_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor2_TarihAraligi.ResumeLayout(False)
        Me.pnl_Genel_SM01.ResumeLayout(False)
        Me.grb_Rapor1_AramaYonu.ResumeLayout(False)
        Me.grb_Rapor1_AramaTipi.ResumeLayout(False)
        Me.grb_Rapor1_TarihAraligi.ResumeLayout(False)
        Me.pnl_Kullanicilar.ResumeLayout(False)
        Me.pnl_Kullanicilar_Top.ResumeLayout(False)
        Me.pnl_Kullanicilar_KullaniciBorder.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.pnl_Kullanicilar_KullaniciInfoArea.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.pnl_Kullanicilar_SlideMenu.ResumeLayout(False)
        Me.pnl_Kullanicilar_SM04.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.ResumeLayout(False)
        Me.pnl_Kullanicilar_SM03.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.ResumeLayout(False)
        Me.pnl_Kullanicilar_SM02.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.ResumeLayout(False)
        Me.pnl_Kullanicilar_SM01.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor1_AramaYonu.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.ResumeLayout(False)
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.ResumeLayout(False)
        Me.pnl_Hatlar.ResumeLayout(False)
        Me.pnl_Hatlar_Top.ResumeLayout(False)
        Me.pnl_Hatlar_HatBorder.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.pnl_Hatlar_HatInfoArea.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.pnl_Hatlar_SlideMenu.ResumeLayout(False)
        Me.pnl_Hatlar_SM04.ResumeLayout(False)
        Me.grb_Hatlar_Rapor4_Hatlar.ResumeLayout(False)
        Me.grb_Hatlar_Rapor4_AramaYonu.ResumeLayout(False)
        Me.grb_Hatlar_Rapor4_TarihAraligi.ResumeLayout(False)
        Me.pnl_Hatlar_SM03.ResumeLayout(False)
        Me.grb_Hatlar_Rapor3_Hatlar.ResumeLayout(False)
        Me.grb_Hatlar_Rapor3_AramaYonu.ResumeLayout(False)
        Me.grb_Hatlar_Rapor3_AramaTipi.ResumeLayout(False)
        Me.grb_Hatlar_Rapor3_TarihAraligi.ResumeLayout(False)
        Me.pnl_Hatlar_SM02.ResumeLayout(False)
        Me.grb_Hatlar_Rapor2_Hatlar.ResumeLayout(False)
        Me.grb_Hatlar_Rapor2_AramaYonu.ResumeLayout(False)
        Me.grb_Hatlar_Rapor2_AramaTipi.ResumeLayout(False)
        Me.grb_Hatlar_Rapor2_TarihAraligi.ResumeLayout(False)
        Me.pnl_Hatlar_SM01.ResumeLayout(False)
        Me.grb_Hatlar_Rapor1_Hatlar.ResumeLayout(False)
        Me.grb_Hatlar_Rapor1_AramaYonu.ResumeLayout(False)
        Me.grb_Hatlar_Rapor1_AramaTipi.ResumeLayout(False)
        Me.grb_Hatlar_Rapor1_TarihAraligi.ResumeLayout(False)
        Me.pnl_Head.ResumeLayout(False)
        Me.pnl_LeftIconMenu.ResumeLayout(False)
        Me.pnl_ScrollArea.ResumeLayout(False)
        Me.pnl_Icons.ResumeLayout(False)
        Me.pnl_SubMenu.ResumeLayout(False)
        Me.pnl_SubMenuArea4.ResumeLayout(False)
        Me.pnl_SubMenuArea3.ResumeLayout(False)
        Me.pnl_SubMenuArea2.ResumeLayout(False)
        Me.pnl_Tabs.ResumeLayout(False)
        Me.pnl_Banner.ResumeLayout(False)
        Me.pnl_Menu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
