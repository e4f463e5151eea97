Option Strict Off
Option Explicit On

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        'rad_Rapor4_YonIcdis
        '
        Me.rad_Rapor4_YonIcdis.Name = "rad_Rapor4_YonIcdis"
        Me.rad_Rapor4_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor4_YonIcdis.TabIndex = 0
        Me.rad_Rapor4_YonIcdis.TabStop = True
        Me.rad_Rapor4_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor4_YonIc
        '
        Me.rad_Rapor4_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Rapor4_YonIc.Name = "rad_Rapor4_YonIc"
        Me.rad_Rapor4_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor4_YonIc.TabIndex = 1
        Me.rad_Rapor4_YonIc.Text = "Gelen"
        '
        'rad_Rapor4_YonDis
        '
        Me.rad_Rapor4_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Rapor4_YonDis.Name = "rad_Rapor4_YonDis"
        Me.rad_Rapor4_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor4_YonDis.TabIndex = 2
        Me.rad_Rapor4_YonDis.Text = "Giden"
        '
        'grb_Rapor4_AramaTipi
        '
        Me.grb_Rapor4_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_TelekomServisleri)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_MesajServisleri)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_ISPServisleri)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_UcretsizServisler)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_CepTelefonu)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_Milletlerarasi)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_Sehirlerarasi)
        Me.grb_Rapor4_AramaTipi.Controls.Add(Me.chk_Rapor4_Sehirici)
        Me.grb_Rapor4_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Rapor4_AramaTipi.Name = "grb_Rapor4_AramaTipi"
        Me.grb_Rapor4_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Rapor4_AramaTipi.TabIndex = 16
        Me.grb_Rapor4_AramaTipi.TabStop = False
        Me.grb_Rapor4_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor4_TelekomServisleri
        '
        Me.chk_Rapor4_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Rapor4_TelekomServisleri.Name = "chk_Rapor4_TelekomServisleri"
        Me.chk_Rapor4_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_TelekomServisleri.TabIndex = 7
        Me.chk_Rapor4_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor4_MesajServisleri
        '
        Me.chk_Rapor4_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Rapor4_MesajServisleri.Name = "chk_Rapor4_MesajServisleri"
        Me.chk_Rapor4_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_MesajServisleri.TabIndex = 6
        Me.chk_Rapor4_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor4_ISPServisleri
        '
        Me.chk_Rapor4_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Rapor4_ISPServisleri.Name = "chk_Rapor4_ISPServisleri"
        Me.chk_Rapor4_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_ISPServisleri.TabIndex = 5
        Me.chk_Rapor4_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor4_UcretsizServisler
        '
        Me.chk_Rapor4_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Rapor4_UcretsizServisler.Name = "chk_Rapor4_UcretsizServisler"
        Me.chk_Rapor4_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_UcretsizServisler.TabIndex = 4
        Me.chk_Rapor4_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor4_CepTelefonu
        '
        Me.chk_Rapor4_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Rapor4_CepTelefonu.Name = "chk_Rapor4_CepTelefonu"
        Me.chk_Rapor4_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_CepTelefonu.TabIndex = 3
        Me.chk_Rapor4_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor4_Milletlerarasi
        '
        Me.chk_Rapor4_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Rapor4_Milletlerarasi.Name = "chk_Rapor4_Milletlerarasi"
        Me.chk_Rapor4_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_Milletlerarasi.TabIndex = 2
        Me.chk_Rapor4_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor4_Sehirlerarasi
        '
        Me.chk_Rapor4_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Rapor4_Sehirlerarasi.Name = "chk_Rapor4_Sehirlerarasi"
        Me.chk_Rapor4_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_Sehirlerarasi.TabIndex = 1
        Me.chk_Rapor4_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor4_Sehirici
        '
        Me.chk_Rapor4_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Rapor4_Sehirici.Name = "chk_Rapor4_Sehirici"
        Me.chk_Rapor4_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor4_Sehirici.TabIndex = 0
        Me.chk_Rapor4_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor4_RaporAl
        '
        Me.btn_Genel_Rapor4_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Genel_Rapor4_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Genel_Rapor4_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Genel_Rapor4_RaporAl.Location = New System.Drawing.Point(60, 360)
        Me.btn_Genel_Rapor4_RaporAl.Name = "btn_Genel_Rapor4_RaporAl"
        Me.btn_Genel_Rapor4_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Genel_Rapor4_RaporAl.TabIndex = 15
        Me.btn_Genel_Rapor4_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor4_TarihAraligi
        '
        Me.grb_Rapor4_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Rapor4_Tarih2)
        Me.grb_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Rapor4_Tarih1)
        Me.grb_Rapor4_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Rapor4_TarihAraligi.Name = "grb_Rapor4_TarihAraligi"
        Me.grb_Rapor4_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor4_TarihAraligi.TabIndex = 14
        Me.grb_Rapor4_TarihAraligi.TabStop = False
        Me.grb_Rapor4_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor4_Tarih2
        '
        Me.dtp_Rapor4_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor4_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Rapor4_Tarih2.Name = "dtp_Rapor4_Tarih2"
        Me.dtp_Rapor4_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor4_Tarih2.TabIndex = 1
        '
        'dtp_Rapor4_Tarih1
        '
        Me.dtp_Rapor4_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor4_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Rapor4_Tarih1.Name = "dtp_Rapor4_Tarih1"
        Me.dtp_Rapor4_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor4_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM04
        '
        Me.lbl_Genel_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Genel_SM04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Genel_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Genel_SM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Genel_SM04.ForeColor = System.Drawing.Color.White
        Me.lbl_Genel_SM04.Image = CType(resources.GetObject("lbl_Genel_SM04.Image"), System.Drawing.Image)
        Me.lbl_Genel_SM04.Location = New System.Drawing.Point(0, 1099)
        Me.lbl_Genel_SM04.Name = "lbl_Genel_SM04"
        Me.lbl_Genel_SM04.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Genel_SM04.TabIndex = 61
        Me.lbl_Genel_SM04.Tag = "4"
        Me.lbl_Genel_SM04.Text = " En Uzun Aramalar Raporu"
        Me.lbl_Genel_SM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM03
        '
        Me.pnl_Genel_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Genel_SM03.Controls.Add(Me.grb_Rapor3_AramaYonu)
        Me.pnl_Genel_SM03.Controls.Add(Me.grb_Rapor3_AramaTipi)
        Me.pnl_Genel_SM03.Controls.Add(Me.btn_Genel_Rapor3_RaporAl)
        Me.pnl_Genel_SM03.Controls.Add(Me.grb_Rapor3_TarihAraligi)
        Me.pnl_Genel_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Genel_SM03.Location = New System.Drawing.Point(0, 761)
        Me.pnl_Genel_SM03.Name = "pnl_Genel_SM03"
        Me.pnl_Genel_SM03.Size = New System.Drawing.Size(180, 338)
        Me.pnl_Genel_SM03.TabIndex = 60
        '
        'grb_Rapor3_AramaYonu
        '
        Me.grb_Rapor3_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor3_AramaYonu.Controls.Add(Me.rad_Rapor3_YonIcdis)
        Me.grb_Rapor3_AramaYonu.Controls.Add(Me.rad_Rapor3_YonIc)
        Me.grb_Rapor3_AramaYonu.Controls.Add(Me.rad_Rapor3_YonDis)
        Me.grb_Rapor3_AramaYonu.Location = New System.Drawing.Point(8, 78)
        Me.grb_Rapor3_AramaYonu.Name = "grb_Rapor3_AramaYonu"
        Me.grb_Rapor3_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor3_AramaYonu.TabIndex = 13
        Me.grb_Rapor3_AramaYonu.TabStop = False
        Me.grb_Rapor3_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor3_YonIcdis
        '
        Me.rad_Rapor3_YonIcdis.Checked = True
        Me.rad_Rapor3_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Rapor3_YonIcdis.Name = "rad_Rapor3_YonIcdis"
        Me.rad_Rapor3_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor3_YonIcdis.TabIndex = 0
        Me.rad_Rapor3_YonIcdis.TabStop = True
        Me.rad_Rapor3_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor3_YonIc
        '
        Me.rad_Rapor3_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Rapor3_YonIc.Name = "rad_Rapor3_YonIc"
        Me.rad_Rapor3_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor3_YonIc.TabIndex = 1
        Me.rad_Rapor3_YonIc.Text = "Gelen"
        '
        'rad_Rapor3_YonDis
        '
        Me.rad_Rapor3_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Rapor3_YonDis.Name = "rad_Rapor3_YonDis"
        Me.rad_Rapor3_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor3_YonDis.TabIndex = 2
        Me.rad_Rapor3_YonDis.Text = "Giden"
        '
        'grb_Rapor3_AramaTipi
        '
        Me.grb_Rapor3_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_TelekomServisleri)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_MesajServisleri)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_ISPServisleri)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_UcretsizServisler)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_CepTelefonu)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_Milletlerarasi)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_Sehirlerarasi)
        Me.grb_Rapor3_AramaTipi.Controls.Add(Me.chk_Rapor3_Sehirici)
        Me.grb_Rapor3_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Rapor3_AramaTipi.Name = "grb_Rapor3_AramaTipi"
        Me.grb_Rapor3_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Rapor3_AramaTipi.TabIndex = 12
        Me.grb_Rapor3_AramaTipi.TabStop = False
        Me.grb_Rapor3_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor3_TelekomServisleri
        '
        Me.chk_Rapor3_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Rapor3_TelekomServisleri.Name = "chk_Rapor3_TelekomServisleri"
        Me.chk_Rapor3_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_TelekomServisleri.TabIndex = 7
        Me.chk_Rapor3_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor3_MesajServisleri
        '
        Me.chk_Rapor3_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Rapor3_MesajServisleri.Name = "chk_Rapor3_MesajServisleri"
        Me.chk_Rapor3_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_MesajServisleri.TabIndex = 6
        Me.chk_Rapor3_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor3_ISPServisleri
        '
        Me.chk_Rapor3_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Rapor3_ISPServisleri.Name = "chk_Rapor3_ISPServisleri"
        Me.chk_Rapor3_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_ISPServisleri.TabIndex = 5
        Me.chk_Rapor3_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor3_UcretsizServisler
        '
        Me.chk_Rapor3_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Rapor3_UcretsizServisler.Name = "chk_Rapor3_UcretsizServisler"
        Me.chk_Rapor3_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_UcretsizServisler.TabIndex = 4
        Me.chk_Rapor3_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor3_CepTelefonu
        '
        Me.chk_Rapor3_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Rapor3_CepTelefonu.Name = "chk_Rapor3_CepTelefonu"
        Me.chk_Rapor3_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_CepTelefonu.TabIndex = 3
        Me.chk_Rapor3_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor3_Milletlerarasi
        '
        Me.chk_Rapor3_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Rapor3_Milletlerarasi.Name = "chk_Rapor3_Milletlerarasi"
        Me.chk_Rapor3_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_Milletlerarasi.TabIndex = 2
        Me.chk_Rapor3_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor3_Sehirlerarasi
        '
        Me.chk_Rapor3_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Rapor3_Sehirlerarasi.Name = "chk_Rapor3_Sehirlerarasi"
        Me.chk_Rapor3_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_Sehirlerarasi.TabIndex = 1
        Me.chk_Rapor3_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor3_Sehirici
        '
        Me.chk_Rapor3_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Rapor3_Sehirici.Name = "chk_Rapor3_Sehirici"
        Me.chk_Rapor3_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor3_Sehirici.TabIndex = 0
        Me.chk_Rapor3_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor3_RaporAl
        '
        Me.btn_Genel_Rapor3_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Genel_Rapor3_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Genel_Rapor3_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Genel_Rapor3_RaporAl.Location = New System.Drawing.Point(60, 308)
        Me.btn_Genel_Rapor3_RaporAl.Name = "btn_Genel_Rapor3_RaporAl"
        Me.btn_Genel_Rapor3_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Genel_Rapor3_RaporAl.TabIndex = 11
        Me.btn_Genel_Rapor3_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor3_TarihAraligi
        '
        Me.grb_Rapor3_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Rapor3_Tarih2)
        Me.grb_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Rapor3_Tarih1)
        Me.grb_Rapor3_TarihAraligi.Location = New System.Drawing.Point(8, 6)
        Me.grb_Rapor3_TarihAraligi.Name = "grb_Rapor3_TarihAraligi"
        Me.grb_Rapor3_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor3_TarihAraligi.TabIndex = 10
        Me.grb_Rapor3_TarihAraligi.TabStop = False
        Me.grb_Rapor3_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor3_Tarih2
        '
        Me.dtp_Rapor3_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor3_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Rapor3_Tarih2.Name = "dtp_Rapor3_Tarih2"
        Me.dtp_Rapor3_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor3_Tarih2.TabIndex = 1
        '
        'dtp_Rapor3_Tarih1
        '
        Me.dtp_Rapor3_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor3_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Rapor3_Tarih1.Name = "dtp_Rapor3_Tarih1"
        Me.dtp_Rapor3_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor3_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM03
        '
        Me.lbl_Genel_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Genel_SM03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Genel_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Genel_SM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Genel_SM03.ForeColor = System.Drawing.Color.White
        Me.lbl_Genel_SM03.Image = CType(resources.GetObject("lbl_Genel_SM03.Image"), System.Drawing.Image)
        Me.lbl_Genel_SM03.Location = New System.Drawing.Point(0, 737)
        Me.lbl_Genel_SM03.Name = "lbl_Genel_SM03"
        Me.lbl_Genel_SM03.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Genel_SM03.TabIndex = 59
        Me.lbl_Genel_SM03.Tag = "3"
        Me.lbl_Genel_SM03.Text = " Ortalama Süre Raporu"
        Me.lbl_Genel_SM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM02
        '
        Me.pnl_Genel_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Genel_SM02.Controls.Add(Me.grb_Rapor2_AramaYonu)
        Me.pnl_Genel_SM02.Controls.Add(Me.grb_Rapor2_AramaTipi)
        Me.pnl_Genel_SM02.Controls.Add(Me.btn_Genel_Rapor2_RaporAl)
        Me.pnl_Genel_SM02.Controls.Add(Me.grb_Rapor2_TarihAraligi)
        Me.pnl_Genel_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Genel_SM02.Location = New System.Drawing.Point(0, 399)
        Me.pnl_Genel_SM02.Name = "pnl_Genel_SM02"
        Me.pnl_Genel_SM02.Size = New System.Drawing.Size(180, 338)
        Me.pnl_Genel_SM02.TabIndex = 58
        '
        'grb_Rapor2_AramaYonu
        '
        Me.grb_Rapor2_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor2_AramaYonu.Controls.Add(Me.rad_Rapor2_YonIcdis)
        Me.grb_Rapor2_AramaYonu.Controls.Add(Me.rad_Rapor2_YonIc)
        Me.grb_Rapor2_AramaYonu.Controls.Add(Me.rad_Rapor2_YonDis)
        Me.grb_Rapor2_AramaYonu.Location = New System.Drawing.Point(8, 78)
        Me.grb_Rapor2_AramaYonu.Name = "grb_Rapor2_AramaYonu"
        Me.grb_Rapor2_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor2_AramaYonu.TabIndex = 9
        Me.grb_Rapor2_AramaYonu.TabStop = False
        Me.grb_Rapor2_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor2_YonIcdis
        '
        Me.rad_Rapor2_YonIcdis.Checked = True
        Me.rad_Rapor2_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Rapor2_YonIcdis.Name = "rad_Rapor2_YonIcdis"
        Me.rad_Rapor2_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor2_YonIcdis.TabIndex = 0
        Me.rad_Rapor2_YonIcdis.TabStop = True
        Me.rad_Rapor2_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor2_YonIc
        '
        Me.rad_Rapor2_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Rapor2_YonIc.Name = "rad_Rapor2_YonIc"
        Me.rad_Rapor2_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor2_YonIc.TabIndex = 1
        Me.rad_Rapor2_YonIc.Text = "Gelen"
        '
        'rad_Rapor2_YonDis
        '
        Me.rad_Rapor2_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Rapor2_YonDis.Name = "rad_Rapor2_YonDis"
        Me.rad_Rapor2_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor2_YonDis.TabIndex = 2
        Me.rad_Rapor2_YonDis.Text = "Giden"
        '
        'grb_Rapor2_AramaTipi
        '
        Me.grb_Rapor2_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_TelekomServisleri)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_MesajServisleri)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_ISPServisleri)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_UcretsizServisler)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_CepTelefonu)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_Milletlerarasi)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_Sehirlerarasi)
        Me.grb_Rapor2_AramaTipi.Controls.Add(Me.chk_Rapor2_Sehirici)
        Me.grb_Rapor2_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Rapor2_AramaTipi.Name = "grb_Rapor2_AramaTipi"
        Me.grb_Rapor2_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Rapor2_AramaTipi.TabIndex = 8
        Me.grb_Rapor2_AramaTipi.TabStop = False
        Me.grb_Rapor2_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor2_TelekomServisleri
        '
        Me.chk_Rapor2_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Rapor2_TelekomServisleri.Name = "chk_Rapor2_TelekomServisleri"
        Me.chk_Rapor2_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_TelekomServisleri.TabIndex = 7
        Me.chk_Rapor2_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor2_MesajServisleri
        '
        Me.chk_Rapor2_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Rapor2_MesajServisleri.Name = "chk_Rapor2_MesajServisleri"
        Me.chk_Rapor2_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_MesajServisleri.TabIndex = 6
        Me.chk_Rapor2_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor2_ISPServisleri
        '
        Me.chk_Rapor2_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Rapor2_ISPServisleri.Name = "chk_Rapor2_ISPServisleri"
        Me.chk_Rapor2_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_ISPServisleri.TabIndex = 5
        Me.chk_Rapor2_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor2_UcretsizServisler
        '
        Me.chk_Rapor2_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Rapor2_UcretsizServisler.Name = "chk_Rapor2_UcretsizServisler"
        Me.chk_Rapor2_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_UcretsizServisler.TabIndex = 4
        Me.chk_Rapor2_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor2_CepTelefonu
        '
        Me.chk_Rapor2_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Rapor2_CepTelefonu.Name = "chk_Rapor2_CepTelefonu"
        Me.chk_Rapor2_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_CepTelefonu.TabIndex = 3
        Me.chk_Rapor2_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor2_Milletlerarasi
        '
        Me.chk_Rapor2_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Rapor2_Milletlerarasi.Name = "chk_Rapor2_Milletlerarasi"
        Me.chk_Rapor2_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_Milletlerarasi.TabIndex = 2
        Me.chk_Rapor2_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor2_Sehirlerarasi
        '
        Me.chk_Rapor2_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Rapor2_Sehirlerarasi.Name = "chk_Rapor2_Sehirlerarasi"
        Me.chk_Rapor2_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_Sehirlerarasi.TabIndex = 1
        Me.chk_Rapor2_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor2_Sehirici
        '
        Me.chk_Rapor2_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Rapor2_Sehirici.Name = "chk_Rapor2_Sehirici"
        Me.chk_Rapor2_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor2_Sehirici.TabIndex = 0
        Me.chk_Rapor2_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor2_RaporAl
        '
        Me.btn_Genel_Rapor2_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Genel_Rapor2_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Genel_Rapor2_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Genel_Rapor2_RaporAl.Location = New System.Drawing.Point(60, 308)
        Me.btn_Genel_Rapor2_RaporAl.Name = "btn_Genel_Rapor2_RaporAl"
        Me.btn_Genel_Rapor2_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Genel_Rapor2_RaporAl.TabIndex = 7
        Me.btn_Genel_Rapor2_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor2_TarihAraligi
        '
        Me.grb_Rapor2_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Rapor2_Tarih2)
        Me.grb_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Rapor2_Tarih1)
        Me.grb_Rapor2_TarihAraligi.Location = New System.Drawing.Point(8, 6)
        Me.grb_Rapor2_TarihAraligi.Name = "grb_Rapor2_TarihAraligi"
        Me.grb_Rapor2_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor2_TarihAraligi.TabIndex = 6
        Me.grb_Rapor2_TarihAraligi.TabStop = False
        Me.grb_Rapor2_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor2_Tarih2
        '
        Me.dtp_Rapor2_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor2_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Rapor2_Tarih2.Name = "dtp_Rapor2_Tarih2"
        Me.dtp_Rapor2_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor2_Tarih2.TabIndex = 1
        '
        'dtp_Rapor2_Tarih1
        '
        Me.dtp_Rapor2_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor2_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Rapor2_Tarih1.Name = "dtp_Rapor2_Tarih1"
        Me.dtp_Rapor2_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor2_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM02
        '
        Me.lbl_Genel_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Genel_SM02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Genel_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Genel_SM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Genel_SM02.ForeColor = System.Drawing.Color.White
        Me.lbl_Genel_SM02.Image = CType(resources.GetObject("lbl_Genel_SM02.Image"), System.Drawing.Image)
        Me.lbl_Genel_SM02.Location = New System.Drawing.Point(0, 375)
        Me.lbl_Genel_SM02.Name = "lbl_Genel_SM02"
        Me.lbl_Genel_SM02.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Genel_SM02.TabIndex = 57
        Me.lbl_Genel_SM02.Tag = "2"
        Me.lbl_Genel_SM02.Text = " Süre Raporu"
        Me.lbl_Genel_SM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM01
        '
        Me.pnl_Genel_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Genel_SM01.Controls.Add(Me.grb_Rapor1_AramaYonu)
        Me.pnl_Genel_SM01.Controls.Add(Me.grb_Rapor1_AramaTipi)
        Me.pnl_Genel_SM01.Controls.Add(Me.btn_Genel_Rapor1_RaporAl)
        Me.pnl_Genel_SM01.Controls.Add(Me.grb_Rapor1_TarihAraligi)
        Me.pnl_Genel_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Genel_SM01.Location = New System.Drawing.Point(0, 37)
        Me.pnl_Genel_SM01.Name = "pnl_Genel_SM01"
        Me.pnl_Genel_SM01.Size = New System.Drawing.Size(180, 338)
        Me.pnl_Genel_SM01.TabIndex = 56
        '
        'grb_Rapor1_AramaYonu
        '
        Me.grb_Rapor1_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor1_AramaYonu.Controls.Add(Me.rad_Rapor1_YonIcdis)
        Me.grb_Rapor1_AramaYonu.Controls.Add(Me.rad_Rapor1_YonIc)
        Me.grb_Rapor1_AramaYonu.Controls.Add(Me.rad_Rapor1_YonDis)
        Me.grb_Rapor1_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Rapor1_AramaYonu.Name = "grb_Rapor1_AramaYonu"
        Me.grb_Rapor1_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor1_AramaYonu.TabIndex = 5
        Me.grb_Rapor1_AramaYonu.TabStop = False
        Me.grb_Rapor1_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor1_YonIcdis
        '
        Me.rad_Rapor1_YonIcdis.Checked = True
        Me.rad_Rapor1_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Rapor1_YonIcdis.Name = "rad_Rapor1_YonIcdis"
        Me.rad_Rapor1_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor1_YonIcdis.TabIndex = 0
        Me.rad_Rapor1_YonIcdis.TabStop = True
        Me.rad_Rapor1_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor1_YonIc
        '
        Me.rad_Rapor1_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Rapor1_YonIc.Name = "rad_Rapor1_YonIc"
        Me.rad_Rapor1_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor1_YonIc.TabIndex = 1
        Me.rad_Rapor1_YonIc.Text = "Gelen"
        '
        'rad_Rapor1_YonDis
        '
        Me.rad_Rapor1_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Rapor1_YonDis.Name = "rad_Rapor1_YonDis"
        Me.rad_Rapor1_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Rapor1_YonDis.TabIndex = 2
        Me.rad_Rapor1_YonDis.Text = "Giden"
        '
        'grb_Rapor1_AramaTipi
        '
        Me.grb_Rapor1_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_TelekomServisleri)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_MesajServisleri)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_ISPServisleri)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_UcretsizServisler)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_CepTelefonu)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_Milletlerarasi)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_Sehirlerarasi)
        Me.grb_Rapor1_AramaTipi.Controls.Add(Me.chk_Rapor1_Sehirici)
        Me.grb_Rapor1_AramaTipi.Location = New System.Drawing.Point(8, 146)
        Me.grb_Rapor1_AramaTipi.Name = "grb_Rapor1_AramaTipi"
        Me.grb_Rapor1_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Rapor1_AramaTipi.TabIndex = 4
        Me.grb_Rapor1_AramaTipi.TabStop = False
        Me.grb_Rapor1_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor1_TelekomServisleri
        '
        Me.chk_Rapor1_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Rapor1_TelekomServisleri.Name = "chk_Rapor1_TelekomServisleri"
        Me.chk_Rapor1_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_TelekomServisleri.TabIndex = 7
        Me.chk_Rapor1_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor1_MesajServisleri
        '
        Me.chk_Rapor1_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Rapor1_MesajServisleri.Name = "chk_Rapor1_MesajServisleri"
        Me.chk_Rapor1_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_MesajServisleri.TabIndex = 6
        Me.chk_Rapor1_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor1_ISPServisleri
        '
        Me.chk_Rapor1_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Rapor1_ISPServisleri.Name = "chk_Rapor1_ISPServisleri"
        Me.chk_Rapor1_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_ISPServisleri.TabIndex = 5
        Me.chk_Rapor1_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor1_UcretsizServisler
        '
        Me.chk_Rapor1_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Rapor1_UcretsizServisler.Name = "chk_Rapor1_UcretsizServisler"
        Me.chk_Rapor1_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_UcretsizServisler.TabIndex = 4
        Me.chk_Rapor1_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor1_CepTelefonu
        '
        Me.chk_Rapor1_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Rapor1_CepTelefonu.Name = "chk_Rapor1_CepTelefonu"
        Me.chk_Rapor1_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_CepTelefonu.TabIndex = 3
        Me.chk_Rapor1_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor1_Milletlerarasi
        '
        Me.chk_Rapor1_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Rapor1_Milletlerarasi.Name = "chk_Rapor1_Milletlerarasi"
        Me.chk_Rapor1_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_Milletlerarasi.TabIndex = 2
        Me.chk_Rapor1_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor1_Sehirlerarasi
        '
        Me.chk_Rapor1_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Rapor1_Sehirlerarasi.Name = "chk_Rapor1_Sehirlerarasi"
        Me.chk_Rapor1_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_Sehirlerarasi.TabIndex = 1
        Me.chk_Rapor1_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor1_Sehirici
        '
        Me.chk_Rapor1_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Rapor1_Sehirici.Name = "chk_Rapor1_Sehirici"
        Me.chk_Rapor1_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Rapor1_Sehirici.TabIndex = 0
        Me.chk_Rapor1_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor1_RaporAl
        '
        Me.btn_Genel_Rapor1_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Genel_Rapor1_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Genel_Rapor1_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Genel_Rapor1_RaporAl.Location = New System.Drawing.Point(60, 306)
        Me.btn_Genel_Rapor1_RaporAl.Name = "btn_Genel_Rapor1_RaporAl"
        Me.btn_Genel_Rapor1_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Genel_Rapor1_RaporAl.TabIndex = 2
        Me.btn_Genel_Rapor1_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor1_TarihAraligi
        '
        Me.grb_Rapor1_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Rapor1_Tarih2)
        Me.grb_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Rapor1_Tarih1)
        Me.grb_Rapor1_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Rapor1_TarihAraligi.Name = "grb_Rapor1_TarihAraligi"
        Me.grb_Rapor1_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Rapor1_TarihAraligi.TabIndex = 0
        Me.grb_Rapor1_TarihAraligi.TabStop = False
        Me.grb_Rapor1_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor1_Tarih2
        '
        Me.dtp_Rapor1_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor1_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Rapor1_Tarih2.Name = "dtp_Rapor1_Tarih2"
        Me.dtp_Rapor1_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor1_Tarih2.TabIndex = 1
        '
        'dtp_Rapor1_Tarih1
        '
        Me.dtp_Rapor1_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Rapor1_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Rapor1_Tarih1.Name = "dtp_Rapor1_Tarih1"
        Me.dtp_Rapor1_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Rapor1_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM01
        '
        Me.lbl_Genel_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Genel_SM01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Genel_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Genel_SM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Genel_SM01.ForeColor = System.Drawing.Color.White
        Me.lbl_Genel_SM01.Image = CType(resources.GetObject("lbl_Genel_SM01.Image"), System.Drawing.Image)
        Me.lbl_Genel_SM01.Location = New System.Drawing.Point(0, 13)
        Me.lbl_Genel_SM01.Name = "lbl_Genel_SM01"
        Me.lbl_Genel_SM01.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Genel_SM01.TabIndex = 55
        Me.lbl_Genel_SM01.Tag = "1"
        Me.lbl_Genel_SM01.Text = " Ücret Raporu"
        Me.lbl_Genel_SM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Genel_SM_Top
        '
        Me.lbl_Genel_SM_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Genel_SM_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Genel_SM_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Genel_SM_Top.ForeColor = System.Drawing.Color.White
        Me.lbl_Genel_SM_Top.Image = CType(resources.GetObject("lbl_Genel_SM_Top.Image"), System.Drawing.Image)
        Me.lbl_Genel_SM_Top.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Genel_SM_Top.Name = "lbl_Genel_SM_Top"
        Me.lbl_Genel_SM_Top.Size = New System.Drawing.Size(180, 13)
        Me.lbl_Genel_SM_Top.TabIndex = 0
        Me.lbl_Genel_SM_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Kullanicilar
        '
        Me.pnl_Kullanicilar.AutoScroll = True
        Me.pnl_Kullanicilar.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_Kullanicilar.BackColor = System.Drawing.Color.White
        Me.pnl_Kullanicilar.Controls.Add(Me.pnl_Kullanicilar_Bottom)
        Me.pnl_Kullanicilar.Controls.Add(Me.pnl_Kullanicilar_Top)
        Me.pnl_Kullanicilar.Controls.Add(Me.pnl_Kullanicilar_SlideMenu)
        Me.pnl_Kullanicilar.Location = New System.Drawing.Point(120, 368)
        Me.pnl_Kullanicilar.Name = "pnl_Kullanicilar"
        Me.pnl_Kullanicilar.Size = New System.Drawing.Size(608, 48)
        Me.pnl_Kullanicilar.TabIndex = 29
        Me.pnl_Kullanicilar.Tag = "Kullanıcılar"
        '
        'pnl_Kullanicilar_Bottom
        '
        Me.pnl_Kullanicilar_Bottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Kullanicilar_Bottom.Location = New System.Drawing.Point(0, 334)
        Me.pnl_Kullanicilar_Bottom.Name = "pnl_Kullanicilar_Bottom"
        Me.pnl_Kullanicilar_Bottom.Size = New System.Drawing.Size(700, 40)
        Me.pnl_Kullanicilar_Bottom.TabIndex = 28
        '
        'pnl_Kullanicilar_Top
        '
        Me.pnl_Kullanicilar_Top.AutoScroll = True
        Me.pnl_Kullanicilar_Top.AutoScrollMinSize = New System.Drawing.Size(700, 0)
        Me.pnl_Kullanicilar_Top.Controls.Add(Me.pnl_Kullanicilar_KullaniciBorder)
        Me.pnl_Kullanicilar_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Kullanicilar_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Kullanicilar_Top.Name = "pnl_Kullanicilar_Top"
        Me.pnl_Kullanicilar_Top.Size = New System.Drawing.Size(700, 334)
        Me.pnl_Kullanicilar_Top.TabIndex = 27
        '
        'pnl_Kullanicilar_KullaniciBorder
        '
        Me.pnl_Kullanicilar_KullaniciBorder.Controls.Add(Me.Panel11)
        Me.pnl_Kullanicilar_KullaniciBorder.Controls.Add(Me.Panel28)
        Me.pnl_Kullanicilar_KullaniciBorder.Controls.Add(Me.Panel29)
        Me.pnl_Kullanicilar_KullaniciBorder.Controls.Add(Me.Panel30)
        Me.pnl_Kullanicilar_KullaniciBorder.Location = New System.Drawing.Point(12, 12)
        Me.pnl_Kullanicilar_KullaniciBorder.Name = "pnl_Kullanicilar_KullaniciBorder"
        Me.pnl_Kullanicilar_KullaniciBorder.Size = New System.Drawing.Size(688, 310)
        Me.pnl_Kullanicilar_KullaniciBorder.TabIndex = 25
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel22)
        Me.Panel11.Controls.Add(Me.Panel26)
        Me.Panel11.Controls.Add(Me.Panel27)
        Me.Panel11.Controls.Add(Me.mct_Kullanicilar_Kullanici)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 35)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(688, 260)
        Me.Panel11.TabIndex = 3
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Panel22.Controls.Add(Me.pnl_Kullanicilar_KullaniciInfoArea)
        Me.Panel22.Controls.Add(Me.Panel24)
        Me.Panel22.Controls.Add(Me.Panel25)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel22.Location = New System.Drawing.Point(496, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(178, 260)
        Me.Panel22.TabIndex = 2
        '
        'pnl_Kullanicilar_KullaniciInfoArea
        '
        Me.pnl_Kullanicilar_KullaniciInfoArea.Controls.Add(Me.lbl_Kullanicilar_KullaniciInfo)
        Me.pnl_Kullanicilar_KullaniciInfoArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Kullanicilar_KullaniciInfoArea.DockPadding.All = 5
        Me.pnl_Kullanicilar_KullaniciInfoArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.pnl_Kullanicilar_KullaniciInfoArea.Location = New System.Drawing.Point(0, 78)
        Me.pnl_Kullanicilar_KullaniciInfoArea.Name = "pnl_Kullanicilar_KullaniciInfoArea"
        Me.pnl_Kullanicilar_KullaniciInfoArea.Size = New System.Drawing.Size(178, 155)
        Me.pnl_Kullanicilar_KullaniciInfoArea.TabIndex = 4
        '
        'lbl_Kullanicilar_KullaniciInfo
        '
        Me.lbl_Kullanicilar_KullaniciInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_KullaniciInfo.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_KullaniciInfo.Location = New System.Drawing.Point(4, 0)
        Me.lbl_Kullanicilar_KullaniciInfo.Name = "lbl_Kullanicilar_KullaniciInfo"
        Me.lbl_Kullanicilar_KullaniciInfo.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Kullanicilar_KullaniciInfo.TabIndex = 0
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.PictureBox27)
        Me.Panel24.Controls.Add(Me.lbl_Kullanicilar_KullaniciInfoScrollDown)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel24.Location = New System.Drawing.Point(0, 233)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(178, 27)
        Me.Panel24.TabIndex = 3
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(178, 2)
        Me.PictureBox27.TabIndex = 21
        Me.PictureBox27.TabStop = False
        '
        'lbl_Kullanicilar_KullaniciInfoScrollDown
        '
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.Image = CType(resources.GetObject("lbl_Kullanicilar_KullaniciInfoScrollDown.Image"), System.Drawing.Image)
    End Sub

End Class
