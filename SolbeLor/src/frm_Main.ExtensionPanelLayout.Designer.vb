Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'pnl_Dahililer
        '
        Me.pnl_Dahililer.Controls.Add(Me.pnl_Dahililer_Bottom)
        Me.pnl_Dahililer.Controls.Add(Me.pnl_Dahililer_Top)
        Me.pnl_Dahililer.Controls.Add(Me.pnl_Dahililer_SlideMenu)
        Me.pnl_Dahililer.Location = New System.Drawing.Point(120, 424)
        Me.pnl_Dahililer.Name = "pnl_Dahililer"
        Me.pnl_Dahililer.Size = New System.Drawing.Size(608, 48)
        Me.pnl_Dahililer.TabIndex = 30
        Me.pnl_Dahililer.Tag = "Dahililer"
        '
        'pnl_Dahililer_Bottom
        '
        Me.pnl_Dahililer_Bottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Dahililer_Bottom.Location = New System.Drawing.Point(0, 500)
        Me.pnl_Dahililer_Bottom.Name = "pnl_Dahililer_Bottom"
        Me.pnl_Dahililer_Bottom.Size = New System.Drawing.Size(700, 20)
        Me.pnl_Dahililer_Bottom.TabIndex = 2
        '
        'pnl_Dahililer_Top
        '
        Me.pnl_Dahililer_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Dahililer_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Dahililer_Top.Name = "pnl_Dahililer_Top"
        Me.pnl_Dahililer_Top.Size = New System.Drawing.Size(700, 500)
        Me.pnl_Dahililer_Top.TabIndex = 1
        '
        'pnl_Dahililer_SlideMenu
        '
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.lbl_Dahililer_SM_Dummy)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.pnl_Dahililer_SM04)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.lbl_Dahililer_SM04)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.pnl_Dahililer_SM03)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.lbl_Dahililer_SM03)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.pnl_Dahililer_SM02)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.lbl_Dahililer_SM02)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.pnl_Dahililer_SM01)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.lbl_Dahililer_SM01)
        Me.pnl_Dahililer_SlideMenu.Controls.Add(Me.lbl_Dahililer_SM_Top)
        Me.pnl_Dahililer_SlideMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Dahililer_SlideMenu.Location = New System.Drawing.Point(700, 0)
        Me.pnl_Dahililer_SlideMenu.Name = "pnl_Dahililer_SlideMenu"
        Me.pnl_Dahililer_SlideMenu.Size = New System.Drawing.Size(180, 5000)
        Me.pnl_Dahililer_SlideMenu.TabIndex = 0
        '
        'lbl_Dahililer_SM_Dummy
        '
        Me.lbl_Dahililer_SM_Dummy.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Dahililer_SM_Dummy.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Dahililer_SM_Dummy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_SM_Dummy.ForeColor = System.Drawing.Color.White
        Me.lbl_Dahililer_SM_Dummy.Image = CType(resources.GetObject("lbl_Dahililer_SM_Dummy.Image"), System.Drawing.Image)
        Me.lbl_Dahililer_SM_Dummy.Location = New System.Drawing.Point(0, 1809)
        Me.lbl_Dahililer_SM_Dummy.Name = "lbl_Dahililer_SM_Dummy"
        Me.lbl_Dahililer_SM_Dummy.Size = New System.Drawing.Size(180, 27)
        Me.lbl_Dahililer_SM_Dummy.TabIndex = 79
        Me.lbl_Dahililer_SM_Dummy.Tag = ""
        Me.lbl_Dahililer_SM_Dummy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Dahililer_SM04
        '
        Me.pnl_Dahililer_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Dahililer_SM04.Controls.Add(Me.grb_Dahililer_Rapor4_Dahililer)
        Me.pnl_Dahililer_SM04.Controls.Add(Me.grb_Dahililer_Rapor4_AramaYonu)
        Me.pnl_Dahililer_SM04.Controls.Add(Me.grb_Dahililer_Rapor4_TarihAraligi)
        Me.pnl_Dahililer_SM04.Controls.Add(Me.btn_Dahililer_Rapor4_RaporAl)
        Me.pnl_Dahililer_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Dahililer_SM04.Location = New System.Drawing.Point(0, 1501)
        Me.pnl_Dahililer_SM04.Name = "pnl_Dahililer_SM04"
        Me.pnl_Dahililer_SM04.Size = New System.Drawing.Size(180, 308)
        Me.pnl_Dahililer_SM04.TabIndex = 72
        '
        'grb_Dahililer_Rapor4_Dahililer
        '
        Me.grb_Dahililer_Rapor4_Dahililer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor4_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor4_Temizle)
        Me.grb_Dahililer_Rapor4_Dahililer.Controls.Add(Me.lbl_Dahililer_Rapor4_Dummy)
        Me.grb_Dahililer_Rapor4_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor4_TumunuSec)
        Me.grb_Dahililer_Rapor4_Dahililer.Controls.Add(Me.clb_Dahililer_Rapor4_Dahililer)
        Me.grb_Dahililer_Rapor4_Dahililer.Location = New System.Drawing.Point(8, 148)
        Me.grb_Dahililer_Rapor4_Dahililer.Name = "grb_Dahililer_Rapor4_Dahililer"
        Me.grb_Dahililer_Rapor4_Dahililer.Size = New System.Drawing.Size(165, 124)
        Me.grb_Dahililer_Rapor4_Dahililer.TabIndex = 24
        Me.grb_Dahililer_Rapor4_Dahililer.TabStop = False
        Me.grb_Dahililer_Rapor4_Dahililer.Text = "Dahililer"
        '
        'llb_Dahililer_Rapor4_Temizle
        '
        Me.llb_Dahililer_Rapor4_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Dahililer_Rapor4_Temizle.Name = "llb_Dahililer_Rapor4_Temizle"
        Me.llb_Dahililer_Rapor4_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Dahililer_Rapor4_Temizle.TabIndex = 3
        Me.llb_Dahililer_Rapor4_Temizle.TabStop = True
        Me.llb_Dahililer_Rapor4_Temizle.Text = "Temizle"
        Me.llb_Dahililer_Rapor4_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Dahililer_Rapor4_Dummy
        '
        Me.lbl_Dahililer_Rapor4_Dummy.AutoSize = True
        Me.lbl_Dahililer_Rapor4_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_Rapor4_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Dahililer_Rapor4_Dummy.Name = "lbl_Dahililer_Rapor4_Dummy"
        Me.lbl_Dahililer_Rapor4_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Dahililer_Rapor4_Dummy.TabIndex = 2
        Me.lbl_Dahililer_Rapor4_Dummy.Text = "/"
        '
        'llb_Dahililer_Rapor4_TumunuSec
        '
        Me.llb_Dahililer_Rapor4_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Dahililer_Rapor4_TumunuSec.Name = "llb_Dahililer_Rapor4_TumunuSec"
        Me.llb_Dahililer_Rapor4_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Dahililer_Rapor4_TumunuSec.TabIndex = 1
        Me.llb_Dahililer_Rapor4_TumunuSec.TabStop = True
        Me.llb_Dahililer_Rapor4_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Dahililer_Rapor4_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Dahililer_Rapor4_Dahililer
        '
        Me.clb_Dahililer_Rapor4_Dahililer.CheckOnClick = True
        Me.clb_Dahililer_Rapor4_Dahililer.Location = New System.Drawing.Point(8, 16)
        Me.clb_Dahililer_Rapor4_Dahililer.Name = "clb_Dahililer_Rapor4_Dahililer"
        Me.clb_Dahililer_Rapor4_Dahililer.Size = New System.Drawing.Size(148, 79)
        Me.clb_Dahililer_Rapor4_Dahililer.TabIndex = 0
        '
        'grb_Dahililer_Rapor4_AramaYonu
        '
        Me.grb_Dahililer_Rapor4_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor4_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor4_YonIcdis)
        Me.grb_Dahililer_Rapor4_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor4_YonIc)
        Me.grb_Dahililer_Rapor4_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor4_YonDis)
        Me.grb_Dahililer_Rapor4_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Dahililer_Rapor4_AramaYonu.Name = "grb_Dahililer_Rapor4_AramaYonu"
        Me.grb_Dahililer_Rapor4_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Dahililer_Rapor4_AramaYonu.TabIndex = 23
        Me.grb_Dahililer_Rapor4_AramaYonu.TabStop = False
        Me.grb_Dahililer_Rapor4_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Dahililer_Rapor4_YonIcdis
        '
        Me.rad_Dahililer_Rapor4_YonIcdis.Checked = True
        Me.rad_Dahililer_Rapor4_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Dahililer_Rapor4_YonIcdis.Name = "rad_Dahililer_Rapor4_YonIcdis"
        Me.rad_Dahililer_Rapor4_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor4_YonIcdis.TabIndex = 0
        Me.rad_Dahililer_Rapor4_YonIcdis.TabStop = True
        Me.rad_Dahililer_Rapor4_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Dahililer_Rapor4_YonIc
        '
        Me.rad_Dahililer_Rapor4_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Dahililer_Rapor4_YonIc.Name = "rad_Dahililer_Rapor4_YonIc"
        Me.rad_Dahililer_Rapor4_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor4_YonIc.TabIndex = 1
        Me.rad_Dahililer_Rapor4_YonIc.Text = "Gelen"
        '
        'rad_Dahililer_Rapor4_YonDis
        '
        Me.rad_Dahililer_Rapor4_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Dahililer_Rapor4_YonDis.Name = "rad_Dahililer_Rapor4_YonDis"
        Me.rad_Dahililer_Rapor4_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor4_YonDis.TabIndex = 2
        Me.rad_Dahililer_Rapor4_YonDis.Text = "Giden"
        '
        'grb_Dahililer_Rapor4_TarihAraligi
        '
        Me.grb_Dahililer_Rapor4_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor4_Tarih2)
        Me.grb_Dahililer_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor4_Tarih1)
        Me.grb_Dahililer_Rapor4_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Dahililer_Rapor4_TarihAraligi.Name = "grb_Dahililer_Rapor4_TarihAraligi"
        Me.grb_Dahililer_Rapor4_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Dahililer_Rapor4_TarihAraligi.TabIndex = 22
        Me.grb_Dahililer_Rapor4_TarihAraligi.TabStop = False
        Me.grb_Dahililer_Rapor4_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Dahililer_Rapor4_Tarih2
        '
        Me.dtp_Dahililer_Rapor4_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor4_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Dahililer_Rapor4_Tarih2.Name = "dtp_Dahililer_Rapor4_Tarih2"
        Me.dtp_Dahililer_Rapor4_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor4_Tarih2.TabIndex = 1
        '
        'dtp_Dahililer_Rapor4_Tarih1
        '
        Me.dtp_Dahililer_Rapor4_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor4_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Dahililer_Rapor4_Tarih1.Name = "dtp_Dahililer_Rapor4_Tarih1"
        Me.dtp_Dahililer_Rapor4_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor4_Tarih1.TabIndex = 0
        '
        'btn_Dahililer_Rapor4_RaporAl
        '
        Me.btn_Dahililer_Rapor4_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Dahililer_Rapor4_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Dahililer_Rapor4_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Dahililer_Rapor4_RaporAl.Location = New System.Drawing.Point(60, 278)
        Me.btn_Dahililer_Rapor4_RaporAl.Name = "btn_Dahililer_Rapor4_RaporAl"
        Me.btn_Dahililer_Rapor4_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Dahililer_Rapor4_RaporAl.TabIndex = 20
        Me.btn_Dahililer_Rapor4_RaporAl.Text = "Raporu Hazırla"
        '
        'lbl_Dahililer_SM04
        '
        Me.lbl_Dahililer_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Dahililer_SM04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Dahililer_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Dahililer_SM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_SM04.ForeColor = System.Drawing.Color.White
        Me.lbl_Dahililer_SM04.Image = CType(resources.GetObject("lbl_Dahililer_SM04.Image"), System.Drawing.Image)
        Me.lbl_Dahililer_SM04.Location = New System.Drawing.Point(0, 1477)
        Me.lbl_Dahililer_SM04.Name = "lbl_Dahililer_SM04"
        Me.lbl_Dahililer_SM04.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Dahililer_SM04.TabIndex = 71
        Me.lbl_Dahililer_SM04.Tag = "4"
        Me.lbl_Dahililer_SM04.Text = " Arama Yönü Oran Raporu"
        Me.lbl_Dahililer_SM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Dahililer_SM03
        '
        Me.pnl_Dahililer_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Dahililer_SM03.Controls.Add(Me.grb_Dahililer_Rapor3_Dahililer)
        Me.pnl_Dahililer_SM03.Controls.Add(Me.grb_Dahililer_Rapor3_AramaYonu)
        Me.pnl_Dahililer_SM03.Controls.Add(Me.grb_Dahililer_Rapor3_AramaTipi)
        Me.pnl_Dahililer_SM03.Controls.Add(Me.btn_Dahililer_Rapor3_RaporAl)
        Me.pnl_Dahililer_SM03.Controls.Add(Me.grb_Dahililer_Rapor3_TarihAraligi)
        Me.pnl_Dahililer_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Dahililer_SM03.Location = New System.Drawing.Point(0, 1013)
        Me.pnl_Dahililer_SM03.Name = "pnl_Dahililer_SM03"
        Me.pnl_Dahililer_SM03.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Dahililer_SM03.TabIndex = 65
        '
        'grb_Dahililer_Rapor3_Dahililer
        '
        Me.grb_Dahililer_Rapor3_Dahililer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor3_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor3_Temizle)
        Me.grb_Dahililer_Rapor3_Dahililer.Controls.Add(Me.lbl_Dahililer_Rapor3_Dummy)
        Me.grb_Dahililer_Rapor3_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor3_TumunuSec)
        Me.grb_Dahililer_Rapor3_Dahililer.Controls.Add(Me.clb_Dahililer_Rapor3_Dahililer)
        Me.grb_Dahililer_Rapor3_Dahililer.Location = New System.Drawing.Point(8, 304)
        Me.grb_Dahililer_Rapor3_Dahililer.Name = "grb_Dahililer_Rapor3_Dahililer"
        Me.grb_Dahililer_Rapor3_Dahililer.Size = New System.Drawing.Size(165, 124)
        Me.grb_Dahililer_Rapor3_Dahililer.TabIndex = 14
        Me.grb_Dahililer_Rapor3_Dahililer.TabStop = False
        Me.grb_Dahililer_Rapor3_Dahililer.Text = "Dahililer"
        '
        'llb_Dahililer_Rapor3_Temizle
        '
        Me.llb_Dahililer_Rapor3_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Dahililer_Rapor3_Temizle.Name = "llb_Dahililer_Rapor3_Temizle"
        Me.llb_Dahililer_Rapor3_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Dahililer_Rapor3_Temizle.TabIndex = 3
        Me.llb_Dahililer_Rapor3_Temizle.TabStop = True
        Me.llb_Dahililer_Rapor3_Temizle.Text = "Temizle"
        Me.llb_Dahililer_Rapor3_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Dahililer_Rapor3_Dummy
        '
        Me.lbl_Dahililer_Rapor3_Dummy.AutoSize = True
        Me.lbl_Dahililer_Rapor3_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_Rapor3_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Dahililer_Rapor3_Dummy.Name = "lbl_Dahililer_Rapor3_Dummy"
        Me.lbl_Dahililer_Rapor3_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Dahililer_Rapor3_Dummy.TabIndex = 2
        Me.lbl_Dahililer_Rapor3_Dummy.Text = "/"
        '
        'llb_Dahililer_Rapor3_TumunuSec
        '
        Me.llb_Dahililer_Rapor3_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Dahililer_Rapor3_TumunuSec.Name = "llb_Dahililer_Rapor3_TumunuSec"
        Me.llb_Dahililer_Rapor3_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Dahililer_Rapor3_TumunuSec.TabIndex = 1
        Me.llb_Dahililer_Rapor3_TumunuSec.TabStop = True
        Me.llb_Dahililer_Rapor3_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Dahililer_Rapor3_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Dahililer_Rapor3_Dahililer
        '
        Me.clb_Dahililer_Rapor3_Dahililer.CheckOnClick = True
        Me.clb_Dahililer_Rapor3_Dahililer.Location = New System.Drawing.Point(8, 16)
        Me.clb_Dahililer_Rapor3_Dahililer.Name = "clb_Dahililer_Rapor3_Dahililer"
        Me.clb_Dahililer_Rapor3_Dahililer.Size = New System.Drawing.Size(148, 79)
        Me.clb_Dahililer_Rapor3_Dahililer.TabIndex = 0
        '
        'grb_Dahililer_Rapor3_AramaYonu
        '
        Me.grb_Dahililer_Rapor3_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor3_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor3_YonIcdis)
        Me.grb_Dahililer_Rapor3_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor3_YonIc)
        Me.grb_Dahililer_Rapor3_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor3_YonDis)
        Me.grb_Dahililer_Rapor3_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Dahililer_Rapor3_AramaYonu.Name = "grb_Dahililer_Rapor3_AramaYonu"
        Me.grb_Dahililer_Rapor3_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Dahililer_Rapor3_AramaYonu.TabIndex = 13
        Me.grb_Dahililer_Rapor3_AramaYonu.TabStop = False
        Me.grb_Dahililer_Rapor3_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Dahililer_Rapor3_YonIcdis
        '
        Me.rad_Dahililer_Rapor3_YonIcdis.Checked = True
        Me.rad_Dahililer_Rapor3_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Dahililer_Rapor3_YonIcdis.Name = "rad_Dahililer_Rapor3_YonIcdis"
        Me.rad_Dahililer_Rapor3_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor3_YonIcdis.TabIndex = 0
        Me.rad_Dahililer_Rapor3_YonIcdis.TabStop = True
        Me.rad_Dahililer_Rapor3_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Dahililer_Rapor3_YonIc
        '
        Me.rad_Dahililer_Rapor3_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Dahililer_Rapor3_YonIc.Name = "rad_Dahililer_Rapor3_YonIc"
        Me.rad_Dahililer_Rapor3_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor3_YonIc.TabIndex = 1
        Me.rad_Dahililer_Rapor3_YonIc.Text = "Gelen"
        '
        'rad_Dahililer_Rapor3_YonDis
        '
        Me.rad_Dahililer_Rapor3_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Dahililer_Rapor3_YonDis.Name = "rad_Dahililer_Rapor3_YonDis"
        Me.rad_Dahililer_Rapor3_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor3_YonDis.TabIndex = 2
        Me.rad_Dahililer_Rapor3_YonDis.Text = "Giden"
        '
        'grb_Dahililer_Rapor3_AramaTipi
        '
        Me.grb_Dahililer_Rapor3_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_TelekomServisleri)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_MesajServisleri)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_ISPServisleri)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_UcretsizServisler)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_CepTelefonu)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_Milletlerarasi)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_Sehirlerarasi)
        Me.grb_Dahililer_Rapor3_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor3_Sehirici)
        Me.grb_Dahililer_Rapor3_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Dahililer_Rapor3_AramaTipi.Name = "grb_Dahililer_Rapor3_AramaTipi"
        Me.grb_Dahililer_Rapor3_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Dahililer_Rapor3_AramaTipi.TabIndex = 12
        Me.grb_Dahililer_Rapor3_AramaTipi.TabStop = False
        Me.grb_Dahililer_Rapor3_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Dahililer_Rapor3_TelekomServisleri
        '
        Me.chk_Dahililer_Rapor3_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Dahililer_Rapor3_TelekomServisleri.Name = "chk_Dahililer_Rapor3_TelekomServisleri"
        Me.chk_Dahililer_Rapor3_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_TelekomServisleri.TabIndex = 7
        Me.chk_Dahililer_Rapor3_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Dahililer_Rapor3_MesajServisleri
        '
        Me.chk_Dahililer_Rapor3_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Dahililer_Rapor3_MesajServisleri.Name = "chk_Dahililer_Rapor3_MesajServisleri"
        Me.chk_Dahililer_Rapor3_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_MesajServisleri.TabIndex = 6
        Me.chk_Dahililer_Rapor3_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Dahililer_Rapor3_ISPServisleri
        '
        Me.chk_Dahililer_Rapor3_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Dahililer_Rapor3_ISPServisleri.Name = "chk_Dahililer_Rapor3_ISPServisleri"
        Me.chk_Dahililer_Rapor3_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_ISPServisleri.TabIndex = 5
        Me.chk_Dahililer_Rapor3_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Dahililer_Rapor3_UcretsizServisler
        '
        Me.chk_Dahililer_Rapor3_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Dahililer_Rapor3_UcretsizServisler.Name = "chk_Dahililer_Rapor3_UcretsizServisler"
        Me.chk_Dahililer_Rapor3_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_UcretsizServisler.TabIndex = 4
        Me.chk_Dahililer_Rapor3_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Dahililer_Rapor3_CepTelefonu
        '
        Me.chk_Dahililer_Rapor3_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Dahililer_Rapor3_CepTelefonu.Name = "chk_Dahililer_Rapor3_CepTelefonu"
        Me.chk_Dahililer_Rapor3_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_CepTelefonu.TabIndex = 3
        Me.chk_Dahililer_Rapor3_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Dahililer_Rapor3_Milletlerarasi
        '
        Me.chk_Dahililer_Rapor3_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Dahililer_Rapor3_Milletlerarasi.Name = "chk_Dahililer_Rapor3_Milletlerarasi"
        Me.chk_Dahililer_Rapor3_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_Milletlerarasi.TabIndex = 2
        Me.chk_Dahililer_Rapor3_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Dahililer_Rapor3_Sehirlerarasi
        '
        Me.chk_Dahililer_Rapor3_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Dahililer_Rapor3_Sehirlerarasi.Name = "chk_Dahililer_Rapor3_Sehirlerarasi"
        Me.chk_Dahililer_Rapor3_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_Sehirlerarasi.TabIndex = 1
        Me.chk_Dahililer_Rapor3_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Dahililer_Rapor3_Sehirici
        '
        Me.chk_Dahililer_Rapor3_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Dahililer_Rapor3_Sehirici.Name = "chk_Dahililer_Rapor3_Sehirici"
        Me.chk_Dahililer_Rapor3_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor3_Sehirici.TabIndex = 0
        Me.chk_Dahililer_Rapor3_Sehirici.Text = "Şehiriçi"
        '
        'btn_Dahililer_Rapor3_RaporAl
        '
        Me.btn_Dahililer_Rapor3_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Dahililer_Rapor3_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Dahililer_Rapor3_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Dahililer_Rapor3_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Dahililer_Rapor3_RaporAl.Name = "btn_Dahililer_Rapor3_RaporAl"
        Me.btn_Dahililer_Rapor3_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Dahililer_Rapor3_RaporAl.TabIndex = 11
        Me.btn_Dahililer_Rapor3_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Dahililer_Rapor3_TarihAraligi
        '
        Me.grb_Dahililer_Rapor3_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor3_Tarih2)
        Me.grb_Dahililer_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor3_Tarih1)
        Me.grb_Dahililer_Rapor3_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Dahililer_Rapor3_TarihAraligi.Name = "grb_Dahililer_Rapor3_TarihAraligi"
        Me.grb_Dahililer_Rapor3_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Dahililer_Rapor3_TarihAraligi.TabIndex = 10
        Me.grb_Dahililer_Rapor3_TarihAraligi.TabStop = False
        Me.grb_Dahililer_Rapor3_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Dahililer_Rapor3_Tarih2
        '
        Me.dtp_Dahililer_Rapor3_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor3_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Dahililer_Rapor3_Tarih2.Name = "dtp_Dahililer_Rapor3_Tarih2"
        Me.dtp_Dahililer_Rapor3_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor3_Tarih2.TabIndex = 1
        '
        'dtp_Dahililer_Rapor3_Tarih1
        '
        Me.dtp_Dahililer_Rapor3_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor3_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Dahililer_Rapor3_Tarih1.Name = "dtp_Dahililer_Rapor3_Tarih1"
        Me.dtp_Dahililer_Rapor3_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor3_Tarih1.TabIndex = 0
        '
        'lbl_Dahililer_SM03
        '
        Me.lbl_Dahililer_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Dahililer_SM03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Dahililer_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Dahililer_SM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_SM03.ForeColor = System.Drawing.Color.White
        Me.lbl_Dahililer_SM03.Image = CType(resources.GetObject("lbl_Dahililer_SM03.Image"), System.Drawing.Image)
        Me.lbl_Dahililer_SM03.Location = New System.Drawing.Point(0, 989)
        Me.lbl_Dahililer_SM03.Name = "lbl_Dahililer_SM03"
        Me.lbl_Dahililer_SM03.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Dahililer_SM03.TabIndex = 64
        Me.lbl_Dahililer_SM03.Tag = "3"
        Me.lbl_Dahililer_SM03.Text = " Ortalama Süre Raporu"
        Me.lbl_Dahililer_SM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Dahililer_SM02
        '
        Me.pnl_Dahililer_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Dahililer_SM02.Controls.Add(Me.grb_Dahililer_Rapor2_Dahililer)
        Me.pnl_Dahililer_SM02.Controls.Add(Me.grb_Dahililer_Rapor2_AramaYonu)
        Me.pnl_Dahililer_SM02.Controls.Add(Me.grb_Dahililer_Rapor2_AramaTipi)
        Me.pnl_Dahililer_SM02.Controls.Add(Me.btn_Dahililer_Rapor2_RaporAl)
        Me.pnl_Dahililer_SM02.Controls.Add(Me.grb_Dahililer_Rapor2_TarihAraligi)
        Me.pnl_Dahililer_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Dahililer_SM02.Location = New System.Drawing.Point(0, 525)
        Me.pnl_Dahililer_SM02.Name = "pnl_Dahililer_SM02"
        Me.pnl_Dahililer_SM02.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Dahililer_SM02.TabIndex = 63
        '
        'grb_Dahililer_Rapor2_Dahililer
        '
        Me.grb_Dahililer_Rapor2_Dahililer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor2_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor2_Temizle)
        Me.grb_Dahililer_Rapor2_Dahililer.Controls.Add(Me.lbl_Dahililer_Rapor2_Dummy)
        Me.grb_Dahililer_Rapor2_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor2_TumunuSec)
        Me.grb_Dahililer_Rapor2_Dahililer.Controls.Add(Me.clb_Dahililer_Rapor2_Dahililer)
        Me.grb_Dahililer_Rapor2_Dahililer.Location = New System.Drawing.Point(8, 304)
        Me.grb_Dahililer_Rapor2_Dahililer.Name = "grb_Dahililer_Rapor2_Dahililer"
        Me.grb_Dahililer_Rapor2_Dahililer.Size = New System.Drawing.Size(165, 124)
        Me.grb_Dahililer_Rapor2_Dahililer.TabIndex = 10
        Me.grb_Dahililer_Rapor2_Dahililer.TabStop = False
        Me.grb_Dahililer_Rapor2_Dahililer.Text = "Dahililer"
        '
        'llb_Dahililer_Rapor2_Temizle
        '
        Me.llb_Dahililer_Rapor2_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Dahililer_Rapor2_Temizle.Name = "llb_Dahililer_Rapor2_Temizle"
        Me.llb_Dahililer_Rapor2_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Dahililer_Rapor2_Temizle.TabIndex = 3
        Me.llb_Dahililer_Rapor2_Temizle.TabStop = True
        Me.llb_Dahililer_Rapor2_Temizle.Text = "Temizle"
        Me.llb_Dahililer_Rapor2_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Dahililer_Rapor2_Dummy
        '
        Me.lbl_Dahililer_Rapor2_Dummy.AutoSize = True
        Me.lbl_Dahililer_Rapor2_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_Rapor2_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Dahililer_Rapor2_Dummy.Name = "lbl_Dahililer_Rapor2_Dummy"
        Me.lbl_Dahililer_Rapor2_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Dahililer_Rapor2_Dummy.TabIndex = 2
        Me.lbl_Dahililer_Rapor2_Dummy.Text = "/"
        '
        'llb_Dahililer_Rapor2_TumunuSec
        '
        Me.llb_Dahililer_Rapor2_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Dahililer_Rapor2_TumunuSec.Name = "llb_Dahililer_Rapor2_TumunuSec"
        Me.llb_Dahililer_Rapor2_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Dahililer_Rapor2_TumunuSec.TabIndex = 1
        Me.llb_Dahililer_Rapor2_TumunuSec.TabStop = True
        Me.llb_Dahililer_Rapor2_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Dahililer_Rapor2_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Dahililer_Rapor2_Dahililer
        '
        Me.clb_Dahililer_Rapor2_Dahililer.CheckOnClick = True
        Me.clb_Dahililer_Rapor2_Dahililer.Location = New System.Drawing.Point(8, 16)
        Me.clb_Dahililer_Rapor2_Dahililer.Name = "clb_Dahililer_Rapor2_Dahililer"
        Me.clb_Dahililer_Rapor2_Dahililer.Size = New System.Drawing.Size(148, 79)
        Me.clb_Dahililer_Rapor2_Dahililer.TabIndex = 0
        '
        'grb_Dahililer_Rapor2_AramaYonu
        '
        Me.grb_Dahililer_Rapor2_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor2_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor2_YonIcdis)
        Me.grb_Dahililer_Rapor2_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor2_YonIc)
        Me.grb_Dahililer_Rapor2_AramaYonu.Controls.Add(Me.rad_Dahililer_Rapor2_YonDis)
        Me.grb_Dahililer_Rapor2_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Dahililer_Rapor2_AramaYonu.Name = "grb_Dahililer_Rapor2_AramaYonu"
        Me.grb_Dahililer_Rapor2_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Dahililer_Rapor2_AramaYonu.TabIndex = 9
        Me.grb_Dahililer_Rapor2_AramaYonu.TabStop = False
        Me.grb_Dahililer_Rapor2_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Dahililer_Rapor2_YonIcdis
        '
        Me.rad_Dahililer_Rapor2_YonIcdis.Checked = True
        Me.rad_Dahililer_Rapor2_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Dahililer_Rapor2_YonIcdis.Name = "rad_Dahililer_Rapor2_YonIcdis"
        Me.rad_Dahililer_Rapor2_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor2_YonIcdis.TabIndex = 0
        Me.rad_Dahililer_Rapor2_YonIcdis.TabStop = True
        Me.rad_Dahililer_Rapor2_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Dahililer_Rapor2_YonIc
        '
        Me.rad_Dahililer_Rapor2_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Dahililer_Rapor2_YonIc.Name = "rad_Dahililer_Rapor2_YonIc"
        Me.rad_Dahililer_Rapor2_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor2_YonIc.TabIndex = 1
        Me.rad_Dahililer_Rapor2_YonIc.Text = "Gelen"
        '
        'rad_Dahililer_Rapor2_YonDis
        '
        Me.rad_Dahililer_Rapor2_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Dahililer_Rapor2_YonDis.Name = "rad_Dahililer_Rapor2_YonDis"
        Me.rad_Dahililer_Rapor2_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Dahililer_Rapor2_YonDis.TabIndex = 2
        Me.rad_Dahililer_Rapor2_YonDis.Text = "Giden"
        '
        'grb_Dahililer_Rapor2_AramaTipi
        '
        Me.grb_Dahililer_Rapor2_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_TelekomServisleri)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_MesajServisleri)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_ISPServisleri)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_UcretsizServisler)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_CepTelefonu)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_Milletlerarasi)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_Sehirlerarasi)
        Me.grb_Dahililer_Rapor2_AramaTipi.Controls.Add(Me.chk_Dahililer_Rapor2_Sehirici)
        Me.grb_Dahililer_Rapor2_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Dahililer_Rapor2_AramaTipi.Name = "grb_Dahililer_Rapor2_AramaTipi"
        Me.grb_Dahililer_Rapor2_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Dahililer_Rapor2_AramaTipi.TabIndex = 8
        Me.grb_Dahililer_Rapor2_AramaTipi.TabStop = False
        Me.grb_Dahililer_Rapor2_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Dahililer_Rapor2_TelekomServisleri
        '
        Me.chk_Dahililer_Rapor2_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Dahililer_Rapor2_TelekomServisleri.Name = "chk_Dahililer_Rapor2_TelekomServisleri"
        Me.chk_Dahililer_Rapor2_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_TelekomServisleri.TabIndex = 7
        Me.chk_Dahililer_Rapor2_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Dahililer_Rapor2_MesajServisleri
        '
        Me.chk_Dahililer_Rapor2_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Dahililer_Rapor2_MesajServisleri.Name = "chk_Dahililer_Rapor2_MesajServisleri"
        Me.chk_Dahililer_Rapor2_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_MesajServisleri.TabIndex = 6
        Me.chk_Dahililer_Rapor2_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Dahililer_Rapor2_ISPServisleri
        '
        Me.chk_Dahililer_Rapor2_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Dahililer_Rapor2_ISPServisleri.Name = "chk_Dahililer_Rapor2_ISPServisleri"
        Me.chk_Dahililer_Rapor2_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_ISPServisleri.TabIndex = 5
        Me.chk_Dahililer_Rapor2_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Dahililer_Rapor2_UcretsizServisler
        '
        Me.chk_Dahililer_Rapor2_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Dahililer_Rapor2_UcretsizServisler.Name = "chk_Dahililer_Rapor2_UcretsizServisler"
        Me.chk_Dahililer_Rapor2_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_UcretsizServisler.TabIndex = 4
        Me.chk_Dahililer_Rapor2_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Dahililer_Rapor2_CepTelefonu
        '
        Me.chk_Dahililer_Rapor2_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Dahililer_Rapor2_CepTelefonu.Name = "chk_Dahililer_Rapor2_CepTelefonu"
        Me.chk_Dahililer_Rapor2_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_CepTelefonu.TabIndex = 3
        Me.chk_Dahililer_Rapor2_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Dahililer_Rapor2_Milletlerarasi
        '
        Me.chk_Dahililer_Rapor2_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Dahililer_Rapor2_Milletlerarasi.Name = "chk_Dahililer_Rapor2_Milletlerarasi"
        Me.chk_Dahililer_Rapor2_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_Milletlerarasi.TabIndex = 2
        Me.chk_Dahililer_Rapor2_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Dahililer_Rapor2_Sehirlerarasi
        '
        Me.chk_Dahililer_Rapor2_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Dahililer_Rapor2_Sehirlerarasi.Name = "chk_Dahililer_Rapor2_Sehirlerarasi"
        Me.chk_Dahililer_Rapor2_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_Sehirlerarasi.TabIndex = 1
        Me.chk_Dahililer_Rapor2_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Dahililer_Rapor2_Sehirici
        '
        Me.chk_Dahililer_Rapor2_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Dahililer_Rapor2_Sehirici.Name = "chk_Dahililer_Rapor2_Sehirici"
        Me.chk_Dahililer_Rapor2_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Dahililer_Rapor2_Sehirici.TabIndex = 0
        Me.chk_Dahililer_Rapor2_Sehirici.Text = "Şehiriçi"
        '
        'btn_Dahililer_Rapor2_RaporAl
        '
        Me.btn_Dahililer_Rapor2_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Dahililer_Rapor2_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Dahililer_Rapor2_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Dahililer_Rapor2_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Dahililer_Rapor2_RaporAl.Name = "btn_Dahililer_Rapor2_RaporAl"
        Me.btn_Dahililer_Rapor2_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Dahililer_Rapor2_RaporAl.TabIndex = 7
        Me.btn_Dahililer_Rapor2_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Dahililer_Rapor2_TarihAraligi
        '
        Me.grb_Dahililer_Rapor2_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor2_Tarih2)
        Me.grb_Dahililer_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Dahililer_Rapor2_Tarih1)
        Me.grb_Dahililer_Rapor2_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Dahililer_Rapor2_TarihAraligi.Name = "grb_Dahililer_Rapor2_TarihAraligi"
        Me.grb_Dahililer_Rapor2_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Dahililer_Rapor2_TarihAraligi.TabIndex = 6
        Me.grb_Dahililer_Rapor2_TarihAraligi.TabStop = False
        Me.grb_Dahililer_Rapor2_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Dahililer_Rapor2_Tarih2
        '
        Me.dtp_Dahililer_Rapor2_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor2_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Dahililer_Rapor2_Tarih2.Name = "dtp_Dahililer_Rapor2_Tarih2"
        Me.dtp_Dahililer_Rapor2_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor2_Tarih2.TabIndex = 1
        '
        'dtp_Dahililer_Rapor2_Tarih1
        '
        Me.dtp_Dahililer_Rapor2_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Dahililer_Rapor2_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Dahililer_Rapor2_Tarih1.Name = "dtp_Dahililer_Rapor2_Tarih1"
        Me.dtp_Dahililer_Rapor2_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Dahililer_Rapor2_Tarih1.TabIndex = 0
        '
        'lbl_Dahililer_SM02
        '
        Me.lbl_Dahililer_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Dahililer_SM02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Dahililer_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Dahililer_SM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_SM02.ForeColor = System.Drawing.Color.White
        Me.lbl_Dahililer_SM02.Image = CType(resources.GetObject("lbl_Dahililer_SM02.Image"), System.Drawing.Image)
        Me.lbl_Dahililer_SM02.Location = New System.Drawing.Point(0, 501)
        Me.lbl_Dahililer_SM02.Name = "lbl_Dahililer_SM02"
        Me.lbl_Dahililer_SM02.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Dahililer_SM02.TabIndex = 62
        Me.lbl_Dahililer_SM02.Tag = "2"
        Me.lbl_Dahililer_SM02.Text = " Süre Raporu"
        Me.lbl_Dahililer_SM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Dahililer_SM01
        '
        Me.pnl_Dahililer_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Dahililer_SM01.Controls.Add(Me.grb_Dahililer_Rapor1_Dahililer)
        Me.pnl_Dahililer_SM01.Controls.Add(Me.grb_Dahililer_Rapor1_AramaYonu)
        Me.pnl_Dahililer_SM01.Controls.Add(Me.grb_Dahililer_Rapor1_AramaTipi)
        Me.pnl_Dahililer_SM01.Controls.Add(Me.btn_Dahililer_Rapor1_RaporAl)
        Me.pnl_Dahililer_SM01.Controls.Add(Me.grb_Dahililer_Rapor1_TarihAraligi)
        Me.pnl_Dahililer_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Dahililer_SM01.Location = New System.Drawing.Point(0, 37)
        Me.pnl_Dahililer_SM01.Name = "pnl_Dahililer_SM01"
        Me.pnl_Dahililer_SM01.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Dahililer_SM01.TabIndex = 61
        '
        'grb_Dahililer_Rapor1_Dahililer
        '
        Me.grb_Dahililer_Rapor1_Dahililer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Dahililer_Rapor1_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor1_Temizle)
        Me.grb_Dahililer_Rapor1_Dahililer.Controls.Add(Me.lbl_Dahililer_Rapor1_Dummy)
        Me.grb_Dahililer_Rapor1_Dahililer.Controls.Add(Me.llb_Dahililer_Rapor1_TumunuSec)
        Me.grb_Dahililer_Rapor1_Dahililer.Controls.Add(Me.clb_Dahililer_Rapor1_Dahililer)
        Me.grb_Dahililer_Rapor1_Dahililer.Location = New System.Drawing.Point(8, 304)
        Me.grb_Dahililer_Rapor1_Dahililer.Name = "grb_Dahililer_Rapor1_Dahililer"
        Me.grb_Dahililer_Rapor1_Dahililer.Size = New System.Drawing.Size(165, 124)
        Me.grb_Dahililer_Rapor1_Dahililer.TabIndex = 8
        Me.grb_Dahililer_Rapor1_Dahililer.TabStop = False
        Me.grb_Dahililer_Rapor1_Dahililer.Text = "Dahililer"
        '
        'llb_Dahililer_Rapor1_Temizle
        '
        Me.llb_Dahililer_Rapor1_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Dahililer_Rapor1_Temizle.Name = "llb_Dahililer_Rapor1_Temizle"
        Me.llb_Dahililer_Rapor1_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Dahililer_Rapor1_Temizle.TabIndex = 3
        Me.llb_Dahililer_Rapor1_Temizle.TabStop = True
        Me.llb_Dahililer_Rapor1_Temizle.Text = "Temizle"
        Me.llb_Dahililer_Rapor1_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Dahililer_Rapor1_Dummy
        '
        Me.lbl_Dahililer_Rapor1_Dummy.AutoSize = True
        Me.lbl_Dahililer_Rapor1_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer_Rapor1_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Dahililer_Rapor1_Dummy.Name = "lbl_Dahililer_Rapor1_Dummy"
        Me.lbl_Dahililer_Rapor1_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Dahililer_Rapor1_Dummy.TabIndex = 2
        Me.lbl_Dahililer_Rapor1_Dummy.Text = "/"
        '
        'llb_Dahililer_Rapor1_TumunuSec
        '
        Me.llb_Dahililer_Rapor1_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Dahililer_Rapor1_TumunuSec.Name = "llb_Dahililer_Rapor1_TumunuSec"
        Me.llb_Dahililer_Rapor1_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Dahililer_Rapor1_TumunuSec.TabIndex = 1
        Me.llb_Dahililer_Rapor1_TumunuSec.TabStop = True
        Me.llb_Dahililer_Rapor1_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Dahililer_Rapor1_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Dahililer_Rapor1_Dahililer
        '
        Me.clb_Dahililer_Rapor1_Dahililer.CheckOnClick = True
        Me.clb_Dahililer_Rapor1_Dahililer.Location = New System.Drawing.Point(8, 16)
        Me.clb_Dahililer_Rapor1_Dahililer.Name = "clb_Dahililer_Rapor1_Dahililer"
        Me.clb_Dahililer_Rapor1_Dahililer.Size = New System.Drawing.Size(148, 79)
        Me.clb_Dahililer_Rapor1_Dahililer.TabIndex = 0
        '
        'grb_Dahililer_Rapor1_AramaYonu
        '
        Me.grb_Dahililer_Rapor1_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    End Sub
#End Region
End Class
