Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_MesajServisleri)
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_ISPServisleri)
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_UcretsizServisler)
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_CepTelefonu)
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_Milletlerarasi)
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_Sehirlerarasi)
        grb_Departmanlar_Rapor2_AramaTipi.Controls.Add(chk_Departmanlar_Rapor2_Sehirici)
        grb_Departmanlar_Rapor2_AramaTipi.Location = New System.Drawing.Point(8, 148)
        grb_Departmanlar_Rapor2_AramaTipi.Name = "grb_Departmanlar_Rapor2_AramaTipi"
        grb_Departmanlar_Rapor2_AramaTipi.Size = New System.Drawing.Size(165, 156)
        grb_Departmanlar_Rapor2_AramaTipi.TabIndex = 8
        grb_Departmanlar_Rapor2_AramaTipi.TabStop = False
        grb_Departmanlar_Rapor2_AramaTipi.Text = "Arama Tipi"
        chk_Departmanlar_Rapor2_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        chk_Departmanlar_Rapor2_TelekomServisleri.Name = "chk_Departmanlar_Rapor2_TelekomServisleri"
        chk_Departmanlar_Rapor2_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_TelekomServisleri.TabIndex = 7
        chk_Departmanlar_Rapor2_TelekomServisleri.Text = "Telekom Servisleri"
        chk_Departmanlar_Rapor2_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        chk_Departmanlar_Rapor2_MesajServisleri.Name = "chk_Departmanlar_Rapor2_MesajServisleri"
        chk_Departmanlar_Rapor2_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_MesajServisleri.TabIndex = 6
        chk_Departmanlar_Rapor2_MesajServisleri.Text = "Mesaj Servisleri"
        chk_Departmanlar_Rapor2_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        chk_Departmanlar_Rapor2_ISPServisleri.Name = "chk_Departmanlar_Rapor2_ISPServisleri"
        chk_Departmanlar_Rapor2_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_ISPServisleri.TabIndex = 5
        chk_Departmanlar_Rapor2_ISPServisleri.Text = "ISP Servisleri"
        chk_Departmanlar_Rapor2_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        chk_Departmanlar_Rapor2_UcretsizServisler.Name = "chk_Departmanlar_Rapor2_UcretsizServisler"
        chk_Departmanlar_Rapor2_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_UcretsizServisler.TabIndex = 4
        chk_Departmanlar_Rapor2_UcretsizServisler.Text = "Ücretsiz Servisler"
        chk_Departmanlar_Rapor2_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        chk_Departmanlar_Rapor2_CepTelefonu.Name = "chk_Departmanlar_Rapor2_CepTelefonu"
        chk_Departmanlar_Rapor2_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_CepTelefonu.TabIndex = 3
        chk_Departmanlar_Rapor2_CepTelefonu.Text = "Cep Telefonu"
        chk_Departmanlar_Rapor2_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        chk_Departmanlar_Rapor2_Milletlerarasi.Name = "chk_Departmanlar_Rapor2_Milletlerarasi"
        chk_Departmanlar_Rapor2_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_Milletlerarasi.TabIndex = 2
        chk_Departmanlar_Rapor2_Milletlerarasi.Text = "Milletlerarası"
        chk_Departmanlar_Rapor2_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        chk_Departmanlar_Rapor2_Sehirlerarasi.Name = "chk_Departmanlar_Rapor2_Sehirlerarasi"
        chk_Departmanlar_Rapor2_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_Sehirlerarasi.TabIndex = 1
        chk_Departmanlar_Rapor2_Sehirlerarasi.Text = "Şehirlerarası"
        chk_Departmanlar_Rapor2_Sehirici.Location = New System.Drawing.Point(8, 16)
        chk_Departmanlar_Rapor2_Sehirici.Name = "chk_Departmanlar_Rapor2_Sehirici"
        chk_Departmanlar_Rapor2_Sehirici.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor2_Sehirici.TabIndex = 0
        chk_Departmanlar_Rapor2_Sehirici.Text = "Şehiriçi"
        btn_Departmanlar_Rapor2_RaporAl.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        btn_Departmanlar_Rapor2_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        btn_Departmanlar_Rapor2_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Departmanlar_Rapor2_RaporAl.Location = New System.Drawing.Point(60, 434)
        btn_Departmanlar_Rapor2_RaporAl.Name = "btn_Departmanlar_Rapor2_RaporAl"
        btn_Departmanlar_Rapor2_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Departmanlar_Rapor2_RaporAl.TabIndex = 7
        btn_Departmanlar_Rapor2_RaporAl.Text = "Raporu Hazırla"
        grb_Departmanlar_Rapor2_TarihAraligi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        grb_Departmanlar_Rapor2_TarihAraligi.Controls.Add(dtp_Departmanlar_Rapor2_Tarih2)
        grb_Departmanlar_Rapor2_TarihAraligi.Controls.Add(dtp_Departmanlar_Rapor2_Tarih1)
        grb_Departmanlar_Rapor2_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        grb_Departmanlar_Rapor2_TarihAraligi.Name = "grb_Departmanlar_Rapor2_TarihAraligi"
        grb_Departmanlar_Rapor2_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Departmanlar_Rapor2_TarihAraligi.TabIndex = 6
        grb_Departmanlar_Rapor2_TarihAraligi.TabStop = False
        grb_Departmanlar_Rapor2_TarihAraligi.Text = "Tarih Aralığı"
        dtp_Departmanlar_Rapor2_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Departmanlar_Rapor2_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Departmanlar_Rapor2_Tarih2.Name = "dtp_Departmanlar_Rapor2_Tarih2"
        dtp_Departmanlar_Rapor2_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Departmanlar_Rapor2_Tarih2.TabIndex = 1
        dtp_Departmanlar_Rapor2_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Departmanlar_Rapor2_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Departmanlar_Rapor2_Tarih1.Name = "dtp_Departmanlar_Rapor2_Tarih1"
        dtp_Departmanlar_Rapor2_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Departmanlar_Rapor2_Tarih1.TabIndex = 0
        lbl_Departmanlar_SM02.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        lbl_Departmanlar_SM02.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Departmanlar_SM02.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Departmanlar_SM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Departmanlar_SM02.ForeColor = System.Drawing.Color.White
        lbl_Departmanlar_SM02.Image = CType(resources.GetObject("lbl_Departmanlar_SM02.Image"), System.Drawing.Image)
        lbl_Departmanlar_SM02.Location = New System.Drawing.Point(0, 501)
        lbl_Departmanlar_SM02.Name = "lbl_Departmanlar_SM02"
        lbl_Departmanlar_SM02.Size = New System.Drawing.Size(180, 24)
        lbl_Departmanlar_SM02.TabIndex = 60
        lbl_Departmanlar_SM02.Tag = "2"
        lbl_Departmanlar_SM02.Text = " Süre Raporu"
        lbl_Departmanlar_SM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        pnl_Departmanlar_SM01.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(200, Byte), CType(215, Byte))
        pnl_Departmanlar_SM01.Controls.Add(grb_Departmanlar_Rapor1_Departmanlar)
        pnl_Departmanlar_SM01.Controls.Add(grb_Departmanlar_Rapor1_AramaYonu)
        pnl_Departmanlar_SM01.Controls.Add(grb_Departmanlar_Rapor1_AramaTipi)
        pnl_Departmanlar_SM01.Controls.Add(btn_Departmanlar_Rapor1_RaporAl)
        pnl_Departmanlar_SM01.Controls.Add(grb_Departmanlar_Rapor1_TarihAraligi)
        pnl_Departmanlar_SM01.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Departmanlar_SM01.Location = New System.Drawing.Point(0, 37)
        pnl_Departmanlar_SM01.Name = "pnl_Departmanlar_SM01"
        pnl_Departmanlar_SM01.Size = New System.Drawing.Size(180, 464)
        pnl_Departmanlar_SM01.TabIndex = 59
        grb_Departmanlar_Rapor1_Departmanlar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        grb_Departmanlar_Rapor1_Departmanlar.Controls.Add(llb_Departmanlar_Rapor1_Temizle)
        grb_Departmanlar_Rapor1_Departmanlar.Controls.Add(lbl_Departmanlar_Rapor1_Dummy)
        grb_Departmanlar_Rapor1_Departmanlar.Controls.Add(llb_Departmanlar_Rapor1_TumunuSec)
        grb_Departmanlar_Rapor1_Departmanlar.Controls.Add(clb_Departmanlar_Rapor1_Departmanlar)
        grb_Departmanlar_Rapor1_Departmanlar.Location = New System.Drawing.Point(8, 304)
        grb_Departmanlar_Rapor1_Departmanlar.Name = "grb_Departmanlar_Rapor1_Departmanlar"
        grb_Departmanlar_Rapor1_Departmanlar.Size = New System.Drawing.Size(165, 124)
        grb_Departmanlar_Rapor1_Departmanlar.TabIndex = 6
        grb_Departmanlar_Rapor1_Departmanlar.TabStop = False
        grb_Departmanlar_Rapor1_Departmanlar.Text = "Departmanlar"
        llb_Departmanlar_Rapor1_Temizle.Location = New System.Drawing.Point(90, 100)
        llb_Departmanlar_Rapor1_Temizle.Name = "llb_Departmanlar_Rapor1_Temizle"
        llb_Departmanlar_Rapor1_Temizle.Size = New System.Drawing.Size(68, 16)
        llb_Departmanlar_Rapor1_Temizle.TabIndex = 6
        llb_Departmanlar_Rapor1_Temizle.TabStop = True
        llb_Departmanlar_Rapor1_Temizle.Text = "Temizle"
        llb_Departmanlar_Rapor1_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lbl_Departmanlar_Rapor1_Dummy.AutoSize = True
        lbl_Departmanlar_Rapor1_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Departmanlar_Rapor1_Dummy.Location = New System.Drawing.Point(80, 98)
        lbl_Departmanlar_Rapor1_Dummy.Name = "lbl_Departmanlar_Rapor1_Dummy"
        lbl_Departmanlar_Rapor1_Dummy.Size = New System.Drawing.Size(9, 22)
        lbl_Departmanlar_Rapor1_Dummy.TabIndex = 5
        lbl_Departmanlar_Rapor1_Dummy.Text = "/"
        llb_Departmanlar_Rapor1_TumunuSec.Location = New System.Drawing.Point(4, 100)
        llb_Departmanlar_Rapor1_TumunuSec.Name = "llb_Departmanlar_Rapor1_TumunuSec"
        llb_Departmanlar_Rapor1_TumunuSec.Size = New System.Drawing.Size(76, 16)
        llb_Departmanlar_Rapor1_TumunuSec.TabIndex = 4
        llb_Departmanlar_Rapor1_TumunuSec.TabStop = True
        llb_Departmanlar_Rapor1_TumunuSec.Text = "Tümünü Seç"
        llb_Departmanlar_Rapor1_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        clb_Departmanlar_Rapor1_Departmanlar.CheckOnClick = True
        clb_Departmanlar_Rapor1_Departmanlar.Location = New System.Drawing.Point(8, 16)
        clb_Departmanlar_Rapor1_Departmanlar.Name = "clb_Departmanlar_Rapor1_Departmanlar"
        clb_Departmanlar_Rapor1_Departmanlar.Size = New System.Drawing.Size(148, 79)
        clb_Departmanlar_Rapor1_Departmanlar.TabIndex = 0
        grb_Departmanlar_Rapor1_AramaYonu.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        grb_Departmanlar_Rapor1_AramaYonu.Controls.Add(rad_Departmanlar_Rapor1_YonIcdis)
        grb_Departmanlar_Rapor1_AramaYonu.Controls.Add(rad_Departmanlar_Rapor1_YonIc)
        grb_Departmanlar_Rapor1_AramaYonu.Controls.Add(rad_Departmanlar_Rapor1_YonDis)
        grb_Departmanlar_Rapor1_AramaYonu.Location = New System.Drawing.Point(8, 76)
        grb_Departmanlar_Rapor1_AramaYonu.Name = "grb_Departmanlar_Rapor1_AramaYonu"
        grb_Departmanlar_Rapor1_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Departmanlar_Rapor1_AramaYonu.TabIndex = 5
        grb_Departmanlar_Rapor1_AramaYonu.TabStop = False
        grb_Departmanlar_Rapor1_AramaYonu.Text = "Arama Yönü"
        rad_Departmanlar_Rapor1_YonIcdis.Checked = True
        rad_Departmanlar_Rapor1_YonIcdis.Location = New System.Drawing.Point(8, 16)
        rad_Departmanlar_Rapor1_YonIcdis.Name = "rad_Departmanlar_Rapor1_YonIcdis"
        rad_Departmanlar_Rapor1_YonIcdis.Size = New System.Drawing.Size(149, 16)
        rad_Departmanlar_Rapor1_YonIcdis.TabIndex = 0
        rad_Departmanlar_Rapor1_YonIcdis.TabStop = True
        rad_Departmanlar_Rapor1_YonIcdis.Text = "Gelen ve Giden"
        rad_Departmanlar_Rapor1_YonIc.Location = New System.Drawing.Point(8, 32)
        rad_Departmanlar_Rapor1_YonIc.Name = "rad_Departmanlar_Rapor1_YonIc"
        rad_Departmanlar_Rapor1_YonIc.Size = New System.Drawing.Size(149, 16)
        rad_Departmanlar_Rapor1_YonIc.TabIndex = 1
        rad_Departmanlar_Rapor1_YonIc.Text = "Gelen"
        rad_Departmanlar_Rapor1_YonDis.Location = New System.Drawing.Point(8, 48)
        rad_Departmanlar_Rapor1_YonDis.Name = "rad_Departmanlar_Rapor1_YonDis"
        rad_Departmanlar_Rapor1_YonDis.Size = New System.Drawing.Size(149, 16)
        rad_Departmanlar_Rapor1_YonDis.TabIndex = 2
        rad_Departmanlar_Rapor1_YonDis.Text = "Giden"
        grb_Departmanlar_Rapor1_AramaTipi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_TelekomServisleri)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_MesajServisleri)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_ISPServisleri)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_UcretsizServisler)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_CepTelefonu)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_Milletlerarasi)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_Sehirlerarasi)
        grb_Departmanlar_Rapor1_AramaTipi.Controls.Add(chk_Departmanlar_Rapor1_Sehirici)
        grb_Departmanlar_Rapor1_AramaTipi.Location = New System.Drawing.Point(8, 148)
        grb_Departmanlar_Rapor1_AramaTipi.Name = "grb_Departmanlar_Rapor1_AramaTipi"
        grb_Departmanlar_Rapor1_AramaTipi.Size = New System.Drawing.Size(165, 156)
        grb_Departmanlar_Rapor1_AramaTipi.TabIndex = 4
        grb_Departmanlar_Rapor1_AramaTipi.TabStop = False
        grb_Departmanlar_Rapor1_AramaTipi.Text = "Arama Tipi"
        chk_Departmanlar_Rapor1_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        chk_Departmanlar_Rapor1_TelekomServisleri.Name = "chk_Departmanlar_Rapor1_TelekomServisleri"
        chk_Departmanlar_Rapor1_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_TelekomServisleri.TabIndex = 7
        chk_Departmanlar_Rapor1_TelekomServisleri.Text = "Telekom Servisleri"
        chk_Departmanlar_Rapor1_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        chk_Departmanlar_Rapor1_MesajServisleri.Name = "chk_Departmanlar_Rapor1_MesajServisleri"
        chk_Departmanlar_Rapor1_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_MesajServisleri.TabIndex = 6
        chk_Departmanlar_Rapor1_MesajServisleri.Text = "Mesaj Servisleri"
        chk_Departmanlar_Rapor1_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        chk_Departmanlar_Rapor1_ISPServisleri.Name = "chk_Departmanlar_Rapor1_ISPServisleri"
        chk_Departmanlar_Rapor1_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_ISPServisleri.TabIndex = 5
        chk_Departmanlar_Rapor1_ISPServisleri.Text = "ISP Servisleri"
        chk_Departmanlar_Rapor1_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        chk_Departmanlar_Rapor1_UcretsizServisler.Name = "chk_Departmanlar_Rapor1_UcretsizServisler"
        chk_Departmanlar_Rapor1_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_UcretsizServisler.TabIndex = 4
        chk_Departmanlar_Rapor1_UcretsizServisler.Text = "Ücretsiz Servisler"
        chk_Departmanlar_Rapor1_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        chk_Departmanlar_Rapor1_CepTelefonu.Name = "chk_Departmanlar_Rapor1_CepTelefonu"
        chk_Departmanlar_Rapor1_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_CepTelefonu.TabIndex = 3
        chk_Departmanlar_Rapor1_CepTelefonu.Text = "Cep Telefonu"
        chk_Departmanlar_Rapor1_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        chk_Departmanlar_Rapor1_Milletlerarasi.Name = "chk_Departmanlar_Rapor1_Milletlerarasi"
        chk_Departmanlar_Rapor1_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_Milletlerarasi.TabIndex = 2
        chk_Departmanlar_Rapor1_Milletlerarasi.Text = "Milletlerarası"
        chk_Departmanlar_Rapor1_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        chk_Departmanlar_Rapor1_Sehirlerarasi.Name = "chk_Departmanlar_Rapor1_Sehirlerarasi"
        chk_Departmanlar_Rapor1_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_Sehirlerarasi.TabIndex = 1
        chk_Departmanlar_Rapor1_Sehirlerarasi.Text = "Şehirlerarası"
        chk_Departmanlar_Rapor1_Sehirici.Location = New System.Drawing.Point(8, 16)
        chk_Departmanlar_Rapor1_Sehirici.Name = "chk_Departmanlar_Rapor1_Sehirici"
        chk_Departmanlar_Rapor1_Sehirici.Size = New System.Drawing.Size(152, 20)
        chk_Departmanlar_Rapor1_Sehirici.TabIndex = 0
        chk_Departmanlar_Rapor1_Sehirici.Text = "Şehiriçi"
        btn_Departmanlar_Rapor1_RaporAl.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        btn_Departmanlar_Rapor1_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        btn_Departmanlar_Rapor1_RaporAl.ForeColor = System.Drawing.Color.White
        btn_Departmanlar_Rapor1_RaporAl.Location = New System.Drawing.Point(60, 432)
        btn_Departmanlar_Rapor1_RaporAl.Name = "btn_Departmanlar_Rapor1_RaporAl"
        btn_Departmanlar_Rapor1_RaporAl.Size = New System.Drawing.Size(112, 24)
        btn_Departmanlar_Rapor1_RaporAl.TabIndex = 2
        btn_Departmanlar_Rapor1_RaporAl.Text = "Raporu Hazırla"
        grb_Departmanlar_Rapor1_TarihAraligi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        grb_Departmanlar_Rapor1_TarihAraligi.Controls.Add(dtp_Departmanlar_Rapor1_Tarih2)
        grb_Departmanlar_Rapor1_TarihAraligi.Controls.Add(dtp_Departmanlar_Rapor1_Tarih1)
        grb_Departmanlar_Rapor1_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        grb_Departmanlar_Rapor1_TarihAraligi.Name = "grb_Departmanlar_Rapor1_TarihAraligi"
        grb_Departmanlar_Rapor1_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        grb_Departmanlar_Rapor1_TarihAraligi.TabIndex = 0
        grb_Departmanlar_Rapor1_TarihAraligi.TabStop = False
        grb_Departmanlar_Rapor1_TarihAraligi.Text = "Tarih Aralığı"
        dtp_Departmanlar_Rapor1_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Departmanlar_Rapor1_Tarih2.Location = New System.Drawing.Point(5, 40)
        dtp_Departmanlar_Rapor1_Tarih2.Name = "dtp_Departmanlar_Rapor1_Tarih2"
        dtp_Departmanlar_Rapor1_Tarih2.Size = New System.Drawing.Size(152, 20)
        dtp_Departmanlar_Rapor1_Tarih2.TabIndex = 1
        dtp_Departmanlar_Rapor1_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        dtp_Departmanlar_Rapor1_Tarih1.Location = New System.Drawing.Point(5, 16)
        dtp_Departmanlar_Rapor1_Tarih1.Name = "dtp_Departmanlar_Rapor1_Tarih1"
        dtp_Departmanlar_Rapor1_Tarih1.Size = New System.Drawing.Size(152, 20)
        dtp_Departmanlar_Rapor1_Tarih1.TabIndex = 0
        lbl_Departmanlar_SM01.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        lbl_Departmanlar_SM01.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Departmanlar_SM01.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Departmanlar_SM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Departmanlar_SM01.ForeColor = System.Drawing.Color.White
        lbl_Departmanlar_SM01.Image = CType(resources.GetObject("lbl_Departmanlar_SM01.Image"), System.Drawing.Image)
        lbl_Departmanlar_SM01.Location = New System.Drawing.Point(0, 13)
        lbl_Departmanlar_SM01.Name = "lbl_Departmanlar_SM01"
        lbl_Departmanlar_SM01.Size = New System.Drawing.Size(180, 24)
        lbl_Departmanlar_SM01.TabIndex = 58
        lbl_Departmanlar_SM01.Tag = "1"
        lbl_Departmanlar_SM01.Text = " Ücret Raporu"
        lbl_Departmanlar_SM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lbl_Departmanlar_SM_Top.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        lbl_Departmanlar_SM_Top.Dock = System.Windows.Forms.DockStyle.Top
        lbl_Departmanlar_SM_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Departmanlar_SM_Top.ForeColor = System.Drawing.Color.White
        lbl_Departmanlar_SM_Top.Image = CType(resources.GetObject("lbl_Departmanlar_SM_Top.Image"), System.Drawing.Image)
        lbl_Departmanlar_SM_Top.Location = New System.Drawing.Point(0, 0)
        lbl_Departmanlar_SM_Top.Name = "lbl_Departmanlar_SM_Top"
        lbl_Departmanlar_SM_Top.Size = New System.Drawing.Size(180, 13)
        lbl_Departmanlar_SM_Top.TabIndex = 57
        lbl_Departmanlar_SM_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        pnl_Genel.AutoScroll = True
        pnl_Genel.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        pnl_Genel.BackColor = System.Drawing.Color.White
        pnl_Genel.Controls.Add(pnl_Genel_Bottom)
        pnl_Genel.Controls.Add(pnl_Genel_Top)
        pnl_Genel.Controls.Add(pnl_Genel_SlideMenu)
        pnl_Genel.Location = New System.Drawing.Point(120, 256)
        pnl_Genel.Name = "pnl_Genel"
        pnl_Genel.Size = New System.Drawing.Size(608, 48)
        pnl_Genel.TabIndex = 27
        pnl_Genel.Tag = "Genel"
        pnl_Genel_Bottom.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_Bottom.Location = New System.Drawing.Point(0, 968)
        pnl_Genel_Bottom.Name = "pnl_Genel_Bottom"
        pnl_Genel_Bottom.Size = New System.Drawing.Size(700, 20)
        pnl_Genel_Bottom.TabIndex = 29
        pnl_Genel_Top.Controls.Add(pnl_Genel_GenelBorder)
        pnl_Genel_Top.Controls.Add(pnl_Genel_DepartmanBorder)
        pnl_Genel_Top.Controls.Add(pnl_Genel_KullaniciBorder)
        pnl_Genel_Top.Dock = System.Windows.Forms.DockStyle.Top
        pnl_Genel_Top.Location = New System.Drawing.Point(0, 0)
        pnl_Genel_Top.Name = "pnl_Genel_Top"
        pnl_Genel_Top.Size = New System.Drawing.Size(700, 968)
        pnl_Genel_Top.TabIndex = 28
        pnl_Genel_GenelBorder.Controls.Add(Panel23)
        pnl_Genel_GenelBorder.Controls.Add(Panel37)
        pnl_Genel_GenelBorder.Controls.Add(Panel38)
        pnl_Genel_GenelBorder.Controls.Add(Panel39)
        pnl_Genel_GenelBorder.Location = New System.Drawing.Point(12, 12)
        pnl_Genel_GenelBorder.Name = "pnl_Genel_GenelBorder"
        pnl_Genel_GenelBorder.Size = New System.Drawing.Size(688, 310)
        pnl_Genel_GenelBorder.TabIndex = 25
        Panel23.Controls.Add(Panel31)
        Panel23.Controls.Add(Panel35)
        Panel23.Controls.Add(Panel36)
        Panel23.Controls.Add(mct_Genel_FirmaGenel)
        Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Panel23.Location = New System.Drawing.Point(0, 35)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(688, 260)
        Panel23.TabIndex = 3
        Panel31.BackColor = System.Drawing.Color.FromArgb(CType(164, Byte), CType(171, Byte), CType(198, Byte))
        Panel31.Controls.Add(pnl_Genel_GenelInfoArea)
        Panel31.Controls.Add(Panel33)
        Panel31.Controls.Add(Panel34)
        Panel31.Dock = System.Windows.Forms.DockStyle.Right
        Panel31.Location = New System.Drawing.Point(496, 0)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(178, 260)
        Panel31.TabIndex = 2
        pnl_Genel_GenelInfoArea.Controls.Add(lbl_Genel_GenelInfo)
        pnl_Genel_GenelInfoArea.Dock = System.Windows.Forms.DockStyle.Fill
        pnl_Genel_GenelInfoArea.DockPadding.All = 5
        pnl_Genel_GenelInfoArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        pnl_Genel_GenelInfoArea.Location = New System.Drawing.Point(0, 78)
        pnl_Genel_GenelInfoArea.Name = "pnl_Genel_GenelInfoArea"
        pnl_Genel_GenelInfoArea.Size = New System.Drawing.Size(178, 155)
        pnl_Genel_GenelInfoArea.TabIndex = 4
        lbl_Genel_GenelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_GenelInfo.ForeColor = System.Drawing.Color.White
        lbl_Genel_GenelInfo.Location = New System.Drawing.Point(4, 0)
        lbl_Genel_GenelInfo.Name = "lbl_Genel_GenelInfo"
        lbl_Genel_GenelInfo.Size = New System.Drawing.Size(172, 20)
        lbl_Genel_GenelInfo.TabIndex = 0
        Panel33.Controls.Add(PictureBox15)
        Panel33.Controls.Add(lbl_Genel_GenelInfoScrollDown)
        Panel33.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel33.Location = New System.Drawing.Point(0, 233)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(178, 27)
        Panel33.TabIndex = 3
        PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        PictureBox15.Location = New System.Drawing.Point(0, 0)
        PictureBox15.Name = "PictureBox15"
        PictureBox15.Size = New System.Drawing.Size(178, 2)
        PictureBox15.TabIndex = 20
        PictureBox15.TabStop = False
        lbl_Genel_GenelInfoScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_GenelInfoScrollDown.Image = CType(resources.GetObject("lbl_Genel_GenelInfoScrollDown.Image"), System.Drawing.Image)
        lbl_Genel_GenelInfoScrollDown.Location = New System.Drawing.Point(51, 6)
        lbl_Genel_GenelInfoScrollDown.Name = "lbl_Genel_GenelInfoScrollDown"
        lbl_Genel_GenelInfoScrollDown.Size = New System.Drawing.Size(77, 16)
        lbl_Genel_GenelInfoScrollDown.TabIndex = 2
        lbl_Genel_GenelInfoScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel34.Controls.Add(PictureBox14)
        Panel34.Controls.Add(PictureBox13)
        Panel34.Controls.Add(Panel57)
        Panel34.Controls.Add(btn_Genel_GenelCurrent)
        Panel34.Controls.Add(btn_Genel_GenelNext)
        Panel34.Controls.Add(btn_Genel_GenelPrevious)
        Panel34.Controls.Add(lbl_Genel_GenelInfoHead)
        Panel34.Controls.Add(rad_Genel_GenelTypeAmount)
        Panel34.Controls.Add(rad_Genel_GenelTypeDuration)
        Panel34.Controls.Add(rad_Genel_GenelTypeCost)
        Panel34.Controls.Add(lbl_Genel_GenelInfoScrollUp)
        Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Panel34.Location = New System.Drawing.Point(0, 0)
        Panel34.Name = "Panel34"
        Panel34.Size = New System.Drawing.Size(178, 78)
        Panel34.TabIndex = 2
        PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        PictureBox14.Location = New System.Drawing.Point(0, 76)
        PictureBox14.Name = "PictureBox14"
        PictureBox14.Size = New System.Drawing.Size(178, 2)
        PictureBox14.TabIndex = 20
        PictureBox14.TabStop = False
        PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        PictureBox13.Location = New System.Drawing.Point(0, 48)
        PictureBox13.Name = "PictureBox13"
        PictureBox13.Size = New System.Drawing.Size(178, 3)
        PictureBox13.TabIndex = 19
        PictureBox13.TabStop = False
        Panel57.BackColor = System.Drawing.Color.FromArgb(CType(228, Byte), CType(232, Byte), CType(247, Byte))
        Panel57.Dock = System.Windows.Forms.DockStyle.Top
        Panel57.Location = New System.Drawing.Point(0, 0)
        Panel57.Name = "Panel57"
        Panel57.Size = New System.Drawing.Size(178, 1)
        Panel57.TabIndex = 18
        btn_Genel_GenelCurrent.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        btn_Genel_GenelCurrent.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        btn_Genel_GenelCurrent.ForeColor = System.Drawing.Color.White
        btn_Genel_GenelCurrent.Image = CType(resources.GetObject("btn_Genel_GenelCurrent.Image"), System.Drawing.Image)
        btn_Genel_GenelCurrent.Location = New System.Drawing.Point(32, 4)
        btn_Genel_GenelCurrent.Name = "btn_Genel_GenelCurrent"
        btn_Genel_GenelCurrent.Size = New System.Drawing.Size(24, 24)
        btn_Genel_GenelCurrent.TabIndex = 1
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_GenelCurrent, "İçinde Bulunduğunuz Ay")
        btn_Genel_GenelNext.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        btn_Genel_GenelNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        btn_Genel_GenelNext.ForeColor = System.Drawing.Color.White
        btn_Genel_GenelNext.Image = CType(resources.GetObject("btn_Genel_GenelNext.Image"), System.Drawing.Image)
        btn_Genel_GenelNext.Location = New System.Drawing.Point(60, 4)
        btn_Genel_GenelNext.Name = "btn_Genel_GenelNext"
        btn_Genel_GenelNext.Size = New System.Drawing.Size(24, 24)
        btn_Genel_GenelNext.TabIndex = 2
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_GenelNext, "Sonraki Ay")
        btn_Genel_GenelPrevious.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        btn_Genel_GenelPrevious.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        btn_Genel_GenelPrevious.ForeColor = System.Drawing.Color.White
        btn_Genel_GenelPrevious.Image = CType(resources.GetObject("btn_Genel_GenelPrevious.Image"), System.Drawing.Image)
        btn_Genel_GenelPrevious.Location = New System.Drawing.Point(4, 4)
        btn_Genel_GenelPrevious.Name = "btn_Genel_GenelPrevious"
        btn_Genel_GenelPrevious.Size = New System.Drawing.Size(24, 24)
        btn_Genel_GenelPrevious.TabIndex = 0
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_GenelPrevious, "Önceki Ay")
        lbl_Genel_GenelInfoHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_GenelInfoHead.ForeColor = System.Drawing.Color.FromArgb(CType(68, Byte), CType(75, Byte), CType(100, Byte))
        lbl_Genel_GenelInfoHead.Location = New System.Drawing.Point(3, 34)
        lbl_Genel_GenelInfoHead.Name = "lbl_Genel_GenelInfoHead"
        lbl_Genel_GenelInfoHead.Size = New System.Drawing.Size(172, 12)
        lbl_Genel_GenelInfoHead.TabIndex = 7
        lbl_Genel_GenelInfoHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        rad_Genel_GenelTypeAmount.Appearance = System.Windows.Forms.Appearance.Button
        rad_Genel_GenelTypeAmount.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        rad_Genel_GenelTypeAmount.Image = CType(resources.GetObject("rad_Genel_GenelTypeAmount.Image"), System.Drawing.Image)
        rad_Genel_GenelTypeAmount.Location = New System.Drawing.Point(152, 4)
        rad_Genel_GenelTypeAmount.Name = "rad_Genel_GenelTypeAmount"
        rad_Genel_GenelTypeAmount.Size = New System.Drawing.Size(24, 24)
        rad_Genel_GenelTypeAmount.TabIndex = 5
        rad_Genel_GenelTypeAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_GenelTypeAmount, "Adet")
        rad_Genel_GenelTypeDuration.Appearance = System.Windows.Forms.Appearance.Button
        rad_Genel_GenelTypeDuration.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        rad_Genel_GenelTypeDuration.Image = CType(resources.GetObject("rad_Genel_GenelTypeDuration.Image"), System.Drawing.Image)
        rad_Genel_GenelTypeDuration.Location = New System.Drawing.Point(124, 4)
        rad_Genel_GenelTypeDuration.Name = "rad_Genel_GenelTypeDuration"
        rad_Genel_GenelTypeDuration.Size = New System.Drawing.Size(24, 24)
        rad_Genel_GenelTypeDuration.TabIndex = 4
        rad_Genel_GenelTypeDuration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_GenelTypeDuration, "Süre")
        rad_Genel_GenelTypeCost.Appearance = System.Windows.Forms.Appearance.Button
        rad_Genel_GenelTypeCost.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        rad_Genel_GenelTypeCost.Checked = True
        rad_Genel_GenelTypeCost.Image = CType(resources.GetObject("rad_Genel_GenelTypeCost.Image"), System.Drawing.Image)
        rad_Genel_GenelTypeCost.Location = New System.Drawing.Point(96, 4)
        rad_Genel_GenelTypeCost.Name = "rad_Genel_GenelTypeCost"
        rad_Genel_GenelTypeCost.Size = New System.Drawing.Size(24, 24)
        rad_Genel_GenelTypeCost.TabIndex = 3
        rad_Genel_GenelTypeCost.TabStop = True
        rad_Genel_GenelTypeCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_GenelTypeCost, "Ücret")
        lbl_Genel_GenelInfoScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
        lbl_Genel_GenelInfoScrollUp.Image = CType(resources.GetObject("lbl_Genel_GenelInfoScrollUp.Image"), System.Drawing.Image)
        lbl_Genel_GenelInfoScrollUp.Location = New System.Drawing.Point(51, 56)
        lbl_Genel_GenelInfoScrollUp.Name = "lbl_Genel_GenelInfoScrollUp"
        lbl_Genel_GenelInfoScrollUp.Size = New System.Drawing.Size(77, 16)
        lbl_Genel_GenelInfoScrollUp.TabIndex = 3
        lbl_Genel_GenelInfoScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel35.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Panel35.Dock = System.Windows.Forms.DockStyle.Right
        Panel35.Location = New System.Drawing.Point(674, 0)
        Panel35.Name = "Panel35"
        Panel35.Size = New System.Drawing.Size(14, 260)
        Panel35.TabIndex = 1
        Panel36.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Panel36.Dock = System.Windows.Forms.DockStyle.Left
        Panel36.Location = New System.Drawing.Point(0, 0)
        Panel36.Name = "Panel36"
        Panel36.Size = New System.Drawing.Size(14, 260)
        Panel36.TabIndex = 0
        mct_Genel_FirmaGenel.Location = New System.Drawing.Point(16, 4)
        mct_Genel_FirmaGenel.Name = "mct_Genel_FirmaGenel"
        mct_Genel_FirmaGenel.ShowLegend = False
        mct_Genel_FirmaGenel.Size = New System.Drawing.Size(476, 248)
        mct_Genel_FirmaGenel.TabIndex = 13
        Panel37.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Panel37.Controls.Add(PictureBox9)
        Panel37.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel37.Location = New System.Drawing.Point(0, 295)
        Panel37.Name = "Panel37"
        Panel37.Size = New System.Drawing.Size(688, 15)
        Panel37.TabIndex = 2
        PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        PictureBox9.Location = New System.Drawing.Point(0, 0)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New System.Drawing.Size(14, 15)
        PictureBox9.TabIndex = 0
        PictureBox9.TabStop = False
        Panel38.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Panel38.Dock = System.Windows.Forms.DockStyle.Top
        Panel38.Location = New System.Drawing.Point(0, 21)
        Panel38.Name = "Panel38"
        Panel38.Size = New System.Drawing.Size(688, 14)
        Panel38.TabIndex = 1
        Panel39.Controls.Add(PictureBox10)
        Panel39.Controls.Add(lbl_Genel_FirmaGenel)
        Panel39.Dock = System.Windows.Forms.DockStyle.Top
        Panel39.Location = New System.Drawing.Point(0, 0)
        Panel39.Name = "Panel39"
        Panel39.Size = New System.Drawing.Size(688, 21)
        Panel39.TabIndex = 0
        PictureBox10.Dock = System.Windows.Forms.DockStyle.Left
        PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        PictureBox10.Location = New System.Drawing.Point(480, 0)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New System.Drawing.Size(20, 21)
        PictureBox10.TabIndex = 2
        PictureBox10.TabStop = False
        lbl_Genel_FirmaGenel.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        lbl_Genel_FirmaGenel.Dock = System.Windows.Forms.DockStyle.Left
        lbl_Genel_FirmaGenel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_FirmaGenel.ForeColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(111, Byte), CType(138, Byte))
        lbl_Genel_FirmaGenel.Location = New System.Drawing.Point(0, 0)
        lbl_Genel_FirmaGenel.Name = "lbl_Genel_FirmaGenel"
        lbl_Genel_FirmaGenel.Size = New System.Drawing.Size(480, 21)
        lbl_Genel_FirmaGenel.TabIndex = 0
        lbl_Genel_FirmaGenel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        pnl_Genel_DepartmanBorder.Controls.Add(Panel32)
        pnl_Genel_DepartmanBorder.Controls.Add(Panel46)
        pnl_Genel_DepartmanBorder.Controls.Add(Panel47)
        pnl_Genel_DepartmanBorder.Controls.Add(Panel48)
        pnl_Genel_DepartmanBorder.Location = New System.Drawing.Point(12, 332)
        pnl_Genel_DepartmanBorder.Name = "pnl_Genel_DepartmanBorder"
        pnl_Genel_DepartmanBorder.Size = New System.Drawing.Size(688, 310)
        pnl_Genel_DepartmanBorder.TabIndex = 26
        Panel32.Controls.Add(Panel40)
        Panel32.Controls.Add(Panel44)
        Panel32.Controls.Add(Panel45)
        Panel32.Controls.Add(mct_Genel_Departman)
        Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Panel32.Location = New System.Drawing.Point(0, 35)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(688, 260)
        Panel32.TabIndex = 3
        Panel40.BackColor = System.Drawing.Color.FromArgb(CType(164, Byte), CType(171, Byte), CType(198, Byte))
        Panel40.Controls.Add(pnl_Genel_DepartmanInfoArea)
        Panel40.Controls.Add(Panel42)
        Panel40.Controls.Add(Panel43)
        Panel40.Dock = System.Windows.Forms.DockStyle.Right
        Panel40.Location = New System.Drawing.Point(496, 0)
        Panel40.Name = "Panel40"
        Panel40.Size = New System.Drawing.Size(178, 260)
        Panel40.TabIndex = 2
        pnl_Genel_DepartmanInfoArea.Controls.Add(lbl_Genel_DepartmanInfo)
        pnl_Genel_DepartmanInfoArea.Dock = System.Windows.Forms.DockStyle.Fill
        pnl_Genel_DepartmanInfoArea.DockPadding.All = 5
        pnl_Genel_DepartmanInfoArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        pnl_Genel_DepartmanInfoArea.Location = New System.Drawing.Point(0, 78)
        pnl_Genel_DepartmanInfoArea.Name = "pnl_Genel_DepartmanInfoArea"
        pnl_Genel_DepartmanInfoArea.Size = New System.Drawing.Size(178, 155)
        pnl_Genel_DepartmanInfoArea.TabIndex = 4
        lbl_Genel_DepartmanInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lbl_Genel_DepartmanInfo.ForeColor = System.Drawing.Color.White
        lbl_Genel_DepartmanInfo.Location = New System.Drawing.Point(4, 0)
        lbl_Genel_DepartmanInfo.Name = "lbl_Genel_DepartmanInfo"
        lbl_Genel_DepartmanInfo.Size = New System.Drawing.Size(172, 20)
    End Sub

#End Region

End Class
