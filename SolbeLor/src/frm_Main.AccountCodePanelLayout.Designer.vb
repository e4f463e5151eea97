Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))

        Me.grb_Dahililer_Rapor1_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor1_YonIcdis)
        Me.grb_Dahililer_Rapor1_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor1_YonIc)
        Me.grb_Dahililer_Rapor1_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor1_YonDis)
        Me.grb_Dahililer_Rapor1_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Dahililer_Rapor1_AramaYonu.Name = "grb_Dahililer_Rapor1_AramaYonu"
        Me.grb_Dahililer_Rapor1_AramaYonu.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_Dahililer_Rapor1_AramaYonu.TabIndex = 5
        Me.grb_Dahililer_Rapor1_AramaYonu.TabStop = False
        Me.grb_Dahililer_Rapor1_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Dahililer_Rapor1_YonIcdis
        '
        Me.rad_Dahililer_Rapor1_YonIcdis.Checked = True
        Me.rad_Dahililer_Rapor1_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Dahililer_Rapor1_YonIcdis.Name = "rad_Dahililer_Rapor1_YonIcdis"
        Me.rad_Dahililer_Rapor1_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor1_YonIcdis.TabIndex = 0
        Me.rad_Dahililer_Rapor1_YonIcdis.TabStop = True
        Me.rad_Dahililer_Rapor1_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Dahililer_Rapor1_YonIc
        '
        Me.rad_Dahililer_Rapor1_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Dahililer_Rapor1_YonIc.Name = "rad_Dahililer_Rapor1_YonIc"
        Me.rad_Dahililer_Rapor1_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor1_YonIc.TabIndex = 1
        Me.rad_Dahililer_Rapor1_YonIc.Text = "Gelen"
        '
        'rad_Dahililer_Rapor1_YonDis
        '
        Me.rad_Dahililer_Rapor1_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Dahililer_Rapor1_YonDis.Name = "rad_Dahililer_Rapor1_YonDis"
        Me.rad_Dahililer_Rapor1_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor1_YonDis.TabIndex = 2
        Me.rad_Dahililer_Rapor1_YonDis.Text = "Giden"
        '
        'grb_Dahililer_Rapor1_AramaTipi
        '
        Me.grb_Dahililer_Rapor1_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_TelekomServisleri)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_MesajServisleri)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_ISPServisleri)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_UcretsizServisler)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_CepTelefonu)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_Milletlerarasi)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_Sehirlerarasi)
        Me.grb_Dahililer_Rapor1_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor1_Sehirici)
        Me.grb_Dahililer_Rapor1_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Dahililer_Rapor1_AramaTipi.Name = "grb_Dahililer_Rapor1_AramaTipi"
        Me.grb_Dahililer_Rapor1_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Dahililer_Rapor1_AramaTipi.TabIndex = 4
        Me.grb_Dahililer_Rapor1_AramaTipi.TabStop = False
        Me.grb_Dahililer_Rapor1_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Dahililer_Rapor1_TelekomServisleri
        '
        Me.chk_Dahililer_Rapor1_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Dahililer_Rapor1_TelekomServisleri.Name = "chk_Dahililer_Rapor1_TelekomServisleri"
        Me.chk_Dahililer_Rapor1_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_TelekomServisleri.TabIndex = 7
        Me.chk_Dahililer_Rapor1_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Dahililer_Rapor1_MesajServisleri
        '
        Me.chk_Dahililer_Rapor1_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Dahililer_Rapor1_MesajServisleri.Name = "chk_Dahililer_Rapor1_MesajServisleri"
        Me.chk_Dahililer_Rapor1_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_MesajServisleri.TabIndex = 6
        Me.chk_Dahililer_Rapor1_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Dahililer_Rapor1_ISPServisleri
        '
        Me.chk_Dahililer_Rapor1_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Dahililer_Rapor1_ISPServisleri.Name = "chk_Dahililer_Rapor1_ISPServisleri"
        Me.chk_Dahililer_Rapor1_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_ISPServisleri.TabIndex = 5
        Me.chk_Dahililer_Rapor1_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Dahililer_Rapor1_UcretsizServisler
        '
        Me.chk_Dahililer_Rapor1_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Dahililer_Rapor1_UcretsizServisler.Name = "chk_Dahililer_Rapor1_UcretsizServisler"
        Me.chk_Dahililer_Rapor1_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_UcretsizServisler.TabIndex = 4
        Me.chk_Dahililer_Rapor1_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Dahililer_Rapor1_CepTelefonu
        '
        Me.chk_Dahililer_Rapor1_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Dahililer_Rapor1_CepTelefonu.Name = "chk_Dahililer_Rapor1_CepTelefonu"
        Me.chk_Dahililer_Rapor1_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_CepTelefonu.TabIndex = 3
        Me.chk_Dahililer_Rapor1_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Dahililer_Rapor1_Milletlerarasi
        '
        Me.chk_Dahililer_Rapor1_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Dahililer_Rapor1_Milletlerarasi.Name = "chk_Dahililer_Rapor1_Milletlerarasi"
        Me.chk_Dahililer_Rapor1_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_Milletlerarasi.TabIndex = 2
        Me.chk_Dahililer_Rapor1_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Dahililer_Rapor1_Sehirlerarasi
        '
        Me.chk_Dahililer_Rapor1_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Dahililer_Rapor1_Sehirlerarasi.Name = "chk_Dahililer_Rapor1_Sehirlerarasi"
        Me.chk_Dahililer_Rapor1_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_Sehirlerarasi.TabIndex = 1
        Me.chk_Dahililer_Rapor1_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Dahililer_Rapor1_Sehirici
        '
        Me.chk_Dahililer_Rapor1_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Dahililer_Rapor1_Sehirici.Name = "chk_Dahililer_Rapor1_Sehirici"
        Me.chk_Dahililer_Rapor1_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor1_Sehirici.TabIndex = 0
        Me.chk_Dahililer_Rapor1_Sehirici.Text = "Şehiriçi"
        '
        'btn_Dahililer_Rapor1_RaporAl
        '
        Me.btn_Dahililer_Rapor1_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Dahililer_Rapor1_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Dahililer_Rapor1_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Dahililer_Rapor1_RaporAl.Location = New System.Drawing.Point(60, 432)
        Me.btn_Dahililer_Rapor1_RaporAl.Name = "btn_Dahililer_Rapor1_RaporAl"
        Me.btn_Dahililer_Rapor1_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Dahililer_Rapor1_RaporAl.TabIndex = 2
        Me.btn_Dahililer_Rapor1_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Dahililer_Rapor1_TarihAraligi
        '
        Me.grb_Dahililer_Rapor1_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor1_Tarih2)
        Me.grb_Dahililer_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor1_Tarih1)
        Me.grb_Dahililer_Rapor1_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Dahililer_Rapor1_TarihAraligi.Name = "grb_Dahililer_Rapor1_TarihAraligi"
        Me.grb_Dahililer_Rapor1_TarihAraligi.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_Dahililer_Rapor1_TarihAraligi.TabIndex = 0
        Me.grb_Dahililer_Rapor1_TarihAraligi.TabStop = False
        Me.grb_Dahililer_Rapor1_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Dahililer_Rapor1_Tarih2
        '
        Me.dtp_Dahililer_Rapor1_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor1_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Dahililer_Rapor1_Tarih2.Name = "dtp_Dahililer_Rapor1_Tarih2"
        Me.dtp_Dahililer_Rapor1_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor1_Tarih2.TabIndex = 1
        '
        'dtp_Dahililer_Rapor1_Tarih1
        '
        Me.dtp_Dahililer_Rapor1_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor1_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Dahililer_Rapor1_Tarih1.Name = "dtp_Dahililer_Rapor1_Tarih1"
        Me.dtp_Dahililer_Rapor1_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor1_Tarih1.TabIndex = 0
        '
        'lbl_Dahililer_SM01
        '
        Me.lbl_Dahililer_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Dahililer_SM01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Dahililer_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Dahililer_SM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_SM01.ForeColor = System.Drawing.Color.White
        Me.lbl_Dahililer_SM01.Image = CType(resources.GetObject("lbl_Dahililer_SM01.Image"), System.Drawing.Image)
        Me.lbl_Dahililer_SM01.Location = New System.Drawing.Point(0, 13)
        Me.lbl_Dahililer_SM01.Name = "lbl_Dahililer_SM01"
        Me.lbl_Dahililer_SM01.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Dahililer_SM01.TabIndex = 60
        Me.lbl_Dahililer_SM01.Tag = "1"
        Me.lbl_Dahililer_SM01.Text = " Ücret Raporu"
        Me.lbl_Dahililer_SM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Dahililer_SM_Top
        '
        Me.lbl_Dahililer_SM_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Dahililer_SM_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Dahililer_SM_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_SM_Top.ForeColor = System.Drawing.Color.White
        Me.lbl_Dahililer_SM_Top.Image = CType(resources.GetObject("lbl_Dahililer_SM_Top.Image"), System.Drawing.Image)
        Me.lbl_Dahililer_SM_Top.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Dahililer_SM_Top.Name = "lbl_Dahililer_SM_Top"
        Me.lbl_Dahililer_SM_Top.Size = New System.Drawing.Size(180, 13)
        Me.lbl_Dahililer_SM_Top.TabIndex = 59
        Me.lbl_Dahililer_SM_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_KullaniciKodlari
        '
        Me.pnl_KullaniciKodlari.AutoScroll = True
        Me.pnl_KullaniciKodlari.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_KullaniciKodlari.BackColor = System.Drawing.Color.White
        Me.pnl_KullaniciKodlari.Controls.Add(Me.pnl_KullaniciKodlari_Bottom)
        Me.pnl_KullaniciKodlari.Controls.Add(Me.pnl_KullaniciKodlari_Top)
        Me.pnl_KullaniciKodlari.Controls.Add(Me.pnl_KullaniciKodlari_SlideMenu)
        Me.pnl_KullaniciKodlari.Location = New System.Drawing.Point(120, 704)
        Me.pnl_KullaniciKodlari.Name = "pnl_KullaniciKodlari"
        Me.pnl_KullaniciKodlari.Size = New System.Drawing.Size(608, 48)
        Me.pnl_KullaniciKodlari.TabIndex = 36
        Me.pnl_KullaniciKodlari.Tag = "Kullanıcı Kodları"
        '
        'pnl_KullaniciKodlari_Bottom
        '
        Me.pnl_KullaniciKodlari_Bottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_KullaniciKodlari_Bottom.Location = New System.Drawing.Point(0, 500)
        Me.pnl_KullaniciKodlari_Bottom.Name = "pnl_KullaniciKodlari_Bottom"
        Me.pnl_KullaniciKodlari_Bottom.Size = New System.Drawing.Size(700, 20)
        Me.pnl_KullaniciKodlari_Bottom.TabIndex = 2
        '
        'pnl_KullaniciKodlari_Top
        '
        Me.pnl_KullaniciKodlari_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_KullaniciKodlari_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_KullaniciKodlari_Top.Name = "pnl_KullaniciKodlari_Top"
        Me.pnl_KullaniciKodlari_Top.Size = New System.Drawing.Size(700, 500)
        Me.pnl_KullaniciKodlari_Top.TabIndex = 1
        '
        'pnl_KullaniciKodlari_SlideMenu
        '
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.lbl_KullaniciKodlari_SM_Dummy)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.pnl_KullaniciKodlari_SM04)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.lbl_KullaniciKodlari_SM04)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.pnl_KullaniciKodlari_SM03)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.lbl_KullaniciKodlari_SM03)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.pnl_KullaniciKodlari_SM02)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.lbl_KullaniciKodlari_SM02)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.pnl_KullaniciKodlari_SM01)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.lbl_KullaniciKodlari_SM01)
        Me.pnl_KullaniciKodlari_SlideMenu.Controls.Add(Me.lbl_KullaniciKodlari_SM_Top)
        Me.pnl_KullaniciKodlari_SlideMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_KullaniciKodlari_SlideMenu.Location = New System.Drawing.Point(700, 0)
        Me.pnl_KullaniciKodlari_SlideMenu.Name = "pnl_KullaniciKodlari_SlideMenu"
        Me.pnl_KullaniciKodlari_SlideMenu.Size = New System.Drawing.Size(180, 5000)
        Me.pnl_KullaniciKodlari_SlideMenu.TabIndex = 0
        '
        'lbl_KullaniciKodlari_SM_Dummy
        '
        Me.lbl_KullaniciKodlari_SM_Dummy.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_KullaniciKodlari_SM_Dummy.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_KullaniciKodlari_SM_Dummy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_SM_Dummy.ForeColor = System.Drawing.Color.White
        Me.lbl_KullaniciKodlari_SM_Dummy.Image = CType(resources.GetObject("lbl_KullaniciKodlari_SM_Dummy.Image"), System.Drawing.Image)
        Me.lbl_KullaniciKodlari_SM_Dummy.Location = New System.Drawing.Point(0, 1809)
        Me.lbl_KullaniciKodlari_SM_Dummy.Name = "lbl_KullaniciKodlari_SM_Dummy"
        Me.lbl_KullaniciKodlari_SM_Dummy.Size = New System.Drawing.Size(180, 27)
        Me.lbl_KullaniciKodlari_SM_Dummy.TabIndex = 79
        Me.lbl_KullaniciKodlari_SM_Dummy.Tag = ""
        Me.lbl_KullaniciKodlari_SM_Dummy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_KullaniciKodlari_SM04
        '
        Me.pnl_KullaniciKodlari_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_KullaniciKodlari_SM04.Controls.Add(Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari)
        Me.pnl_KullaniciKodlari_SM04.Controls.Add(Me.grb_KullaniciKodlari_Rapor4_AramaYonu)
        Me.pnl_KullaniciKodlari_SM04.Controls.Add(Me.grb_KullaniciKodlari_Rapor4_TarihAraligi)
        Me.pnl_KullaniciKodlari_SM04.Controls.Add(Me.btn_KullaniciKodlari_Rapor4_RaporAl)
        Me.pnl_KullaniciKodlari_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_KullaniciKodlari_SM04.Location = New System.Drawing.Point(0, 1501)
        Me.pnl_KullaniciKodlari_SM04.Name = "pnl_KullaniciKodlari_SM04"
        Me.pnl_KullaniciKodlari_SM04.Size = New System.Drawing.Size(180, 308)
        Me.pnl_KullaniciKodlari_SM04.TabIndex = 72
        '
        'grb_KullaniciKodlari_Rapor4_KullaniciKodlari
        '
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor4_Temizle)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Controls.Add(Me.lbl_KullaniciKodlari_Rapor4_Dummy)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor4_TumunuSec)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Controls.Add(Me.clb_KullaniciKodlari_Rapor4_KullaniciKodlari)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Location = New System.Drawing.Point(8, 148)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Name = "grb_KullaniciKodlari_Rapor4_KullaniciKodlari"
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Size = New System.Drawing.Size(165, 124)
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.TabIndex = 24
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.TabStop = False
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.Text = "Kullanıcı Kodları"
        '
        'llb_KullaniciKodlari_Rapor4_Temizle
        '
        Me.llb_KullaniciKodlari_Rapor4_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_KullaniciKodlari_Rapor4_Temizle.Name = "llb_KullaniciKodlari_Rapor4_Temizle"
        Me.llb_KullaniciKodlari_Rapor4_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_KullaniciKodlari_Rapor4_Temizle.TabIndex = 3
        Me.llb_KullaniciKodlari_Rapor4_Temizle.TabStop = True
        Me.llb_KullaniciKodlari_Rapor4_Temizle.Text = "Temizle"
        Me.llb_KullaniciKodlari_Rapor4_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_KullaniciKodlari_Rapor4_Dummy
        '
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.AutoSize = True
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.Name = "lbl_KullaniciKodlari_Rapor4_Dummy"
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.TabIndex = 2
        Me.lbl_KullaniciKodlari_Rapor4_Dummy.Text = "/"
        '
        'llb_KullaniciKodlari_Rapor4_TumunuSec
        '
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.Name = "llb_KullaniciKodlari_Rapor4_TumunuSec"
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.TabIndex = 1
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.TabStop = True
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.Text = "Tümünü Seç"
        Me.llb_KullaniciKodlari_Rapor4_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_KullaniciKodlari_Rapor4_KullaniciKodlari
        '
        Me.clb_KullaniciKodlari_Rapor4_KullaniciKodlari.CheckOnClick = True
        Me.clb_KullaniciKodlari_Rapor4_KullaniciKodlari.Location = New System.Drawing.Point(8, 16)
        Me.clb_KullaniciKodlari_Rapor4_KullaniciKodlari.Name = "clb_KullaniciKodlari_Rapor4_KullaniciKodlari"
        Me.clb_KullaniciKodlari_Rapor4_KullaniciKodlari.Size = New System.Drawing.Size(148, 79)
        Me.clb_KullaniciKodlari_Rapor4_KullaniciKodlari.TabIndex = 0
        '
        'grb_KullaniciKodlari_Rapor4_AramaYonu
        '
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor4_YonIcdis)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor4_YonIc)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor4_YonDis)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Name = "grb_KullaniciKodlari_Rapor4_AramaYonu"
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.TabIndex = 23
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.TabStop = False
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.Text = "Arama Yönü"
        '
        'rad_KullaniciKodlari_Rapor4_YonIcdis
        '
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.Checked = True
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.Name = "rad_KullaniciKodlari_Rapor4_YonIcdis"
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.TabIndex = 0
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.TabStop = True
        Me.rad_KullaniciKodlari_Rapor4_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_KullaniciKodlari_Rapor4_YonIc
        '
        Me.rad_KullaniciKodlari_Rapor4_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_KullaniciKodlari_Rapor4_YonIc.Name = "rad_KullaniciKodlari_Rapor4_YonIc"
        Me.rad_KullaniciKodlari_Rapor4_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor4_YonIc.TabIndex = 1
        Me.rad_KullaniciKodlari_Rapor4_YonIc.Text = "Gelen"
        '
        'rad_KullaniciKodlari_Rapor4_YonDis
        '
        Me.rad_KullaniciKodlari_Rapor4_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_KullaniciKodlari_Rapor4_YonDis.Name = "rad_KullaniciKodlari_Rapor4_YonDis"
        Me.rad_KullaniciKodlari_Rapor4_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor4_YonDis.TabIndex = 2
        Me.rad_KullaniciKodlari_Rapor4_YonDis.Text = "Giden"
        '
        'grb_KullaniciKodlari_Rapor4_TarihAraligi
        '
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor4_Tarih2)
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor4_Tarih1)
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Name = "grb_KullaniciKodlari_Rapor4_TarihAraligi"
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.TabIndex = 22
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_KullaniciKodlari_Rapor4_Tarih2
        '
        Me.dtp_KullaniciKodlari_Rapor4_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor4_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_KullaniciKodlari_Rapor4_Tarih2.Name = "dtp_KullaniciKodlari_Rapor4_Tarih2"
        Me.dtp_KullaniciKodlari_Rapor4_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor4_Tarih2.TabIndex = 1
        '
        'dtp_KullaniciKodlari_Rapor4_Tarih1
        '
        Me.dtp_KullaniciKodlari_Rapor4_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor4_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_KullaniciKodlari_Rapor4_Tarih1.Name = "dtp_KullaniciKodlari_Rapor4_Tarih1"
        Me.dtp_KullaniciKodlari_Rapor4_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor4_Tarih1.TabIndex = 0
        '
        'btn_KullaniciKodlari_Rapor4_RaporAl
        '
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.Location = New System.Drawing.Point(60, 278)
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.Name = "btn_KullaniciKodlari_Rapor4_RaporAl"
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.TabIndex = 20
        Me.btn_KullaniciKodlari_Rapor4_RaporAl.Text = "Raporu Hazırla"
        '
        'lbl_KullaniciKodlari_SM04
        '
        Me.lbl_KullaniciKodlari_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_KullaniciKodlari_SM04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_KullaniciKodlari_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_KullaniciKodlari_SM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_SM04.ForeColor = System.Drawing.Color.White
        Me.lbl_KullaniciKodlari_SM04.Image = CType(resources.GetObject("lbl_KullaniciKodlari_SM04.Image"), System.Drawing.Image)
        Me.lbl_KullaniciKodlari_SM04.Location = New System.Drawing.Point(0, 1477)
        Me.lbl_KullaniciKodlari_SM04.Name = "lbl_KullaniciKodlari_SM04"
        Me.lbl_KullaniciKodlari_SM04.Size = New System.Drawing.Size(180, 24)
        Me.lbl_KullaniciKodlari_SM04.TabIndex = 71
        Me.lbl_KullaniciKodlari_SM04.Tag = "4"
        Me.lbl_KullaniciKodlari_SM04.Text = " Arama Yönü Oran Raporu"
        Me.lbl_KullaniciKodlari_SM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_KullaniciKodlari_SM03
        '
        Me.pnl_KullaniciKodlari_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_KullaniciKodlari_SM03.Controls.Add(Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari)
        Me.pnl_KullaniciKodlari_SM03.Controls.Add(Me.grb_KullaniciKodlari_Rapor3_AramaYonu)
        Me.pnl_KullaniciKodlari_SM03.Controls.Add(Me.grb_KullaniciKodlari_Rapor3_AramaTipi)
        Me.pnl_KullaniciKodlari_SM03.Controls.Add(Me.btn_KullaniciKodlari_Rapor3_RaporAl)
        Me.pnl_KullaniciKodlari_SM03.Controls.Add(Me.grb_KullaniciKodlari_Rapor3_TarihAraligi)
        Me.pnl_KullaniciKodlari_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_KullaniciKodlari_SM03.Location = New System.Drawing.Point(0, 1013)
        Me.pnl_KullaniciKodlari_SM03.Name = "pnl_KullaniciKodlari_SM03"
        Me.pnl_KullaniciKodlari_SM03.Size = New System.Drawing.Size(180, 464)
        Me.pnl_KullaniciKodlari_SM03.TabIndex = 65
        '
        'grb_KullaniciKodlari_Rapor3_KullaniciKodlari
        '
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor3_Temizle)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Controls.Add(Me.lbl_KullaniciKodlari_Rapor3_Dummy)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor3_TumunuSec)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Controls.Add(Me.clb_KullaniciKodlari_Rapor3_KullaniciKodlari)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Location = New System.Drawing.Point(8, 304)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Name = "grb_KullaniciKodlari_Rapor3_KullaniciKodlari"
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Size = New System.Drawing.Size(165, 124)
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.TabIndex = 14
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.TabStop = False
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.Text = "Kullanıcı Kodları"
        '
        'llb_KullaniciKodlari_Rapor3_Temizle
        '
        Me.llb_KullaniciKodlari_Rapor3_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_KullaniciKodlari_Rapor3_Temizle.Name = "llb_KullaniciKodlari_Rapor3_Temizle"
        Me.llb_KullaniciKodlari_Rapor3_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_KullaniciKodlari_Rapor3_Temizle.TabIndex = 3
        Me.llb_KullaniciKodlari_Rapor3_Temizle.TabStop = True
        Me.llb_KullaniciKodlari_Rapor3_Temizle.Text = "Temizle"
        Me.llb_KullaniciKodlari_Rapor3_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_KullaniciKodlari_Rapor3_Dummy
        '
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.AutoSize = True
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.Name = "lbl_KullaniciKodlari_Rapor3_Dummy"
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.TabIndex = 2
        Me.lbl_KullaniciKodlari_Rapor3_Dummy.Text = "/"
        '
        'llb_KullaniciKodlari_Rapor3_TumunuSec
        '
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.Name = "llb_KullaniciKodlari_Rapor3_TumunuSec"
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.TabIndex = 1
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.TabStop = True
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.Text = "Tümünü Seç"
        Me.llb_KullaniciKodlari_Rapor3_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_KullaniciKodlari_Rapor3_KullaniciKodlari
        '
        Me.clb_KullaniciKodlari_Rapor3_KullaniciKodlari.CheckOnClick = True
        Me.clb_KullaniciKodlari_Rapor3_KullaniciKodlari.Location = New System.Drawing.Point(8, 16)
        Me.clb_KullaniciKodlari_Rapor3_KullaniciKodlari.Name = "clb_KullaniciKodlari_Rapor3_KullaniciKodlari"
        Me.clb_KullaniciKodlari_Rapor3_KullaniciKodlari.Size = New System.Drawing.Size(148, 79)
        Me.clb_KullaniciKodlari_Rapor3_KullaniciKodlari.TabIndex = 0
        '
        'grb_KullaniciKodlari_Rapor3_AramaYonu
        '
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor3_YonIcdis)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor3_YonIc)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor3_YonDis)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Name = "grb_KullaniciKodlari_Rapor3_AramaYonu"
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.TabIndex = 13
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.TabStop = False
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.Text = "Arama Yönü"
        '
        'rad_KullaniciKodlari_Rapor3_YonIcdis
        '
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.Checked = True
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.Name = "rad_KullaniciKodlari_Rapor3_YonIcdis"
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.TabIndex = 0
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.TabStop = True
        Me.rad_KullaniciKodlari_Rapor3_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_KullaniciKodlari_Rapor3_YonIc
        '
        Me.rad_KullaniciKodlari_Rapor3_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_KullaniciKodlari_Rapor3_YonIc.Name = "rad_KullaniciKodlari_Rapor3_YonIc"
        Me.rad_KullaniciKodlari_Rapor3_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor3_YonIc.TabIndex = 1
        Me.rad_KullaniciKodlari_Rapor3_YonIc.Text = "Gelen"
        '
        'rad_KullaniciKodlari_Rapor3_YonDis
        '
        Me.rad_KullaniciKodlari_Rapor3_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_KullaniciKodlari_Rapor3_YonDis.Name = "rad_KullaniciKodlari_Rapor3_YonDis"
        Me.rad_KullaniciKodlari_Rapor3_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor3_YonDis.TabIndex = 2
        Me.rad_KullaniciKodlari_Rapor3_YonDis.Text = "Giden"
        '
        'grb_KullaniciKodlari_Rapor3_AramaTipi
        '
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_TelekomServisleri)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_MesajServisleri)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_ISPServisleri)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_UcretsizServisler)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_CepTelefonu)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_Milletlerarasi)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_Sehirlerarasi)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor3_Sehirici)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Name = "grb_KullaniciKodlari_Rapor3_AramaTipi"
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.TabIndex = 12
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.Text = "Arama Tipi"
        '
        'chk_KullaniciKodlari_Rapor3_TelekomServisleri
        '
        Me.chk_KullaniciKodlari_Rapor3_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_KullaniciKodlari_Rapor3_TelekomServisleri.Name = "chk_KullaniciKodlari_Rapor3_TelekomServisleri"
        Me.chk_KullaniciKodlari_Rapor3_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_TelekomServisleri.TabIndex = 7
        Me.chk_KullaniciKodlari_Rapor3_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_KullaniciKodlari_Rapor3_MesajServisleri
        '
        Me.chk_KullaniciKodlari_Rapor3_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_KullaniciKodlari_Rapor3_MesajServisleri.Name = "chk_KullaniciKodlari_Rapor3_MesajServisleri"
        Me.chk_KullaniciKodlari_Rapor3_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_MesajServisleri.TabIndex = 6
        Me.chk_KullaniciKodlari_Rapor3_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_KullaniciKodlari_Rapor3_ISPServisleri
        '
        Me.chk_KullaniciKodlari_Rapor3_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_KullaniciKodlari_Rapor3_ISPServisleri.Name = "chk_KullaniciKodlari_Rapor3_ISPServisleri"
        Me.chk_KullaniciKodlari_Rapor3_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_ISPServisleri.TabIndex = 5
        Me.chk_KullaniciKodlari_Rapor3_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_KullaniciKodlari_Rapor3_UcretsizServisler
        '
        Me.chk_KullaniciKodlari_Rapor3_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_KullaniciKodlari_Rapor3_UcretsizServisler.Name = "chk_KullaniciKodlari_Rapor3_UcretsizServisler"
        Me.chk_KullaniciKodlari_Rapor3_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_UcretsizServisler.TabIndex = 4
        Me.chk_KullaniciKodlari_Rapor3_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_KullaniciKodlari_Rapor3_CepTelefonu
        '
        Me.chk_KullaniciKodlari_Rapor3_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_KullaniciKodlari_Rapor3_CepTelefonu.Name = "chk_KullaniciKodlari_Rapor3_CepTelefonu"
        Me.chk_KullaniciKodlari_Rapor3_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_CepTelefonu.TabIndex = 3
        Me.chk_KullaniciKodlari_Rapor3_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_KullaniciKodlari_Rapor3_Milletlerarasi
        '
        Me.chk_KullaniciKodlari_Rapor3_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_KullaniciKodlari_Rapor3_Milletlerarasi.Name = "chk_KullaniciKodlari_Rapor3_Milletlerarasi"
        Me.chk_KullaniciKodlari_Rapor3_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_Milletlerarasi.TabIndex = 2
        Me.chk_KullaniciKodlari_Rapor3_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_KullaniciKodlari_Rapor3_Sehirlerarasi
        '
        Me.chk_KullaniciKodlari_Rapor3_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_KullaniciKodlari_Rapor3_Sehirlerarasi.Name = "chk_KullaniciKodlari_Rapor3_Sehirlerarasi"
        Me.chk_KullaniciKodlari_Rapor3_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_Sehirlerarasi.TabIndex = 1
        Me.chk_KullaniciKodlari_Rapor3_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_KullaniciKodlari_Rapor3_Sehirici
        '
        Me.chk_KullaniciKodlari_Rapor3_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_KullaniciKodlari_Rapor3_Sehirici.Name = "chk_KullaniciKodlari_Rapor3_Sehirici"
        Me.chk_KullaniciKodlari_Rapor3_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor3_Sehirici.TabIndex = 0
        Me.chk_KullaniciKodlari_Rapor3_Sehirici.Text = "Şehiriçi"
        '
        'btn_KullaniciKodlari_Rapor3_RaporAl
        '
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.Name = "btn_KullaniciKodlari_Rapor3_RaporAl"
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.TabIndex = 11
        Me.btn_KullaniciKodlari_Rapor3_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_KullaniciKodlari_Rapor3_TarihAraligi
        '
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor3_Tarih2)
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor3_Tarih1)
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Name = "grb_KullaniciKodlari_Rapor3_TarihAraligi"
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.TabIndex = 10
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_KullaniciKodlari_Rapor3_Tarih2
        '
        Me.dtp_KullaniciKodlari_Rapor3_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor3_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_KullaniciKodlari_Rapor3_Tarih2.Name = "dtp_KullaniciKodlari_Rapor3_Tarih2"
        Me.dtp_KullaniciKodlari_Rapor3_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor3_Tarih2.TabIndex = 1
        '
        'dtp_KullaniciKodlari_Rapor3_Tarih1
        '
        Me.dtp_KullaniciKodlari_Rapor3_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor3_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_KullaniciKodlari_Rapor3_Tarih1.Name = "dtp_KullaniciKodlari_Rapor3_Tarih1"
        Me.dtp_KullaniciKodlari_Rapor3_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor3_Tarih1.TabIndex = 0
        '
        'lbl_KullaniciKodlari_SM03
        '
        Me.lbl_KullaniciKodlari_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_KullaniciKodlari_SM03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_KullaniciKodlari_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_KullaniciKodlari_SM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_SM03.ForeColor = System.Drawing.Color.White
        Me.lbl_KullaniciKodlari_SM03.Image = CType(resources.GetObject("lbl_KullaniciKodlari_SM03.Image"), System.Drawing.Image)
        Me.lbl_KullaniciKodlari_SM03.Location = New System.Drawing.Point(0, 989)
        Me.lbl_KullaniciKodlari_SM03.Name = "lbl_KullaniciKodlari_SM03"
        Me.lbl_KullaniciKodlari_SM03.Size = New System.Drawing.Size(180, 24)
        Me.lbl_KullaniciKodlari_SM03.TabIndex = 64
        Me.lbl_KullaniciKodlari_SM03.Tag = "3"
        Me.lbl_KullaniciKodlari_SM03.Text = " Ortalama Süre Raporu"
        Me.lbl_KullaniciKodlari_SM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_KullaniciKodlari_SM02
        '
        Me.pnl_KullaniciKodlari_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_KullaniciKodlari_SM02.Controls.Add(Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari)
        Me.pnl_KullaniciKodlari_SM02.Controls.Add(Me.grb_KullaniciKodlari_Rapor2_AramaYonu)
        Me.pnl_KullaniciKodlari_SM02.Controls.Add(Me.grb_KullaniciKodlari_Rapor2_AramaTipi)
        Me.pnl_KullaniciKodlari_SM02.Controls.Add(Me.btn_KullaniciKodlari_Rapor2_RaporAl)
        Me.pnl_KullaniciKodlari_SM02.Controls.Add(Me.grb_KullaniciKodlari_Rapor2_TarihAraligi)
        Me.pnl_KullaniciKodlari_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_KullaniciKodlari_SM02.Location = New System.Drawing.Point(0, 525)
        Me.pnl_KullaniciKodlari_SM02.Name = "pnl_KullaniciKodlari_SM02"
        Me.pnl_KullaniciKodlari_SM02.Size = New System.Drawing.Size(180, 464)
        Me.pnl_KullaniciKodlari_SM02.TabIndex = 63
        '
        'grb_KullaniciKodlari_Rapor2_KullaniciKodlari
        '
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor2_Temizle)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Controls.Add(Me.lbl_KullaniciKodlari_Rapor2_Dummy)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor2_TumunuSec)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Controls.Add(Me.clb_KullaniciKodlari_Rapor2_KullaniciKodlari)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Location = New System.Drawing.Point(8, 304)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Name = "grb_KullaniciKodlari_Rapor2_KullaniciKodlari"
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Size = New System.Drawing.Size(165, 124)
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.TabIndex = 10
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.TabStop = False
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.Text = "Kullanıcı Kodları"
        '
        'llb_KullaniciKodlari_Rapor2_Temizle
        '
        Me.llb_KullaniciKodlari_Rapor2_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_KullaniciKodlari_Rapor2_Temizle.Name = "llb_KullaniciKodlari_Rapor2_Temizle"
        Me.llb_KullaniciKodlari_Rapor2_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_KullaniciKodlari_Rapor2_Temizle.TabIndex = 3
        Me.llb_KullaniciKodlari_Rapor2_Temizle.TabStop = True
        Me.llb_KullaniciKodlari_Rapor2_Temizle.Text = "Temizle"
        Me.llb_KullaniciKodlari_Rapor2_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_KullaniciKodlari_Rapor2_Dummy
        '
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.AutoSize = True
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.Name = "lbl_KullaniciKodlari_Rapor2_Dummy"
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.TabIndex = 2
        Me.lbl_KullaniciKodlari_Rapor2_Dummy.Text = "/"
        '
        'llb_KullaniciKodlari_Rapor2_TumunuSec
        '
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.Name = "llb_KullaniciKodlari_Rapor2_TumunuSec"
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.TabIndex = 1
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.TabStop = True
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.Text = "Tümünü Seç"
        Me.llb_KullaniciKodlari_Rapor2_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_KullaniciKodlari_Rapor2_KullaniciKodlari
        '
        Me.clb_KullaniciKodlari_Rapor2_KullaniciKodlari.CheckOnClick = True
        Me.clb_KullaniciKodlari_Rapor2_KullaniciKodlari.Location = New System.Drawing.Point(8, 16)
        Me.clb_KullaniciKodlari_Rapor2_KullaniciKodlari.Name = "clb_KullaniciKodlari_Rapor2_KullaniciKodlari"
        Me.clb_KullaniciKodlari_Rapor2_KullaniciKodlari.Size = New System.Drawing.Size(148, 79)
        Me.clb_KullaniciKodlari_Rapor2_KullaniciKodlari.TabIndex = 0
    End Sub

End Class
