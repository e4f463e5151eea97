Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'grb_Departmanlar_Rapor5_AramaTipi
        '
        Me.grb_Departmanlar_Rapor5_AramaTipi.Name = "grb_Departmanlar_Rapor5_AramaTipi"
        Me.grb_Departmanlar_Rapor5_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Departmanlar_Rapor5_AramaTipi.TabIndex = 16
        Me.grb_Departmanlar_Rapor5_AramaTipi.TabStop = False
        Me.grb_Departmanlar_Rapor5_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Departmanlar_Rapor5_TelekomServisleri
        '
        Me.chk_Departmanlar_Rapor5_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Departmanlar_Rapor5_TelekomServisleri.Name = "chk_Departmanlar_Rapor5_TelekomServisleri"
        Me.chk_Departmanlar_Rapor5_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_TelekomServisleri.TabIndex = 7
        Me.chk_Departmanlar_Rapor5_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Departmanlar_Rapor5_MesajServisleri
        '
        Me.chk_Departmanlar_Rapor5_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Departmanlar_Rapor5_MesajServisleri.Name = "chk_Departmanlar_Rapor5_MesajServisleri"
        Me.chk_Departmanlar_Rapor5_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_MesajServisleri.TabIndex = 6
        Me.chk_Departmanlar_Rapor5_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Departmanlar_Rapor5_ISPServisleri
        '
        Me.chk_Departmanlar_Rapor5_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Departmanlar_Rapor5_ISPServisleri.Name = "chk_Departmanlar_Rapor5_ISPServisleri"
        Me.chk_Departmanlar_Rapor5_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_ISPServisleri.TabIndex = 5
        Me.chk_Departmanlar_Rapor5_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Departmanlar_Rapor5_UcretsizServisler
        '
        Me.chk_Departmanlar_Rapor5_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Departmanlar_Rapor5_UcretsizServisler.Name = "chk_Departmanlar_Rapor5_UcretsizServisler"
        Me.chk_Departmanlar_Rapor5_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_UcretsizServisler.TabIndex = 4
        Me.chk_Departmanlar_Rapor5_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Departmanlar_Rapor5_CepTelefonu
        '
        Me.chk_Departmanlar_Rapor5_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Departmanlar_Rapor5_CepTelefonu.Name = "chk_Departmanlar_Rapor5_CepTelefonu"
        Me.chk_Departmanlar_Rapor5_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_CepTelefonu.TabIndex = 3
        Me.chk_Departmanlar_Rapor5_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Departmanlar_Rapor5_Milletlerarasi
        '
        Me.chk_Departmanlar_Rapor5_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Departmanlar_Rapor5_Milletlerarasi.Name = "chk_Departmanlar_Rapor5_Milletlerarasi"
        Me.chk_Departmanlar_Rapor5_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_Milletlerarasi.TabIndex = 2
        Me.chk_Departmanlar_Rapor5_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Departmanlar_Rapor5_Sehirlerarasi
        '
        Me.chk_Departmanlar_Rapor5_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Departmanlar_Rapor5_Sehirlerarasi.Name = "chk_Departmanlar_Rapor5_Sehirlerarasi"
        Me.chk_Departmanlar_Rapor5_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_Sehirlerarasi.TabIndex = 1
        Me.chk_Departmanlar_Rapor5_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Departmanlar_Rapor5_Sehirici
        '
        Me.chk_Departmanlar_Rapor5_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Departmanlar_Rapor5_Sehirici.Name = "chk_Departmanlar_Rapor5_Sehirici"
        Me.chk_Departmanlar_Rapor5_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor5_Sehirici.TabIndex = 0
        Me.chk_Departmanlar_Rapor5_Sehirici.Text = "Şehiriçi"
        '
        'btn_Departmanlar_Rapor5_RaporAl
        '
        Me.btn_Departmanlar_Rapor5_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Departmanlar_Rapor5_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Departmanlar_Rapor5_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_Rapor5_RaporAl.Location = New System.Drawing.Point(60, 486)
        Me.btn_Departmanlar_Rapor5_RaporAl.Name = "btn_Departmanlar_Rapor5_RaporAl"
        Me.btn_Departmanlar_Rapor5_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Departmanlar_Rapor5_RaporAl.TabIndex = 15
        Me.btn_Departmanlar_Rapor5_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Departmanlar_Rapor5_TarihAraligi
        '
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor5_Tarih2)
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor5_Tarih1)
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Name = "grb_Departmanlar_Rapor5_TarihAraligi"
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor5_TarihAraligi.TabIndex = 14
        Me.grb_Departmanlar_Rapor5_TarihAraligi.TabStop = False
        Me.grb_Departmanlar_Rapor5_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Departmanlar_Rapor5_Tarih2
        '
        Me.dtp_Departmanlar_Rapor5_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor5_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Departmanlar_Rapor5_Tarih2.Name = "dtp_Departmanlar_Rapor5_Tarih2"
        Me.dtp_Departmanlar_Rapor5_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor5_Tarih2.TabIndex = 1
        '
        'dtp_Departmanlar_Rapor5_Tarih1
        '
        Me.dtp_Departmanlar_Rapor5_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor5_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Departmanlar_Rapor5_Tarih1.Name = "dtp_Departmanlar_Rapor5_Tarih1"
        Me.dtp_Departmanlar_Rapor5_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor5_Tarih1.TabIndex = 0
        '
        'lbl_Departmanlar_SM05
        '
        Me.lbl_Departmanlar_SM05.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Departmanlar_SM05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Departmanlar_SM05.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Departmanlar_SM05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_SM05.ForeColor = System.Drawing.Color.White
        Me.lbl_Departmanlar_SM05.Image = CType(resources.GetObject("lbl_Departmanlar_SM05.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_SM05.Location = New System.Drawing.Point(0, 2019)
        Me.lbl_Departmanlar_SM05.Name = "lbl_Departmanlar_SM05"
        Me.lbl_Departmanlar_SM05.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Departmanlar_SM05.TabIndex = 66
        Me.lbl_Departmanlar_SM05.Tag = "5"
        Me.lbl_Departmanlar_SM05.Text = " En Pahalı Aramalar Raporu"
        Me.lbl_Departmanlar_SM05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Departmanlar_SM04
        '
        Me.pnl_Departmanlar_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Departmanlar_SM04.Controls.Add(Me.grb_Departmanlar_Rapor4_Departmanlar)
        Me.pnl_Departmanlar_SM04.Controls.Add(Me.grb_Departmanlar_Rapor4_AramaAdedi)
        Me.pnl_Departmanlar_SM04.Controls.Add(Me.grb_Departmanlar_Rapor4_AramaYonu)
        Me.pnl_Departmanlar_SM04.Controls.Add(Me.grb_Departmanlar_Rapor4_AramaTipi)
        Me.pnl_Departmanlar_SM04.Controls.Add(Me.btn_Departmanlar_Rapor4_RaporAl)
        Me.pnl_Departmanlar_SM04.Controls.Add(Me.grb_Departmanlar_Rapor4_TarihAraligi)
        Me.pnl_Departmanlar_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_SM04.Location = New System.Drawing.Point(0, 1501)
        Me.pnl_Departmanlar_SM04.Name = "pnl_Departmanlar_SM04"
        Me.pnl_Departmanlar_SM04.Size = New System.Drawing.Size(180, 518)
        Me.pnl_Departmanlar_SM04.TabIndex = 65
        '
        'grb_Departmanlar_Rapor4_Departmanlar
        '
        Me.grb_Departmanlar_Rapor4_Departmanlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor4_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor4_Temizle)
        Me.grb_Departmanlar_Rapor4_Departmanlar.Controls.Add(Me.lbl_Departmanlar_Rapor4_Dummy)
        Me.grb_Departmanlar_Rapor4_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor4_TumunuSec)
        Me.grb_Departmanlar_Rapor4_Departmanlar.Controls.Add(Me.clb_Departmanlar_Rapor4_Departmanlar)
        Me.grb_Departmanlar_Rapor4_Departmanlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Departmanlar_Rapor4_Departmanlar.Name = "grb_Departmanlar_Rapor4_Departmanlar"
        Me.grb_Departmanlar_Rapor4_Departmanlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Departmanlar_Rapor4_Departmanlar.TabIndex = 19
        Me.grb_Departmanlar_Rapor4_Departmanlar.TabStop = False
        Me.grb_Departmanlar_Rapor4_Departmanlar.Text = "Departmanlar"
        '
        'llb_Departmanlar_Rapor4_Temizle
        '
        Me.llb_Departmanlar_Rapor4_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Departmanlar_Rapor4_Temizle.Name = "llb_Departmanlar_Rapor4_Temizle"
        Me.llb_Departmanlar_Rapor4_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Departmanlar_Rapor4_Temizle.TabIndex = 6
        Me.llb_Departmanlar_Rapor4_Temizle.TabStop = True
        Me.llb_Departmanlar_Rapor4_Temizle.Text = "Temizle"
        Me.llb_Departmanlar_Rapor4_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departmanlar_Rapor4_Dummy
        '
        Me.lbl_Departmanlar_Rapor4_Dummy.AutoSize = True
        Me.lbl_Departmanlar_Rapor4_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Rapor4_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Departmanlar_Rapor4_Dummy.Name = "lbl_Departmanlar_Rapor4_Dummy"
        Me.lbl_Departmanlar_Rapor4_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Departmanlar_Rapor4_Dummy.TabIndex = 5
        Me.lbl_Departmanlar_Rapor4_Dummy.Text = "/"
        '
        'llb_Departmanlar_Rapor4_TumunuSec
        '
        Me.llb_Departmanlar_Rapor4_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Departmanlar_Rapor4_TumunuSec.Name = "llb_Departmanlar_Rapor4_TumunuSec"
        Me.llb_Departmanlar_Rapor4_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Departmanlar_Rapor4_TumunuSec.TabIndex = 4
        Me.llb_Departmanlar_Rapor4_TumunuSec.TabStop = True
        Me.llb_Departmanlar_Rapor4_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Departmanlar_Rapor4_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Departmanlar_Rapor4_Departmanlar
        '
        Me.clb_Departmanlar_Rapor4_Departmanlar.CheckOnClick = True
        Me.clb_Departmanlar_Rapor4_Departmanlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Departmanlar_Rapor4_Departmanlar.Name = "clb_Departmanlar_Rapor4_Departmanlar"
        Me.clb_Departmanlar_Rapor4_Departmanlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Departmanlar_Rapor4_Departmanlar.TabIndex = 0
        '
        'grb_Departmanlar_Rapor4_AramaAdedi
        '
        Me.grb_Departmanlar_Rapor4_AramaAdedi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor4_AramaAdedi.Controls.Add(Me.txt_Departmanlar_Rapor4_AramaAdedi)
        Me.grb_Departmanlar_Rapor4_AramaAdedi.Location = New System.Drawing.Point(8, 430)
        Me.grb_Departmanlar_Rapor4_AramaAdedi.Name = "grb_Departmanlar_Rapor4_AramaAdedi"
        Me.grb_Departmanlar_Rapor4_AramaAdedi.Size = New System.Drawing.Size(164, 52)
        Me.grb_Departmanlar_Rapor4_AramaAdedi.TabIndex = 18
        Me.grb_Departmanlar_Rapor4_AramaAdedi.TabStop = False
        Me.grb_Departmanlar_Rapor4_AramaAdedi.Text = "Arama Adedi"
        '
        'txt_Departmanlar_Rapor4_AramaAdedi
        '
        Me.txt_Departmanlar_Rapor4_AramaAdedi.Location = New System.Drawing.Point(60, 20)
        Me.txt_Departmanlar_Rapor4_AramaAdedi.MaxLength = 3
        Me.txt_Departmanlar_Rapor4_AramaAdedi.Name = "txt_Departmanlar_Rapor4_AramaAdedi"
        Me.txt_Departmanlar_Rapor4_AramaAdedi.Size = New System.Drawing.Size(48, 20)
        Me.txt_Departmanlar_Rapor4_AramaAdedi.TabIndex = 0
        Me.txt_Departmanlar_Rapor4_AramaAdedi.Text = "50"
        Me.txt_Departmanlar_Rapor4_AramaAdedi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grb_Departmanlar_Rapor4_AramaYonu
        '
        Me.grb_Departmanlar_Rapor4_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor4_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor4_YonIcdis)
        Me.grb_Departmanlar_Rapor4_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor4_YonIc)
        Me.grb_Departmanlar_Rapor4_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor4_YonDis)
        Me.grb_Departmanlar_Rapor4_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Departmanlar_Rapor4_AramaYonu.Name = "grb_Departmanlar_Rapor4_AramaYonu"
        Me.grb_Departmanlar_Rapor4_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor4_AramaYonu.TabIndex = 17
        Me.grb_Departmanlar_Rapor4_AramaYonu.TabStop = False
        Me.grb_Departmanlar_Rapor4_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Departmanlar_Rapor4_YonIcdis
        '
        Me.rad_Departmanlar_Rapor4_YonIcdis.Checked = True
        Me.rad_Departmanlar_Rapor4_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Departmanlar_Rapor4_YonIcdis.Name = "rad_Departmanlar_Rapor4_YonIcdis"
        Me.rad_Departmanlar_Rapor4_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor4_YonIcdis.TabIndex = 0
        Me.rad_Departmanlar_Rapor4_YonIcdis.TabStop = True
        Me.rad_Departmanlar_Rapor4_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Departmanlar_Rapor4_YonIc
        '
        Me.rad_Departmanlar_Rapor4_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Departmanlar_Rapor4_YonIc.Name = "rad_Departmanlar_Rapor4_YonIc"
        Me.rad_Departmanlar_Rapor4_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor4_YonIc.TabIndex = 1
        Me.rad_Departmanlar_Rapor4_YonIc.Text = "Gelen"
        '
        'rad_Departmanlar_Rapor4_YonDis
        '
        Me.rad_Departmanlar_Rapor4_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Departmanlar_Rapor4_YonDis.Name = "rad_Departmanlar_Rapor4_YonDis"
        Me.rad_Departmanlar_Rapor4_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor4_YonDis.TabIndex = 2
        Me.rad_Departmanlar_Rapor4_YonDis.Text = "Giden"
        '
        'grb_Departmanlar_Rapor4_AramaTipi
        '
        Me.grb_Departmanlar_Rapor4_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_TelekomServisleri)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_MesajServisleri)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_ISPServisleri)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_UcretsizServisler)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_CepTelefonu)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_Milletlerarasi)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_Sehirlerarasi)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor4_Sehirici)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Departmanlar_Rapor4_AramaTipi.Name = "grb_Departmanlar_Rapor4_AramaTipi"
        Me.grb_Departmanlar_Rapor4_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Departmanlar_Rapor4_AramaTipi.TabIndex = 16
        Me.grb_Departmanlar_Rapor4_AramaTipi.TabStop = False
        Me.grb_Departmanlar_Rapor4_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Departmanlar_Rapor4_TelekomServisleri
        '
        Me.chk_Departmanlar_Rapor4_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Departmanlar_Rapor4_TelekomServisleri.Name = "chk_Departmanlar_Rapor4_TelekomServisleri"
        Me.chk_Departmanlar_Rapor4_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_TelekomServisleri.TabIndex = 7
        Me.chk_Departmanlar_Rapor4_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Departmanlar_Rapor4_MesajServisleri
        '
        Me.chk_Departmanlar_Rapor4_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Departmanlar_Rapor4_MesajServisleri.Name = "chk_Departmanlar_Rapor4_MesajServisleri"
        Me.chk_Departmanlar_Rapor4_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_MesajServisleri.TabIndex = 6
        Me.chk_Departmanlar_Rapor4_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Departmanlar_Rapor4_ISPServisleri
        '
        Me.chk_Departmanlar_Rapor4_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Departmanlar_Rapor4_ISPServisleri.Name = "chk_Departmanlar_Rapor4_ISPServisleri"
        Me.chk_Departmanlar_Rapor4_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_ISPServisleri.TabIndex = 5
        Me.chk_Departmanlar_Rapor4_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Departmanlar_Rapor4_UcretsizServisler
        '
        Me.chk_Departmanlar_Rapor4_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Departmanlar_Rapor4_UcretsizServisler.Name = "chk_Departmanlar_Rapor4_UcretsizServisler"
        Me.chk_Departmanlar_Rapor4_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_UcretsizServisler.TabIndex = 4
        Me.chk_Departmanlar_Rapor4_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Departmanlar_Rapor4_CepTelefonu
        '
        Me.chk_Departmanlar_Rapor4_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Departmanlar_Rapor4_CepTelefonu.Name = "chk_Departmanlar_Rapor4_CepTelefonu"
        Me.chk_Departmanlar_Rapor4_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_CepTelefonu.TabIndex = 3
        Me.chk_Departmanlar_Rapor4_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Departmanlar_Rapor4_Milletlerarasi
        '
        Me.chk_Departmanlar_Rapor4_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Departmanlar_Rapor4_Milletlerarasi.Name = "chk_Departmanlar_Rapor4_Milletlerarasi"
        Me.chk_Departmanlar_Rapor4_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_Milletlerarasi.TabIndex = 2
        Me.chk_Departmanlar_Rapor4_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Departmanlar_Rapor4_Sehirlerarasi
        '
        Me.chk_Departmanlar_Rapor4_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Departmanlar_Rapor4_Sehirlerarasi.Name = "chk_Departmanlar_Rapor4_Sehirlerarasi"
        Me.chk_Departmanlar_Rapor4_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_Sehirlerarasi.TabIndex = 1
        Me.chk_Departmanlar_Rapor4_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Departmanlar_Rapor4_Sehirici
        '
        Me.chk_Departmanlar_Rapor4_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Departmanlar_Rapor4_Sehirici.Name = "chk_Departmanlar_Rapor4_Sehirici"
        Me.chk_Departmanlar_Rapor4_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor4_Sehirici.TabIndex = 0
        Me.chk_Departmanlar_Rapor4_Sehirici.Text = "Şehiriçi"
        '
        'btn_Departmanlar_Rapor4_RaporAl
        '
        Me.btn_Departmanlar_Rapor4_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Departmanlar_Rapor4_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Departmanlar_Rapor4_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_Rapor4_RaporAl.Location = New System.Drawing.Point(60, 486)
        Me.btn_Departmanlar_Rapor4_RaporAl.Name = "btn_Departmanlar_Rapor4_RaporAl"
        Me.btn_Departmanlar_Rapor4_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Departmanlar_Rapor4_RaporAl.TabIndex = 15
        Me.btn_Departmanlar_Rapor4_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Departmanlar_Rapor4_TarihAraligi
        '
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor4_Tarih2)
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor4_Tarih1)
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Name = "grb_Departmanlar_Rapor4_TarihAraligi"
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor4_TarihAraligi.TabIndex = 14
        Me.grb_Departmanlar_Rapor4_TarihAraligi.TabStop = False
        Me.grb_Departmanlar_Rapor4_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Departmanlar_Rapor4_Tarih2
        '
        Me.dtp_Departmanlar_Rapor4_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor4_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Departmanlar_Rapor4_Tarih2.Name = "dtp_Departmanlar_Rapor4_Tarih2"
        Me.dtp_Departmanlar_Rapor4_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor4_Tarih2.TabIndex = 1
        '
        'dtp_Departmanlar_Rapor4_Tarih1
        '
        Me.dtp_Departmanlar_Rapor4_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor4_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Departmanlar_Rapor4_Tarih1.Name = "dtp_Departmanlar_Rapor4_Tarih1"
        Me.dtp_Departmanlar_Rapor4_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor4_Tarih1.TabIndex = 0
        '
        'lbl_Departmanlar_SM04
        '
        Me.lbl_Departmanlar_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Departmanlar_SM04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Departmanlar_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Departmanlar_SM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_SM04.ForeColor = System.Drawing.Color.White
        Me.lbl_Departmanlar_SM04.Image = CType(resources.GetObject("lbl_Departmanlar_SM04.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_SM04.Location = New System.Drawing.Point(0, 1477)
        Me.lbl_Departmanlar_SM04.Name = "lbl_Departmanlar_SM04"
        Me.lbl_Departmanlar_SM04.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Departmanlar_SM04.TabIndex = 64
        Me.lbl_Departmanlar_SM04.Tag = "4"
        Me.lbl_Departmanlar_SM04.Text = " En Uzun Aramalar Raporu"
        Me.lbl_Departmanlar_SM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Departmanlar_SM03
        '
        Me.pnl_Departmanlar_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Departmanlar_SM03.Controls.Add(Me.grb_Departmanlar_Rapor3_Departmanlar)
        Me.pnl_Departmanlar_SM03.Controls.Add(Me.grb_Departmanlar_Rapor3_AramaYonu)
        Me.pnl_Departmanlar_SM03.Controls.Add(Me.grb_Departmanlar_Rapor3_AramaTipi)
        Me.pnl_Departmanlar_SM03.Controls.Add(Me.btn_Departmanlar_Rapor3_RaporAl)
        Me.pnl_Departmanlar_SM03.Controls.Add(Me.grb_Departmanlar_Rapor3_TarihAraligi)
        Me.pnl_Departmanlar_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_SM03.Location = New System.Drawing.Point(0, 1013)
        Me.pnl_Departmanlar_SM03.Name = "pnl_Departmanlar_SM03"
        Me.pnl_Departmanlar_SM03.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Departmanlar_SM03.TabIndex = 63
        '
        'grb_Departmanlar_Rapor3_Departmanlar
        '
        Me.grb_Departmanlar_Rapor3_Departmanlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor3_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor3_Temizle)
        Me.grb_Departmanlar_Rapor3_Departmanlar.Controls.Add(Me.lbl_Departmanlar_Rapor3_Dummy)
        Me.grb_Departmanlar_Rapor3_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor3_TumunuSec)
        Me.grb_Departmanlar_Rapor3_Departmanlar.Controls.Add(Me.clb_Departmanlar_Rapor3_Departmanlar)
        Me.grb_Departmanlar_Rapor3_Departmanlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Departmanlar_Rapor3_Departmanlar.Name = "grb_Departmanlar_Rapor3_Departmanlar"
        Me.grb_Departmanlar_Rapor3_Departmanlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Departmanlar_Rapor3_Departmanlar.TabIndex = 14
        Me.grb_Departmanlar_Rapor3_Departmanlar.TabStop = False
        Me.grb_Departmanlar_Rapor3_Departmanlar.Text = "Departmanlar"
        '
        'llb_Departmanlar_Rapor3_Temizle
        '
        Me.llb_Departmanlar_Rapor3_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Departmanlar_Rapor3_Temizle.Name = "llb_Departmanlar_Rapor3_Temizle"
        Me.llb_Departmanlar_Rapor3_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Departmanlar_Rapor3_Temizle.TabIndex = 6
        Me.llb_Departmanlar_Rapor3_Temizle.TabStop = True
        Me.llb_Departmanlar_Rapor3_Temizle.Text = "Temizle"
        Me.llb_Departmanlar_Rapor3_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departmanlar_Rapor3_Dummy
        '
        Me.lbl_Departmanlar_Rapor3_Dummy.AutoSize = True
        Me.lbl_Departmanlar_Rapor3_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Rapor3_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Departmanlar_Rapor3_Dummy.Name = "lbl_Departmanlar_Rapor3_Dummy"
        Me.lbl_Departmanlar_Rapor3_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Departmanlar_Rapor3_Dummy.TabIndex = 5
        Me.lbl_Departmanlar_Rapor3_Dummy.Text = "/"
        '
        'llb_Departmanlar_Rapor3_TumunuSec
        '
        Me.llb_Departmanlar_Rapor3_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Departmanlar_Rapor3_TumunuSec.Name = "llb_Departmanlar_Rapor3_TumunuSec"
        Me.llb_Departmanlar_Rapor3_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Departmanlar_Rapor3_TumunuSec.TabIndex = 4
        Me.llb_Departmanlar_Rapor3_TumunuSec.TabStop = True
        Me.llb_Departmanlar_Rapor3_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Departmanlar_Rapor3_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Departmanlar_Rapor3_Departmanlar
        '
        Me.clb_Departmanlar_Rapor3_Departmanlar.CheckOnClick = True
        Me.clb_Departmanlar_Rapor3_Departmanlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Departmanlar_Rapor3_Departmanlar.Name = "clb_Departmanlar_Rapor3_Departmanlar"
        Me.clb_Departmanlar_Rapor3_Departmanlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Departmanlar_Rapor3_Departmanlar.TabIndex = 0
        '
        'grb_Departmanlar_Rapor3_AramaYonu
        '
        Me.grb_Departmanlar_Rapor3_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor3_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor3_YonIcdis)
        Me.grb_Departmanlar_Rapor3_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor3_YonIc)
        Me.grb_Departmanlar_Rapor3_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor3_YonDis)
        Me.grb_Departmanlar_Rapor3_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Departmanlar_Rapor3_AramaYonu.Name = "grb_Departmanlar_Rapor3_AramaYonu"
        Me.grb_Departmanlar_Rapor3_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor3_AramaYonu.TabIndex = 13
        Me.grb_Departmanlar_Rapor3_AramaYonu.TabStop = False
        Me.grb_Departmanlar_Rapor3_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Departmanlar_Rapor3_YonIcdis
        '
        Me.rad_Departmanlar_Rapor3_YonIcdis.Checked = True
        Me.rad_Departmanlar_Rapor3_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Departmanlar_Rapor3_YonIcdis.Name = "rad_Departmanlar_Rapor3_YonIcdis"
        Me.rad_Departmanlar_Rapor3_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor3_YonIcdis.TabIndex = 0
        Me.rad_Departmanlar_Rapor3_YonIcdis.TabStop = True
        Me.rad_Departmanlar_Rapor3_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Departmanlar_Rapor3_YonIc
        '
        Me.rad_Departmanlar_Rapor3_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Departmanlar_Rapor3_YonIc.Name = "rad_Departmanlar_Rapor3_YonIc"
        Me.rad_Departmanlar_Rapor3_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor3_YonIc.TabIndex = 1
        Me.rad_Departmanlar_Rapor3_YonIc.Text = "Gelen"
        '
        'rad_Departmanlar_Rapor3_YonDis
        '
        Me.rad_Departmanlar_Rapor3_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Departmanlar_Rapor3_YonDis.Name = "rad_Departmanlar_Rapor3_YonDis"
        Me.rad_Departmanlar_Rapor3_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor3_YonDis.TabIndex = 2
        Me.rad_Departmanlar_Rapor3_YonDis.Text = "Giden"
        '
        'grb_Departmanlar_Rapor3_AramaTipi
        '
        Me.grb_Departmanlar_Rapor3_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_TelekomServisleri)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_MesajServisleri)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_ISPServisleri)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_UcretsizServisler)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_CepTelefonu)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_Milletlerarasi)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_Sehirlerarasi)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor3_Sehirici)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Departmanlar_Rapor3_AramaTipi.Name = "grb_Departmanlar_Rapor3_AramaTipi"
        Me.grb_Departmanlar_Rapor3_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Departmanlar_Rapor3_AramaTipi.TabIndex = 12
        Me.grb_Departmanlar_Rapor3_AramaTipi.TabStop = False
        Me.grb_Departmanlar_Rapor3_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Departmanlar_Rapor3_TelekomServisleri
        '
        Me.chk_Departmanlar_Rapor3_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Departmanlar_Rapor3_TelekomServisleri.Name = "chk_Departmanlar_Rapor3_TelekomServisleri"
        Me.chk_Departmanlar_Rapor3_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_TelekomServisleri.TabIndex = 7
        Me.chk_Departmanlar_Rapor3_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Departmanlar_Rapor3_MesajServisleri
        '
        Me.chk_Departmanlar_Rapor3_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Departmanlar_Rapor3_MesajServisleri.Name = "chk_Departmanlar_Rapor3_MesajServisleri"
        Me.chk_Departmanlar_Rapor3_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_MesajServisleri.TabIndex = 6
        Me.chk_Departmanlar_Rapor3_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Departmanlar_Rapor3_ISPServisleri
        '
        Me.chk_Departmanlar_Rapor3_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Departmanlar_Rapor3_ISPServisleri.Name = "chk_Departmanlar_Rapor3_ISPServisleri"
        Me.chk_Departmanlar_Rapor3_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_ISPServisleri.TabIndex = 5
        Me.chk_Departmanlar_Rapor3_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Departmanlar_Rapor3_UcretsizServisler
        '
        Me.chk_Departmanlar_Rapor3_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Departmanlar_Rapor3_UcretsizServisler.Name = "chk_Departmanlar_Rapor3_UcretsizServisler"
        Me.chk_Departmanlar_Rapor3_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_UcretsizServisler.TabIndex = 4
        Me.chk_Departmanlar_Rapor3_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Departmanlar_Rapor3_CepTelefonu
        '
        Me.chk_Departmanlar_Rapor3_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Departmanlar_Rapor3_CepTelefonu.Name = "chk_Departmanlar_Rapor3_CepTelefonu"
        Me.chk_Departmanlar_Rapor3_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_CepTelefonu.TabIndex = 3
        Me.chk_Departmanlar_Rapor3_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Departmanlar_Rapor3_Milletlerarasi
        '
        Me.chk_Departmanlar_Rapor3_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Departmanlar_Rapor3_Milletlerarasi.Name = "chk_Departmanlar_Rapor3_Milletlerarasi"
        Me.chk_Departmanlar_Rapor3_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_Milletlerarasi.TabIndex = 2
        Me.chk_Departmanlar_Rapor3_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Departmanlar_Rapor3_Sehirlerarasi
        '
        Me.chk_Departmanlar_Rapor3_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Departmanlar_Rapor3_Sehirlerarasi.Name = "chk_Departmanlar_Rapor3_Sehirlerarasi"
        Me.chk_Departmanlar_Rapor3_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_Sehirlerarasi.TabIndex = 1
        Me.chk_Departmanlar_Rapor3_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Departmanlar_Rapor3_Sehirici
        '
        Me.chk_Departmanlar_Rapor3_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Departmanlar_Rapor3_Sehirici.Name = "chk_Departmanlar_Rapor3_Sehirici"
        Me.chk_Departmanlar_Rapor3_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Departmanlar_Rapor3_Sehirici.TabIndex = 0
        Me.chk_Departmanlar_Rapor3_Sehirici.Text = "Şehiriçi"
        '
        'btn_Departmanlar_Rapor3_RaporAl
        '
        Me.btn_Departmanlar_Rapor3_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Departmanlar_Rapor3_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Departmanlar_Rapor3_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_Rapor3_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Departmanlar_Rapor3_RaporAl.Name = "btn_Departmanlar_Rapor3_RaporAl"
        Me.btn_Departmanlar_Rapor3_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Departmanlar_Rapor3_RaporAl.TabIndex = 11
        Me.btn_Departmanlar_Rapor3_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Departmanlar_Rapor3_TarihAraligi
        '
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor3_Tarih2)
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor3_Tarih1)
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Name = "grb_Departmanlar_Rapor3_TarihAraligi"
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor3_TarihAraligi.TabIndex = 10
        Me.grb_Departmanlar_Rapor3_TarihAraligi.TabStop = False
        Me.grb_Departmanlar_Rapor3_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Departmanlar_Rapor3_Tarih2
        '
        Me.dtp_Departmanlar_Rapor3_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor3_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Departmanlar_Rapor3_Tarih2.Name = "dtp_Departmanlar_Rapor3_Tarih2"
        Me.dtp_Departmanlar_Rapor3_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor3_Tarih2.TabIndex = 1
        '
        'dtp_Departmanlar_Rapor3_Tarih1
        '
        Me.dtp_Departmanlar_Rapor3_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor3_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Departmanlar_Rapor3_Tarih1.Name = "dtp_Departmanlar_Rapor3_Tarih1"
        Me.dtp_Departmanlar_Rapor3_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor3_Tarih1.TabIndex = 0
        '
        'lbl_Departmanlar_SM03
        '
        Me.lbl_Departmanlar_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Departmanlar_SM03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Departmanlar_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Departmanlar_SM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_SM03.ForeColor = System.Drawing.Color.White
        Me.lbl_Departmanlar_SM03.Image = CType(resources.GetObject("lbl_Departmanlar_SM03.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_SM03.Location = New System.Drawing.Point(0, 989)
        Me.lbl_Departmanlar_SM03.Name = "lbl_Departmanlar_SM03"
        Me.lbl_Departmanlar_SM03.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Departmanlar_SM03.TabIndex = 62
        Me.lbl_Departmanlar_SM03.Tag = "3"
        Me.lbl_Departmanlar_SM03.Text = " Ortalama Süre Raporu"
        Me.lbl_Departmanlar_SM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Departmanlar_SM02
        '
        Me.pnl_Departmanlar_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Departmanlar_SM02.Controls.Add(Me.grb_Departmanlar_Rapor2_Departmanlar)
        Me.pnl_Departmanlar_SM02.Controls.Add(Me.grb_Departmanlar_Rapor2_AramaYonu)
        Me.pnl_Departmanlar_SM02.Controls.Add(Me.grb_Departmanlar_Rapor2_AramaTipi)
        Me.pnl_Departmanlar_SM02.Controls.Add(Me.btn_Departmanlar_Rapor2_RaporAl)
        Me.pnl_Departmanlar_SM02.Controls.Add(Me.grb_Departmanlar_Rapor2_TarihAraligi)
        Me.pnl_Departmanlar_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_SM02.Location = New System.Drawing.Point(0, 525)
        Me.pnl_Departmanlar_SM02.Name = "pnl_Departmanlar_SM02"
        Me.pnl_Departmanlar_SM02.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Departmanlar_SM02.TabIndex = 61
        '
        'grb_Departmanlar_Rapor2_Departmanlar
        '
        Me.grb_Departmanlar_Rapor2_Departmanlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor2_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor2_Temizle)
        Me.grb_Departmanlar_Rapor2_Departmanlar.Controls.Add(Me.lbl_Departmanlar_Rapor2_Dummy)
        Me.grb_Departmanlar_Rapor2_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor2_TumunuSec)
        Me.grb_Departmanlar_Rapor2_Departmanlar.Controls.Add(Me.clb_Departmanlar_Rapor2_Departmanlar)
        Me.grb_Departmanlar_Rapor2_Departmanlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Departmanlar_Rapor2_Departmanlar.Name = "grb_Departmanlar_Rapor2_Departmanlar"
        Me.grb_Departmanlar_Rapor2_Departmanlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Departmanlar_Rapor2_Departmanlar.TabIndex = 10
        Me.grb_Departmanlar_Rapor2_Departmanlar.TabStop = False
        Me.grb_Departmanlar_Rapor2_Departmanlar.Text = "Departmanlar"
        '
        'llb_Departmanlar_Rapor2_Temizle
        '
        Me.llb_Departmanlar_Rapor2_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Departmanlar_Rapor2_Temizle.Name = "llb_Departmanlar_Rapor2_Temizle"
        Me.llb_Departmanlar_Rapor2_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Departmanlar_Rapor2_Temizle.TabIndex = 6
        Me.llb_Departmanlar_Rapor2_Temizle.TabStop = True
        Me.llb_Departmanlar_Rapor2_Temizle.Text = "Temizle"
        Me.llb_Departmanlar_Rapor2_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departmanlar_Rapor2_Dummy
        '
        Me.lbl_Departmanlar_Rapor2_Dummy.AutoSize = True
        Me.lbl_Departmanlar_Rapor2_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Rapor2_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Departmanlar_Rapor2_Dummy.Name = "lbl_Departmanlar_Rapor2_Dummy"
        Me.lbl_Departmanlar_Rapor2_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Departmanlar_Rapor2_Dummy.TabIndex = 5
        Me.lbl_Departmanlar_Rapor2_Dummy.Text = "/"
        '
        'llb_Departmanlar_Rapor2_TumunuSec
        '
        Me.llb_Departmanlar_Rapor2_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Departmanlar_Rapor2_TumunuSec.Name = "llb_Departmanlar_Rapor2_TumunuSec"
        Me.llb_Departmanlar_Rapor2_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Departmanlar_Rapor2_TumunuSec.TabIndex = 4
        Me.llb_Departmanlar_Rapor2_TumunuSec.TabStop = True
        Me.llb_Departmanlar_Rapor2_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Departmanlar_Rapor2_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Departmanlar_Rapor2_Departmanlar
        '
        Me.clb_Departmanlar_Rapor2_Departmanlar.CheckOnClick = True
        Me.clb_Departmanlar_Rapor2_Departmanlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Departmanlar_Rapor2_Departmanlar.Name = "clb_Departmanlar_Rapor2_Departmanlar"
        Me.clb_Departmanlar_Rapor2_Departmanlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Departmanlar_Rapor2_Departmanlar.TabIndex = 0
        '
        'grb_Departmanlar_Rapor2_AramaYonu
        '
        Me.grb_Departmanlar_Rapor2_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor2_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor2_YonIcdis)
        Me.grb_Departmanlar_Rapor2_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor2_YonIc)
        Me.grb_Departmanlar_Rapor2_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor2_YonDis)
        Me.grb_Departmanlar_Rapor2_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Departmanlar_Rapor2_AramaYonu.Name = "grb_Departmanlar_Rapor2_AramaYonu"
        Me.grb_Departmanlar_Rapor2_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor2_AramaYonu.TabIndex = 9
        Me.grb_Departmanlar_Rapor2_AramaYonu.TabStop = False
        Me.grb_Departmanlar_Rapor2_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Departmanlar_Rapor2_YonIcdis
        '
        Me.rad_Departmanlar_Rapor2_YonIcdis.Checked = True
        Me.rad_Departmanlar_Rapor2_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Departmanlar_Rapor2_YonIcdis.Name = "rad_Departmanlar_Rapor2_YonIcdis"
        Me.rad_Departmanlar_Rapor2_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor2_YonIcdis.TabIndex = 0
        Me.rad_Departmanlar_Rapor2_YonIcdis.TabStop = True
        Me.rad_Departmanlar_Rapor2_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Departmanlar_Rapor2_YonIc
        '
        Me.rad_Departmanlar_Rapor2_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Departmanlar_Rapor2_YonIc.Name = "rad_Departmanlar_Rapor2_YonIc"
        Me.rad_Departmanlar_Rapor2_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor2_YonIc.TabIndex = 1
        Me.rad_Departmanlar_Rapor2_YonIc.Text = "Gelen"
        '
        'rad_Departmanlar_Rapor2_YonDis
        '
        Me.rad_Departmanlar_Rapor2_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Departmanlar_Rapor2_YonDis.Name = "rad_Departmanlar_Rapor2_YonDis"
        Me.rad_Departmanlar_Rapor2_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor2_YonDis.TabIndex = 2
        Me.rad_Departmanlar_Rapor2_YonDis.Text = "Giden"
        '
        'grb_Departmanlar_Rapor2_AramaTipi
        '
        Me.grb_Departmanlar_Rapor2_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor2_TelekomServisleri)
    End Sub
End Class
