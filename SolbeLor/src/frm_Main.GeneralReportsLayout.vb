Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Imports System.Data.Odbc

Imports RensaNix


Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'lbl_Genel_SM10
        '
        lbl_Genel_SM10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM09
        '
        pnl_Genel_SM09.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        pnl_Genel_SM09.Controls.Add(grb_Rapor9_AramaYonu)
        pnl_Genel_SM09.Controls.Add(grb_Rapor9_TarihAraligi)
        pnl_Genel_SM09.Controls.Add(btn_Genel_Rapor9_RaporAl)
        pnl_Genel_SM09.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_SM09.Location = New System.Drawing.Point(0, 2885)
        pnl_Genel_SM09.Name = "pnl_Genel_SM09"
        pnl_Genel_SM09.Size = New System.Drawing.Size(180, 182)
        pnl_Genel_SM09.TabIndex = 72
        '
        'grb_Rapor9_AramaYonu
        '
        grb_Rapor9_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor9_AramaYonu.Controls.Add(rad_Rapor9_YonIcdis)
        grb_Rapor9_AramaYonu.Controls.Add(rad_Rapor9_YonIc)
        grb_Rapor9_AramaYonu.Controls.Add(rad_Rapor9_YonDis)
        grb_Rapor9_AramaYonu.Location = New System.Drawing.Point(8, 78)
        grb_Rapor9_AramaYonu.Name = "grb_Rapor9_AramaYonu"
        grb_Rapor9_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor9_AramaYonu.TabIndex = 26
        grb_Rapor9_AramaYonu.TabStop = False
        grb_Rapor9_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor9_YonIcdis
        '
        rad_Rapor9_YonIcdis.Checked = True
        rad_Rapor9_YonIcdis.Location = New System.Drawing.Point(8, 16)
        rad_Rapor9_YonIcdis.Name = "rad_Rapor9_YonIcdis"
        rad_Rapor9_YonIcdis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor9_YonIcdis.TabIndex = 0
        rad_Rapor9_YonIcdis.TabStop = True
        rad_Rapor9_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor9_YonIc
        '
        rad_Rapor9_YonIc.Location = New System.Drawing.Point(8, 32)
        rad_Rapor9_YonIc.Name = "rad_Rapor9_YonIc"
        rad_Rapor9_YonIc.Size = New System.Drawing.Size(149, 16)
        rad_Rapor9_YonIc.TabIndex = 1
        rad_Rapor9_YonIc.Text = "Gelen"
        '
        'rad_Rapor9_YonDis
        '
        rad_Rapor9_YonDis.Location = New System.Drawing.Point(8, 48)
        rad_Rapor9_YonDis.Name = "rad_Rapor9_YonDis"
        rad_Rapor9_YonDis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor9_YonDis.TabIndex = 2
        rad_Rapor9_YonDis.Text = "Giden"
        '
        'grb_Rapor9_TarihAraligi
        '
        grb_Rapor9_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor9_TarihAraligi.Controls.Add(dtp_Rapor9_Tarih2)
        grb_Rapor9_TarihAraligi.Controls.Add(dtp_Rapor9_Tarih1)
        grb_Rapor9_TarihAraligi.Location = New System.Drawing.Point(8, 6)
        grb_Rapor9_TarihAraligi.Name = "grb_Rapor9_TarihAraligi"
        grb_Rapor9_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor9_TarihAraligi.TabIndex = 25
        grb_Rapor9_TarihAraligi.TabStop = False
        grb_Rapor9_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor9_Tarih2
        '
        dtp_Rapor9_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor9_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Rapor9_Tarih2.Name = "dtp_Rapor9_Tarih2"
        dtp_Rapor9_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor9_Tarih2.TabIndex = 1
        '
        'dtp_Rapor9_Tarih1
        '
        dtp_Rapor9_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor9_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Rapor9_Tarih1.Name = "dtp_Rapor9_Tarih1"
        dtp_Rapor9_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor9_Tarih1.TabIndex = 0
        '
        'btn_Genel_Rapor9_RaporAl
        '
        btn_Genel_Rapor9_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        btn_Genel_Rapor9_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        btn_Genel_Rapor9_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Genel_Rapor9_RaporAl.Location = New System.Drawing.Point(60, 152)
        btn_Genel_Rapor9_RaporAl.Name = "btn_Genel_Rapor9_RaporAl"
        btn_Genel_Rapor9_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Genel_Rapor9_RaporAl.TabIndex = 24
        btn_Genel_Rapor9_RaporAl.Text = "Raporu Hazırla"
        '
        'lbl_Genel_SM09
        '
        lbl_Genel_SM09.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        lbl_Genel_SM09.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_SM09.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Genel_SM09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_SM09.ForeColor = System.Drawing.Color.White
        lbl_Genel_SM09.Image = CType(resources.GetObject("lbl_Genel_SM09.Image"), System.Drawing.Image)
        lbl_Genel_SM09.Location = New System.Drawing.Point(0, 2861)
        lbl_Genel_SM09.Name = "lbl_Genel_SM09"
        lbl_Genel_SM09.Size = New System.Drawing.Size(180, 24)
        lbl_Genel_SM09.TabIndex = 71
        lbl_Genel_SM09.Tag = "9"
        lbl_Genel_SM09.Text = " Şehirlere Göre Dağılım Raporu"
        lbl_Genel_SM09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM08
        '
        pnl_Genel_SM08.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        pnl_Genel_SM08.Controls.Add(grb_Rapor8_AramaYonu)
        pnl_Genel_SM08.Controls.Add(grb_Rapor8_TarihAraligi)
        pnl_Genel_SM08.Controls.Add(btn_Genel_Rapor8_RaporAl)
        pnl_Genel_SM08.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_SM08.Location = New System.Drawing.Point(0, 2679)
        pnl_Genel_SM08.Name = "pnl_Genel_SM08"
        pnl_Genel_SM08.Size = New System.Drawing.Size(180, 182)
        pnl_Genel_SM08.TabIndex = cIntBannerHeight
        '
        'grb_Rapor8_AramaYonu
        '
        grb_Rapor8_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor8_AramaYonu.Controls.Add(rad_Rapor8_YonIcdis)
        grb_Rapor8_AramaYonu.Controls.Add(rad_Rapor8_YonIc)
        grb_Rapor8_AramaYonu.Controls.Add(rad_Rapor8_YonDis)
        grb_Rapor8_AramaYonu.Location = New System.Drawing.Point(8, 78)
        grb_Rapor8_AramaYonu.Name = "grb_Rapor8_AramaYonu"
        grb_Rapor8_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor8_AramaYonu.TabIndex = 23
        grb_Rapor8_AramaYonu.TabStop = False
        grb_Rapor8_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor8_YonIcdis
        '
        rad_Rapor8_YonIcdis.Checked = True
        rad_Rapor8_YonIcdis.Location = New System.Drawing.Point(8, 16)
        rad_Rapor8_YonIcdis.Name = "rad_Rapor8_YonIcdis"
        rad_Rapor8_YonIcdis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor8_YonIcdis.TabIndex = 0
        rad_Rapor8_YonIcdis.TabStop = True
        rad_Rapor8_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor8_YonIc
        '
        rad_Rapor8_YonIc.Location = New System.Drawing.Point(8, 32)
        rad_Rapor8_YonIc.Name = "rad_Rapor8_YonIc"
        rad_Rapor8_YonIc.Size = New System.Drawing.Size(149, 16)
        rad_Rapor8_YonIc.TabIndex = 1
        rad_Rapor8_YonIc.Text = "Gelen"
        '
        'rad_Rapor8_YonDis
        '
        rad_Rapor8_YonDis.Location = New System.Drawing.Point(8, 48)
        rad_Rapor8_YonDis.Name = "rad_Rapor8_YonDis"
        rad_Rapor8_YonDis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor8_YonDis.TabIndex = 2
        rad_Rapor8_YonDis.Text = "Giden"
        '
        'grb_Rapor8_TarihAraligi
        '
        grb_Rapor8_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor8_TarihAraligi.Controls.Add(dtp_Rapor8_Tarih2)
        grb_Rapor8_TarihAraligi.Controls.Add(dtp_Rapor8_Tarih1)
        grb_Rapor8_TarihAraligi.Location = New System.Drawing.Point(8, 6)
        grb_Rapor8_TarihAraligi.Name = "grb_Rapor8_TarihAraligi"
        grb_Rapor8_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor8_TarihAraligi.TabIndex = 22
        grb_Rapor8_TarihAraligi.TabStop = False
        grb_Rapor8_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor8_Tarih2
        '
        dtp_Rapor8_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor8_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Rapor8_Tarih2.Name = "dtp_Rapor8_Tarih2"
        dtp_Rapor8_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor8_Tarih2.TabIndex = 1
        '
        'dtp_Rapor8_Tarih1
        '
        dtp_Rapor8_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor8_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Rapor8_Tarih1.Name = "dtp_Rapor8_Tarih1"
        dtp_Rapor8_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor8_Tarih1.TabIndex = 0
        '
        'btn_Genel_Rapor8_RaporAl
        '
        btn_Genel_Rapor8_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        btn_Genel_Rapor8_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        btn_Genel_Rapor8_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Genel_Rapor8_RaporAl.Location = New System.Drawing.Point(60, 152)
        btn_Genel_Rapor8_RaporAl.Name = "btn_Genel_Rapor8_RaporAl"
        btn_Genel_Rapor8_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Genel_Rapor8_RaporAl.TabIndex = 20
        btn_Genel_Rapor8_RaporAl.Text = "Raporu Hazırla"
        '
        'lbl_Genel_SM08
        '
        lbl_Genel_SM08.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        lbl_Genel_SM08.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_SM08.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Genel_SM08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_SM08.ForeColor = System.Drawing.Color.White
        lbl_Genel_SM08.Image = CType(resources.GetObject("lbl_Genel_SM08.Image"), System.Drawing.Image)
        lbl_Genel_SM08.Location = New System.Drawing.Point(0, 2655)
        lbl_Genel_SM08.Name = "lbl_Genel_SM08"
        lbl_Genel_SM08.Size = New System.Drawing.Size(180, 24)
        lbl_Genel_SM08.TabIndex = 69
        lbl_Genel_SM08.Tag = "8"
        lbl_Genel_SM08.Text = " Arama Yönü Oran Raporu"
        lbl_Genel_SM08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM07
        '
        pnl_Genel_SM07.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        pnl_Genel_SM07.Controls.Add(grb_Rapor7_AramaYonu)
        pnl_Genel_SM07.Controls.Add(grb_Rapor7_AramaTipi)
        pnl_Genel_SM07.Controls.Add(btn_Genel_Rapor7_RaporAl)
        pnl_Genel_SM07.Controls.Add(grb_Rapor7_TarihAraligi)
        pnl_Genel_SM07.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_SM07.Location = New System.Drawing.Point(0, 2317)
        pnl_Genel_SM07.Name = "pnl_Genel_SM07"
        pnl_Genel_SM07.Size = New System.Drawing.Size(180, 338)
        pnl_Genel_SM07.TabIndex = 68
        '
        'grb_Rapor7_AramaYonu
        '
        grb_Rapor7_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor7_AramaYonu.Controls.Add(rad_Rapor7_YonIcdis)
        grb_Rapor7_AramaYonu.Controls.Add(rad_Rapor7_YonIc)
        grb_Rapor7_AramaYonu.Controls.Add(rad_Rapor7_YonDis)
        grb_Rapor7_AramaYonu.Location = New System.Drawing.Point(8, 78)
        grb_Rapor7_AramaYonu.Name = "grb_Rapor7_AramaYonu"
        grb_Rapor7_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor7_AramaYonu.TabIndex = 21
        grb_Rapor7_AramaYonu.TabStop = False
        grb_Rapor7_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor7_YonIcdis
        '
        rad_Rapor7_YonIcdis.Checked = True
        rad_Rapor7_YonIcdis.Location = New System.Drawing.Point(8, 16)
        rad_Rapor7_YonIcdis.Name = "rad_Rapor7_YonIcdis"
        rad_Rapor7_YonIcdis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor7_YonIcdis.TabIndex = 0
        rad_Rapor7_YonIcdis.TabStop = True
        rad_Rapor7_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor7_YonIc
        '
        rad_Rapor7_YonIc.Location = New System.Drawing.Point(8, 32)
        rad_Rapor7_YonIc.Name = "rad_Rapor7_YonIc"
        rad_Rapor7_YonIc.Size = New System.Drawing.Size(149, 16)
        rad_Rapor7_YonIc.TabIndex = 1
        rad_Rapor7_YonIc.Text = "Gelen"
        '
        'rad_Rapor7_YonDis
        '
        rad_Rapor7_YonDis.Location = New System.Drawing.Point(8, 48)
        rad_Rapor7_YonDis.Name = "rad_Rapor7_YonDis"
        rad_Rapor7_YonDis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor7_YonDis.TabIndex = 2
        rad_Rapor7_YonDis.Text = "Giden"
        '
        'grb_Rapor7_AramaTipi
        '
        grb_Rapor7_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_TelekomServisleri)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_MesajServisleri)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_ISPServisleri)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_UcretsizServisler)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_CepTelefonu)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_Milletlerarasi)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_Sehirlerarasi)
        grb_Rapor7_AramaTipi.Controls.Add(chk_Rapor7_Sehirici)
        grb_Rapor7_AramaTipi.Location = New System.Drawing.Point(8, 148)
        grb_Rapor7_AramaTipi.Name = "grb_Rapor7_AramaTipi"
        grb_Rapor7_AramaTipi.Size = New System.Drawing.Size(165, 156)
        grb_Rapor7_AramaTipi.TabIndex = 20
        grb_Rapor7_AramaTipi.TabStop = False
        grb_Rapor7_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor7_TelekomServisleri
        '
        chk_Rapor7_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        chk_Rapor7_TelekomServisleri.Name = "chk_Rapor7_TelekomServisleri"
        chk_Rapor7_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_TelekomServisleri.TabIndex = 7
        chk_Rapor7_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor7_MesajServisleri
        '
        chk_Rapor7_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        chk_Rapor7_MesajServisleri.Name = "chk_Rapor7_MesajServisleri"
        chk_Rapor7_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_MesajServisleri.TabIndex = 6
        chk_Rapor7_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor7_ISPServisleri
        '
        chk_Rapor7_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        chk_Rapor7_ISPServisleri.Name = "chk_Rapor7_ISPServisleri"
        chk_Rapor7_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_ISPServisleri.TabIndex = 5
        chk_Rapor7_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor7_UcretsizServisler
        '
        chk_Rapor7_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        chk_Rapor7_UcretsizServisler.Name = "chk_Rapor7_UcretsizServisler"
        chk_Rapor7_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_UcretsizServisler.TabIndex = 4
        chk_Rapor7_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor7_CepTelefonu
        '
        chk_Rapor7_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        chk_Rapor7_CepTelefonu.Name = "chk_Rapor7_CepTelefonu"
        chk_Rapor7_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_CepTelefonu.TabIndex = 3
        chk_Rapor7_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor7_Milletlerarasi
        '
        chk_Rapor7_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        chk_Rapor7_Milletlerarasi.Name = "chk_Rapor7_Milletlerarasi"
        chk_Rapor7_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_Milletlerarasi.TabIndex = 2
        chk_Rapor7_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor7_Sehirlerarasi
        '
        chk_Rapor7_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        chk_Rapor7_Sehirlerarasi.Name = "chk_Rapor7_Sehirlerarasi"
        chk_Rapor7_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_Sehirlerarasi.TabIndex = 1
        chk_Rapor7_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor7_Sehirici
        '
        chk_Rapor7_Sehirici.Location = New System.Drawing.Point(8, 16)
        chk_Rapor7_Sehirici.Name = "chk_Rapor7_Sehirici"
        chk_Rapor7_Sehirici.Size = New System.Drawing.Size(152, 20)
        chk_Rapor7_Sehirici.TabIndex = 0
        chk_Rapor7_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor7_RaporAl
        '
        btn_Genel_Rapor7_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        btn_Genel_Rapor7_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        btn_Genel_Rapor7_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Genel_Rapor7_RaporAl.Location = New System.Drawing.Point(60, 308)
        btn_Genel_Rapor7_RaporAl.Name = "btn_Genel_Rapor7_RaporAl"
        btn_Genel_Rapor7_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Genel_Rapor7_RaporAl.TabIndex = 19
        btn_Genel_Rapor7_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor7_TarihAraligi
        '
        grb_Rapor7_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor7_TarihAraligi.Controls.Add(dtp_Rapor7_Tarih2)
        grb_Rapor7_TarihAraligi.Controls.Add(dtp_Rapor7_Tarih1)
        grb_Rapor7_TarihAraligi.Location = New System.Drawing.Point(8, 6)
        grb_Rapor7_TarihAraligi.Name = "grb_Rapor7_TarihAraligi"
        grb_Rapor7_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor7_TarihAraligi.TabIndex = 18
        grb_Rapor7_TarihAraligi.TabStop = False
        grb_Rapor7_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor7_Tarih2
        '
        dtp_Rapor7_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor7_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Rapor7_Tarih2.Name = "dtp_Rapor7_Tarih2"
        dtp_Rapor7_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor7_Tarih2.TabIndex = 1
        '
        'dtp_Rapor7_Tarih1
        '
        dtp_Rapor7_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor7_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Rapor7_Tarih1.Name = "dtp_Rapor7_Tarih1"
        dtp_Rapor7_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor7_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM07
        '
        lbl_Genel_SM07.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        lbl_Genel_SM07.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_SM07.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Genel_SM07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_SM07.ForeColor = System.Drawing.Color.White
        lbl_Genel_SM07.Image = CType(resources.GetObject("lbl_Genel_SM07.Image"), System.Drawing.Image)
        lbl_Genel_SM07.Location = New System.Drawing.Point(0, 2293)
        lbl_Genel_SM07.Name = "lbl_Genel_SM07"
        lbl_Genel_SM07.Size = New System.Drawing.Size(180, 24)
        lbl_Genel_SM07.TabIndex = 67
        lbl_Genel_SM07.Tag = "7"
        lbl_Genel_SM07.Text = " Departman Raporu"
        lbl_Genel_SM07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM06
        '
        pnl_Genel_SM06.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        pnl_Genel_SM06.Controls.Add(grb_Rapor6_AramaYonu)
        pnl_Genel_SM06.Controls.Add(grb_Rapor6_AramaTipi)
        pnl_Genel_SM06.Controls.Add(btn_Genel_Rapor6_RaporAl)
        pnl_Genel_SM06.Controls.Add(grb_Rapor6_TarihAraligi)
        pnl_Genel_SM06.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_SM06.Location = New System.Drawing.Point(0, 1955)
        pnl_Genel_SM06.Name = "pnl_Genel_SM06"
        pnl_Genel_SM06.Size = New System.Drawing.Size(180, 338)
        pnl_Genel_SM06.TabIndex = 66
        '
        'grb_Rapor6_AramaYonu
        '
        grb_Rapor6_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor6_AramaYonu.Controls.Add(rad_Rapor6_YonIcdis)
        grb_Rapor6_AramaYonu.Controls.Add(rad_Rapor6_YonIc)
        grb_Rapor6_AramaYonu.Controls.Add(rad_Rapor6_YonDis)
        grb_Rapor6_AramaYonu.Location = New System.Drawing.Point(8, 78)
        grb_Rapor6_AramaYonu.Name = "grb_Rapor6_AramaYonu"
        grb_Rapor6_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor6_AramaYonu.TabIndex = 17
        grb_Rapor6_AramaYonu.TabStop = False
        grb_Rapor6_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor6_YonIcdis
        '
        rad_Rapor6_YonIcdis.Checked = True
        rad_Rapor6_YonIcdis.Location = New System.Drawing.Point(8, 16)
        rad_Rapor6_YonIcdis.Name = "rad_Rapor6_YonIcdis"
        rad_Rapor6_YonIcdis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor6_YonIcdis.TabIndex = 0
        rad_Rapor6_YonIcdis.TabStop = True
        rad_Rapor6_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor6_YonIc
        '
        rad_Rapor6_YonIc.Location = New System.Drawing.Point(8, 32)
        rad_Rapor6_YonIc.Name = "rad_Rapor6_YonIc"
        rad_Rapor6_YonIc.Size = New System.Drawing.Size(149, 16)
        rad_Rapor6_YonIc.TabIndex = 1
        rad_Rapor6_YonIc.Text = "Gelen"
        '
        'rad_Rapor6_YonDis
        '
        rad_Rapor6_YonDis.Location = New System.Drawing.Point(8, 48)
        rad_Rapor6_YonDis.Name = "rad_Rapor6_YonDis"
        rad_Rapor6_YonDis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor6_YonDis.TabIndex = 2
        rad_Rapor6_YonDis.Text = "Giden"
        '
        'grb_Rapor6_AramaTipi
        '
        grb_Rapor6_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_TelekomServisleri)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_MesajServisleri)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_ISPServisleri)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_UcretsizServisler)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_CepTelefonu)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_Milletlerarasi)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_Sehirlerarasi)
        grb_Rapor6_AramaTipi.Controls.Add(chk_Rapor6_Sehirici)
        grb_Rapor6_AramaTipi.Location = New System.Drawing.Point(8, 148)
        grb_Rapor6_AramaTipi.Name = "grb_Rapor6_AramaTipi"
        grb_Rapor6_AramaTipi.Size = New System.Drawing.Size(165, 156)
        grb_Rapor6_AramaTipi.TabIndex = 16
        grb_Rapor6_AramaTipi.TabStop = False
        grb_Rapor6_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor6_TelekomServisleri
        '
        chk_Rapor6_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        chk_Rapor6_TelekomServisleri.Name = "chk_Rapor6_TelekomServisleri"
        chk_Rapor6_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_TelekomServisleri.TabIndex = 7
        chk_Rapor6_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor6_MesajServisleri
        '
        chk_Rapor6_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        chk_Rapor6_MesajServisleri.Name = "chk_Rapor6_MesajServisleri"
        chk_Rapor6_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_MesajServisleri.TabIndex = 6
        chk_Rapor6_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor6_ISPServisleri
        '
        chk_Rapor6_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        chk_Rapor6_ISPServisleri.Name = "chk_Rapor6_ISPServisleri"
        chk_Rapor6_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_ISPServisleri.TabIndex = 5
        chk_Rapor6_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor6_UcretsizServisler
        '
        chk_Rapor6_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        chk_Rapor6_UcretsizServisler.Name = "chk_Rapor6_UcretsizServisler"
        chk_Rapor6_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_UcretsizServisler.TabIndex = 4
        chk_Rapor6_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor6_CepTelefonu
        '
        chk_Rapor6_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        chk_Rapor6_CepTelefonu.Name = "chk_Rapor6_CepTelefonu"
        chk_Rapor6_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_CepTelefonu.TabIndex = 3
        chk_Rapor6_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor6_Milletlerarasi
        '
        chk_Rapor6_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        chk_Rapor6_Milletlerarasi.Name = "chk_Rapor6_Milletlerarasi"
        chk_Rapor6_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_Milletlerarasi.TabIndex = 2
        chk_Rapor6_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor6_Sehirlerarasi
        '
        chk_Rapor6_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        chk_Rapor6_Sehirlerarasi.Name = "chk_Rapor6_Sehirlerarasi"
        chk_Rapor6_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_Sehirlerarasi.TabIndex = 1
        chk_Rapor6_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor6_Sehirici
        '
        chk_Rapor6_Sehirici.Location = New System.Drawing.Point(8, 16)
        chk_Rapor6_Sehirici.Name = "chk_Rapor6_Sehirici"
        chk_Rapor6_Sehirici.Size = New System.Drawing.Size(152, 20)
        chk_Rapor6_Sehirici.TabIndex = 0
        chk_Rapor6_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor6_RaporAl
        '
        btn_Genel_Rapor6_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        btn_Genel_Rapor6_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        btn_Genel_Rapor6_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Genel_Rapor6_RaporAl.Location = New System.Drawing.Point(60, 308)
        btn_Genel_Rapor6_RaporAl.Name = "btn_Genel_Rapor6_RaporAl"
        btn_Genel_Rapor6_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Genel_Rapor6_RaporAl.TabIndex = 15
        btn_Genel_Rapor6_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor6_TarihAraligi
        '
        grb_Rapor6_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor6_TarihAraligi.Controls.Add(dtp_Rapor6_Tarih2)
        grb_Rapor6_TarihAraligi.Controls.Add(dtp_Rapor6_Tarih1)
        grb_Rapor6_TarihAraligi.Location = New System.Drawing.Point(8, 6)
        grb_Rapor6_TarihAraligi.Name = "grb_Rapor6_TarihAraligi"
        grb_Rapor6_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor6_TarihAraligi.TabIndex = 14
        grb_Rapor6_TarihAraligi.TabStop = False
        grb_Rapor6_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor6_Tarih2
        '
        dtp_Rapor6_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor6_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Rapor6_Tarih2.Name = "dtp_Rapor6_Tarih2"
        dtp_Rapor6_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor6_Tarih2.TabIndex = 1
        '
        'dtp_Rapor6_Tarih1
        '
        dtp_Rapor6_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor6_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Rapor6_Tarih1.Name = "dtp_Rapor6_Tarih1"
        dtp_Rapor6_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor6_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM06
        '
        lbl_Genel_SM06.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        lbl_Genel_SM06.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_SM06.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Genel_SM06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_SM06.ForeColor = System.Drawing.Color.White
        lbl_Genel_SM06.Image = CType(resources.GetObject("lbl_Genel_SM06.Image"), System.Drawing.Image)
        lbl_Genel_SM06.Location = New System.Drawing.Point(0, 1931)
        lbl_Genel_SM06.Name = "lbl_Genel_SM06"
        lbl_Genel_SM06.Size = New System.Drawing.Size(180, 24)
        lbl_Genel_SM06.TabIndex = 65
        lbl_Genel_SM06.Tag = "6"
        lbl_Genel_SM06.Text = " Dış Hatlar Raporu"
        lbl_Genel_SM06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM05
        '
        pnl_Genel_SM05.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        pnl_Genel_SM05.Controls.Add(grb_Rapor5_AramaAdedi)
        pnl_Genel_SM05.Controls.Add(grb_Rapor5_AramaYonu)
        pnl_Genel_SM05.Controls.Add(grb_Rapor5_AramaTipi)
        pnl_Genel_SM05.Controls.Add(btn_Genel_Rapor5_RaporAl)
        pnl_Genel_SM05.Controls.Add(grb_Rapor5_TarihAraligi)
        pnl_Genel_SM05.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_SM05.Location = New System.Drawing.Point(0, 1539)
        pnl_Genel_SM05.Name = "pnl_Genel_SM05"
        pnl_Genel_SM05.Size = New System.Drawing.Size(180, 392)
        pnl_Genel_SM05.TabIndex = 64
        '
        'grb_Rapor5_AramaAdedi
        '
        grb_Rapor5_AramaAdedi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor5_AramaAdedi.Controls.Add(txt_Rapor5_AramaAdedi)
        grb_Rapor5_AramaAdedi.Location = New System.Drawing.Point(8, 304)
        grb_Rapor5_AramaAdedi.Name = "grb_Rapor5_AramaAdedi"
        grb_Rapor5_AramaAdedi.Size = New System.Drawing.Size(164, 52)
        grb_Rapor5_AramaAdedi.TabIndex = 19
        grb_Rapor5_AramaAdedi.TabStop = False
        grb_Rapor5_AramaAdedi.Text = "Arama Adedi"
        '
        'txt_Rapor5_AramaAdedi
        '
        txt_Rapor5_AramaAdedi.Location = New System.Drawing.Point(60, 20)
        txt_Rapor5_AramaAdedi.MaxLength = 3
        txt_Rapor5_AramaAdedi.Name = "txt_Rapor5_AramaAdedi"
        txt_Rapor5_AramaAdedi.Size = New System.Drawing.Size(48, 20)
        txt_Rapor5_AramaAdedi.TabIndex = 0
        txt_Rapor5_AramaAdedi.Text = "50"
        txt_Rapor5_AramaAdedi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grb_Rapor5_AramaYonu
        '
        grb_Rapor5_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor5_AramaYonu.Controls.Add(rad_Rapor5_YonIcdis)
        grb_Rapor5_AramaYonu.Controls.Add(rad_Rapor5_YonIc)
        grb_Rapor5_AramaYonu.Controls.Add(rad_Rapor5_YonDis)
        grb_Rapor5_AramaYonu.Location = New System.Drawing.Point(8, 76)
        grb_Rapor5_AramaYonu.Name = "grb_Rapor5_AramaYonu"
        grb_Rapor5_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor5_AramaYonu.TabIndex = 17
        grb_Rapor5_AramaYonu.TabStop = False
        grb_Rapor5_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor5_YonIcdis
        '
        rad_Rapor5_YonIcdis.Checked = True
        rad_Rapor5_YonIcdis.Location = New System.Drawing.Point(8, 16)
        rad_Rapor5_YonIcdis.Name = "rad_Rapor5_YonIcdis"
        rad_Rapor5_YonIcdis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor5_YonIcdis.TabIndex = 0
        rad_Rapor5_YonIcdis.TabStop = True
        rad_Rapor5_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Rapor5_YonIc
        '
        rad_Rapor5_YonIc.Location = New System.Drawing.Point(8, 32)
        rad_Rapor5_YonIc.Name = "rad_Rapor5_YonIc"
        rad_Rapor5_YonIc.Size = New System.Drawing.Size(149, 16)
        rad_Rapor5_YonIc.TabIndex = 1
        rad_Rapor5_YonIc.Text = "Gelen"
        '
        'rad_Rapor5_YonDis
        '
        rad_Rapor5_YonDis.Location = New System.Drawing.Point(8, 48)
        rad_Rapor5_YonDis.Name = "rad_Rapor5_YonDis"
        rad_Rapor5_YonDis.Size = New System.Drawing.Size(149, 16)
        rad_Rapor5_YonDis.TabIndex = 2
        rad_Rapor5_YonDis.Text = "Giden"
        '
        'grb_Rapor5_AramaTipi
        '
        grb_Rapor5_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_TelekomServisleri)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_MesajServisleri)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_ISPServisleri)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_UcretsizServisler)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_CepTelefonu)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_Milletlerarasi)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_Sehirlerarasi)
        grb_Rapor5_AramaTipi.Controls.Add(chk_Rapor5_Sehirici)
        grb_Rapor5_AramaTipi.Location = New System.Drawing.Point(8, 148)
        grb_Rapor5_AramaTipi.Name = "grb_Rapor5_AramaTipi"
        grb_Rapor5_AramaTipi.Size = New System.Drawing.Size(165, 156)
        grb_Rapor5_AramaTipi.TabIndex = 16
        grb_Rapor5_AramaTipi.TabStop = False
        grb_Rapor5_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Rapor5_TelekomServisleri
        '
        chk_Rapor5_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        chk_Rapor5_TelekomServisleri.Name = "chk_Rapor5_TelekomServisleri"
        chk_Rapor5_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_TelekomServisleri.TabIndex = 7
        chk_Rapor5_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Rapor5_MesajServisleri
        '
        chk_Rapor5_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        chk_Rapor5_MesajServisleri.Name = "chk_Rapor5_MesajServisleri"
        chk_Rapor5_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_MesajServisleri.TabIndex = 6
        chk_Rapor5_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Rapor5_ISPServisleri
        '
        chk_Rapor5_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        chk_Rapor5_ISPServisleri.Name = "chk_Rapor5_ISPServisleri"
        chk_Rapor5_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_ISPServisleri.TabIndex = 5
        chk_Rapor5_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Rapor5_UcretsizServisler
        '
        chk_Rapor5_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        chk_Rapor5_UcretsizServisler.Name = "chk_Rapor5_UcretsizServisler"
        chk_Rapor5_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_UcretsizServisler.TabIndex = 4
        chk_Rapor5_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Rapor5_CepTelefonu
        '
        chk_Rapor5_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        chk_Rapor5_CepTelefonu.Name = "chk_Rapor5_CepTelefonu"
        chk_Rapor5_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_CepTelefonu.TabIndex = 3
        chk_Rapor5_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Rapor5_Milletlerarasi
        '
        chk_Rapor5_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        chk_Rapor5_Milletlerarasi.Name = "chk_Rapor5_Milletlerarasi"
        chk_Rapor5_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_Milletlerarasi.TabIndex = 2
        chk_Rapor5_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Rapor5_Sehirlerarasi
        '
        chk_Rapor5_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        chk_Rapor5_Sehirlerarasi.Name = "chk_Rapor5_Sehirlerarasi"
        chk_Rapor5_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_Sehirlerarasi.TabIndex = 1
        chk_Rapor5_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Rapor5_Sehirici
        '
        chk_Rapor5_Sehirici.Location = New System.Drawing.Point(8, 16)
        chk_Rapor5_Sehirici.Name = "chk_Rapor5_Sehirici"
        chk_Rapor5_Sehirici.Size = New System.Drawing.Size(152, 20)
        chk_Rapor5_Sehirici.TabIndex = 0
        chk_Rapor5_Sehirici.Text = "Şehiriçi"
        '
        'btn_Genel_Rapor5_RaporAl
        '
        btn_Genel_Rapor5_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        btn_Genel_Rapor5_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        btn_Genel_Rapor5_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Genel_Rapor5_RaporAl.Location = New System.Drawing.Point(60, 360)
        btn_Genel_Rapor5_RaporAl.Name = "btn_Genel_Rapor5_RaporAl"
        btn_Genel_Rapor5_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Genel_Rapor5_RaporAl.TabIndex = 15
        btn_Genel_Rapor5_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Rapor5_TarihAraligi
        '
        grb_Rapor5_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor5_TarihAraligi.Controls.Add(dtp_Rapor5_Tarih2)
        grb_Rapor5_TarihAraligi.Controls.Add(dtp_Rapor5_Tarih1)
        grb_Rapor5_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        grb_Rapor5_TarihAraligi.Name = "grb_Rapor5_TarihAraligi"
        grb_Rapor5_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor5_TarihAraligi.TabIndex = 14
        grb_Rapor5_TarihAraligi.TabStop = False
        grb_Rapor5_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Rapor5_Tarih2
        '
        dtp_Rapor5_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor5_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Rapor5_Tarih2.Name = "dtp_Rapor5_Tarih2"
        dtp_Rapor5_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor5_Tarih2.TabIndex = 1
        '
        'dtp_Rapor5_Tarih1
        '
        dtp_Rapor5_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Rapor5_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Rapor5_Tarih1.Name = "dtp_Rapor5_Tarih1"
        dtp_Rapor5_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Rapor5_Tarih1.TabIndex = 0
        '
        'lbl_Genel_SM05
        '
        lbl_Genel_SM05.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        lbl_Genel_SM05.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_SM05.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Genel_SM05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_SM05.ForeColor = System.Drawing.Color.White
        lbl_Genel_SM05.Image = CType(resources.GetObject("lbl_Genel_SM05.Image"), System.Drawing.Image)
        lbl_Genel_SM05.Location = New System.Drawing.Point(0, 1515)
        lbl_Genel_SM05.Name = "lbl_Genel_SM05"
        lbl_Genel_SM05.Size = New System.Drawing.Size(180, 24)
        lbl_Genel_SM05.TabIndex = 63
        lbl_Genel_SM05.Tag = "5"
        lbl_Genel_SM05.Text = " En Pahalı Aramalar Raporu"
        lbl_Genel_SM05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Genel_SM04
        '
        pnl_Genel_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        pnl_Genel_SM04.Controls.Add(grb_Rapor4_AramaAdedi)
        pnl_Genel_SM04.Controls.Add(grb_Rapor4_AramaYonu)
        pnl_Genel_SM04.Controls.Add(grb_Rapor4_AramaTipi)
        pnl_Genel_SM04.Controls.Add(btn_Genel_Rapor4_RaporAl)
        pnl_Genel_SM04.Controls.Add(grb_Rapor4_TarihAraligi)
        pnl_Genel_SM04.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_SM04.Location = New System.Drawing.Point(0, 1123)
        pnl_Genel_SM04.Name = "pnl_Genel_SM04"
        pnl_Genel_SM04.Size = New System.Drawing.Size(180, 392)
        pnl_Genel_SM04.TabIndex = 62
        '
        'grb_Rapor4_AramaAdedi
        '
        grb_Rapor4_AramaAdedi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor4_AramaAdedi.Controls.Add(txt_Rapor4_AramaAdedi)
        grb_Rapor4_AramaAdedi.Location = New System.Drawing.Point(8, 304)
        grb_Rapor4_AramaAdedi.Name = "grb_Rapor4_AramaAdedi"
        grb_Rapor4_AramaAdedi.Size = New System.Drawing.Size(164, 52)
        grb_Rapor4_AramaAdedi.TabIndex = 18
        grb_Rapor4_AramaAdedi.TabStop = False
        grb_Rapor4_AramaAdedi.Text = "Arama Adedi"
        '
        'txt_Rapor4_AramaAdedi
        '
        txt_Rapor4_AramaAdedi.Location = New System.Drawing.Point(60, 20)
        txt_Rapor4_AramaAdedi.MaxLength = 3
        txt_Rapor4_AramaAdedi.Name = "txt_Rapor4_AramaAdedi"
        txt_Rapor4_AramaAdedi.Size = New System.Drawing.Size(48, 20)
        txt_Rapor4_AramaAdedi.TabIndex = 0
        txt_Rapor4_AramaAdedi.Text = "50"
        txt_Rapor4_AramaAdedi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grb_Rapor4_AramaYonu
        '
        grb_Rapor4_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        grb_Rapor4_AramaYonu.Controls.Add(rad_Rapor4_YonIcdis)
        grb_Rapor4_AramaYonu.Controls.Add(rad_Rapor4_YonIc)
        grb_Rapor4_AramaYonu.Controls.Add(rad_Rapor4_YonDis)
        grb_Rapor4_AramaYonu.Location = New System.Drawing.Point(8, 76)
        grb_Rapor4_AramaYonu.Name = "grb_Rapor4_AramaYonu"
        grb_Rapor4_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Rapor4_AramaYonu.TabIndex = 17
        grb_Rapor4_AramaYonu.TabStop = False
        grb_Rapor4_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Rapor4_YonIcdis
        '
        rad_Rapor4_YonIcdis.Checked = True
        rad_Rapor4_YonIcdis.Location = New System.Drawing.Point(8, 16)
    End Sub
End Class
