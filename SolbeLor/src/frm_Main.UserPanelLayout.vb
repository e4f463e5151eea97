Imports System.Math
Imports Microsoft.Win32
Imports System.Management
Imports System.Data.OleDb
Imports MultiChart
Imports System.Security.Cryptography
Imports System.Data.Odbc

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'lbl_Kullanicilar_KullaniciInfoScrollDown
        '
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.Location = New System.Drawing.Point(51, 6)
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.Name = "lbl_Kullanicilar_KullaniciInfoScrollDown"
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.TabIndex = 2
        Me.lbl_Kullanicilar_KullaniciInfoScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.PictureBox26)
        Me.Panel25.Controls.Add(Me.PictureBox25)
        Me.Panel25.Controls.Add(Me.Panel61)
        Me.Panel25.Controls.Add(Me.btn_Kullanicilar_KullaniciCurrent)
        Me.Panel25.Controls.Add(Me.btn_Kullanicilar_KullaniciNext)
        Me.Panel25.Controls.Add(Me.btn_Kullanicilar_KullaniciPrevious)
        Me.Panel25.Controls.Add(Me.lbl_Kullanicilar_KullaniciInfoHead)
        Me.Panel25.Controls.Add(Me.rad_Kullanicilar_KullaniciTypeAmount)
        Me.Panel25.Controls.Add(Me.rad_Kullanicilar_KullaniciTypeDuration)
        Me.Panel25.Controls.Add(Me.rad_Kullanicilar_KullaniciTypeCost)
        Me.Panel25.Controls.Add(Me.lbl_Kullanicilar_KullaniciInfoScrollUp)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(178, 78)
        Me.Panel25.TabIndex = 2
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(0, 76)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(178, 2)
        Me.PictureBox26.TabIndex = 25
        Me.PictureBox26.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(0, 48)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(178, 3)
        Me.PictureBox25.TabIndex = 24
        Me.PictureBox25.TabStop = False
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel61.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel61.Location = New System.Drawing.Point(0, 0)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(178, 1)
        Me.Panel61.TabIndex = 23
        '
        'btn_Kullanicilar_KullaniciCurrent
        '
        Me.btn_Kullanicilar_KullaniciCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_KullaniciCurrent.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Kullanicilar_KullaniciCurrent.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_KullaniciCurrent.Image = CType(resources.GetObject("btn_Kullanicilar_KullaniciCurrent.Image"), System.Drawing.Image)
        Me.btn_Kullanicilar_KullaniciCurrent.Location = New System.Drawing.Point(32, 4)
        Me.btn_Kullanicilar_KullaniciCurrent.Name = "btn_Kullanicilar_KullaniciCurrent"
        Me.btn_Kullanicilar_KullaniciCurrent.Size = New System.Drawing.Size(24, 24)
        Me.btn_Kullanicilar_KullaniciCurrent.TabIndex = 1
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Kullanicilar_KullaniciCurrent, "İçinde Bulunduğunuz Ay")
        '
        'btn_Kullanicilar_KullaniciNext
        '
        Me.btn_Kullanicilar_KullaniciNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_KullaniciNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Kullanicilar_KullaniciNext.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_KullaniciNext.Image = CType(resources.GetObject("btn_Kullanicilar_KullaniciNext.Image"), System.Drawing.Image)
        Me.btn_Kullanicilar_KullaniciNext.Location = New System.Drawing.Point(60, 4)
        Me.btn_Kullanicilar_KullaniciNext.Name = "btn_Kullanicilar_KullaniciNext"
        Me.btn_Kullanicilar_KullaniciNext.Size = New System.Drawing.Size(24, 24)
        Me.btn_Kullanicilar_KullaniciNext.TabIndex = 2
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Kullanicilar_KullaniciNext, "Sonraki Ay")
        '
        'btn_Kullanicilar_KullaniciPrevious
        '
        Me.btn_Kullanicilar_KullaniciPrevious.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_KullaniciPrevious.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Kullanicilar_KullaniciPrevious.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_KullaniciPrevious.Image = CType(resources.GetObject("btn_Kullanicilar_KullaniciPrevious.Image"), System.Drawing.Image)
        Me.btn_Kullanicilar_KullaniciPrevious.Location = New System.Drawing.Point(4, 4)
        Me.btn_Kullanicilar_KullaniciPrevious.Name = "btn_Kullanicilar_KullaniciPrevious"
        Me.btn_Kullanicilar_KullaniciPrevious.Size = New System.Drawing.Size(24, 24)
        Me.btn_Kullanicilar_KullaniciPrevious.TabIndex = 0
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Kullanicilar_KullaniciPrevious, "Önceki Ay")
        '
        'lbl_Kullanicilar_KullaniciInfoHead
        '
        Me.lbl_Kullanicilar_KullaniciInfoHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_KullaniciInfoHead.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.lbl_Kullanicilar_KullaniciInfoHead.Location = New System.Drawing.Point(3, 34)
        Me.lbl_Kullanicilar_KullaniciInfoHead.Name = "lbl_Kullanicilar_KullaniciInfoHead"
        Me.lbl_Kullanicilar_KullaniciInfoHead.Size = New System.Drawing.Size(172, 12)
        Me.lbl_Kullanicilar_KullaniciInfoHead.TabIndex = 19
        Me.lbl_Kullanicilar_KullaniciInfoHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Kullanicilar_KullaniciTypeAmount
        '
        Me.rad_Kullanicilar_KullaniciTypeAmount.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Kullanicilar_KullaniciTypeAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Kullanicilar_KullaniciTypeAmount.Image = CType(resources.GetObject("rad_Kullanicilar_KullaniciTypeAmount.Image"), System.Drawing.Image)
        Me.rad_Kullanicilar_KullaniciTypeAmount.Location = New System.Drawing.Point(151, 4)
        Me.rad_Kullanicilar_KullaniciTypeAmount.Name = "rad_Kullanicilar_KullaniciTypeAmount"
        Me.rad_Kullanicilar_KullaniciTypeAmount.Size = New System.Drawing.Size(24, 24)
        Me.rad_Kullanicilar_KullaniciTypeAmount.TabIndex = 5
        Me.rad_Kullanicilar_KullaniciTypeAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Kullanicilar_KullaniciTypeAmount, "Adet")
        '
        'rad_Kullanicilar_KullaniciTypeDuration
        '
        Me.rad_Kullanicilar_KullaniciTypeDuration.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Kullanicilar_KullaniciTypeDuration.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Kullanicilar_KullaniciTypeDuration.Image = CType(resources.GetObject("rad_Kullanicilar_KullaniciTypeDuration.Image"), System.Drawing.Image)
        Me.rad_Kullanicilar_KullaniciTypeDuration.Location = New System.Drawing.Point(123, 4)
        Me.rad_Kullanicilar_KullaniciTypeDuration.Name = "rad_Kullanicilar_KullaniciTypeDuration"
        Me.rad_Kullanicilar_KullaniciTypeDuration.Size = New System.Drawing.Size(24, 24)
        Me.rad_Kullanicilar_KullaniciTypeDuration.TabIndex = 4
        Me.rad_Kullanicilar_KullaniciTypeDuration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Kullanicilar_KullaniciTypeDuration, "Süre")
        '
        'rad_Kullanicilar_KullaniciTypeCost
        '
        Me.rad_Kullanicilar_KullaniciTypeCost.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Kullanicilar_KullaniciTypeCost.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Kullanicilar_KullaniciTypeCost.Checked = True
        Me.rad_Kullanicilar_KullaniciTypeCost.Image = CType(resources.GetObject("rad_Kullanicilar_KullaniciTypeCost.Image"), System.Drawing.Image)
        Me.rad_Kullanicilar_KullaniciTypeCost.Location = New System.Drawing.Point(95, 4)
        Me.rad_Kullanicilar_KullaniciTypeCost.Name = "rad_Kullanicilar_KullaniciTypeCost"
        Me.rad_Kullanicilar_KullaniciTypeCost.Size = New System.Drawing.Size(24, 24)
        Me.rad_Kullanicilar_KullaniciTypeCost.TabIndex = 3
        Me.rad_Kullanicilar_KullaniciTypeCost.TabStop = True
        Me.rad_Kullanicilar_KullaniciTypeCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Kullanicilar_KullaniciTypeCost, "Ücret")
        '
        'lbl_Kullanicilar_KullaniciInfoScrollUp
        '
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.Image = CType(resources.GetObject("lbl_Kullanicilar_KullaniciInfoScrollUp.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.Location = New System.Drawing.Point(51, 56)
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.Name = "lbl_Kullanicilar_KullaniciInfoScrollUp"
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.TabIndex = 3
        Me.lbl_Kullanicilar_KullaniciInfoScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel26.Location = New System.Drawing.Point(674, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(14, 260)
        Me.Panel26.TabIndex = 1
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel27.Location = New System.Drawing.Point(0, 0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(14, 260)
        Me.Panel27.TabIndex = 0
        '
        'mct_Kullanicilar_Kullanici
        '
        Me.mct_Kullanicilar_Kullanici.Location = New System.Drawing.Point(16, 4)
        Me.mct_Kullanicilar_Kullanici.Name = "mct_Kullanicilar_Kullanici"
        Me.mct_Kullanicilar_Kullanici.ShowLegend = False
        Me.mct_Kullanicilar_Kullanici.Size = New System.Drawing.Size(476, 272)
        Me.mct_Kullanicilar_Kullanici.TabIndex = 23
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel28.Controls.Add(Me.PictureBox3)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel28.Location = New System.Drawing.Point(0, 295)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(688, 15)
        Me.Panel28.TabIndex = 2
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.Location = New System.Drawing.Point(0, 21)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(688, 14)
        Me.Panel29.TabIndex = 1
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.PictureBox4)
        Me.Panel30.Controls.Add(Me.lbl_Kullanicilar_Kullanici)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(688, 21)
        Me.Panel30.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(480, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'lbl_Kullanicilar_Kullanici
        '
        Me.lbl_Kullanicilar_Kullanici.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lbl_Kullanicilar_Kullanici.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Kullanicilar_Kullanici.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_Kullanici.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.lbl_Kullanicilar_Kullanici.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Kullanicilar_Kullanici.Name = "lbl_Kullanicilar_Kullanici"
        Me.lbl_Kullanicilar_Kullanici.Size = New System.Drawing.Size(480, 21)
        Me.lbl_Kullanicilar_Kullanici.TabIndex = 0
        Me.lbl_Kullanicilar_Kullanici.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnl_Kullanicilar_SlideMenu
        '
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.lbl_Kullanicilar_SM_Dummy)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.pnl_Kullanicilar_SM04)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.lbl_Kullanicilar_SM04)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.pnl_Kullanicilar_SM03)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.lbl_Kullanicilar_SM03)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.pnl_Kullanicilar_SM02)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.lbl_Kullanicilar_SM02)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.pnl_Kullanicilar_SM01)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.lbl_Kullanicilar_SM01)
        Me.pnl_Kullanicilar_SlideMenu.Controls.Add(Me.lbl_Kullanicilar_SM_Top)
        Me.pnl_Kullanicilar_SlideMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Kullanicilar_SlideMenu.Location = New System.Drawing.Point(700, 0)
        Me.pnl_Kullanicilar_SlideMenu.Name = "pnl_Kullanicilar_SlideMenu"
        Me.pnl_Kullanicilar_SlideMenu.Size = New System.Drawing.Size(180, 5000)
        Me.pnl_Kullanicilar_SlideMenu.TabIndex = 26
        '
        'lbl_Kullanicilar_SM_Dummy
        '
        Me.lbl_Kullanicilar_SM_Dummy.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Kullanicilar_SM_Dummy.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Kullanicilar_SM_Dummy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_SM_Dummy.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_SM_Dummy.Image = CType(resources.GetObject("lbl_Kullanicilar_SM_Dummy.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_SM_Dummy.Location = New System.Drawing.Point(0, 1809)
        Me.lbl_Kullanicilar_SM_Dummy.Name = "lbl_Kullanicilar_SM_Dummy"
        Me.lbl_Kullanicilar_SM_Dummy.Size = New System.Drawing.Size(180, 27)
        Me.lbl_Kullanicilar_SM_Dummy.TabIndex = 78
        Me.lbl_Kullanicilar_SM_Dummy.Tag = ""
        Me.lbl_Kullanicilar_SM_Dummy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Kullanicilar_SM04
        '
        Me.pnl_Kullanicilar_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Kullanicilar_SM04.Controls.Add(Me.grb_Kullanicilar_Rapor4_Kullanicilar)
        Me.pnl_Kullanicilar_SM04.Controls.Add(Me.grb_Kullanicilar_Rapor4_AramaYonu)
        Me.pnl_Kullanicilar_SM04.Controls.Add(Me.grb_Kullanicilar_Rapor4_TarihAraligi)
        Me.pnl_Kullanicilar_SM04.Controls.Add(Me.btn_Kullanicilar_Rapor4_RaporAl)
        Me.pnl_Kullanicilar_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Kullanicilar_SM04.Location = New System.Drawing.Point(0, 1501)
        Me.pnl_Kullanicilar_SM04.Name = "pnl_Kullanicilar_SM04"
        Me.pnl_Kullanicilar_SM04.Size = New System.Drawing.Size(180, 308)
        Me.pnl_Kullanicilar_SM04.TabIndex = 71
        '
        'grb_Kullanicilar_Rapor4_Kullanicilar
        '
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor4_Temizle)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Controls.Add(Me.lbl_Kullanicilar_Rapor4_Dummy)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor4_TumunuSec)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Controls.Add(Me.clb_Kullanicilar_Rapor4_Kullanicilar)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Location = New System.Drawing.Point(8, 148)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Name = "grb_Kullanicilar_Rapor4_Kullanicilar"
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.TabIndex = 24
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.TabStop = False
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.Text = "Kullanıcılar"
        '
        'llb_Kullanicilar_Rapor4_Temizle
        '
        Me.llb_Kullanicilar_Rapor4_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Kullanicilar_Rapor4_Temizle.Name = "llb_Kullanicilar_Rapor4_Temizle"
        Me.llb_Kullanicilar_Rapor4_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Kullanicilar_Rapor4_Temizle.TabIndex = 6
        Me.llb_Kullanicilar_Rapor4_Temizle.TabStop = True
        Me.llb_Kullanicilar_Rapor4_Temizle.Text = "Temizle"
        Me.llb_Kullanicilar_Rapor4_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Kullanicilar_Rapor4_Dummy
        '
        Me.lbl_Kullanicilar_Rapor4_Dummy.AutoSize = True
        Me.lbl_Kullanicilar_Rapor4_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_Rapor4_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Kullanicilar_Rapor4_Dummy.Name = "lbl_Kullanicilar_Rapor4_Dummy"
        Me.lbl_Kullanicilar_Rapor4_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Kullanicilar_Rapor4_Dummy.TabIndex = 5
        Me.lbl_Kullanicilar_Rapor4_Dummy.Text = "/"
        '
        'llb_Kullanicilar_Rapor4_TumunuSec
        '
        Me.llb_Kullanicilar_Rapor4_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Kullanicilar_Rapor4_TumunuSec.Name = "llb_Kullanicilar_Rapor4_TumunuSec"
        Me.llb_Kullanicilar_Rapor4_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Kullanicilar_Rapor4_TumunuSec.TabIndex = 4
        Me.llb_Kullanicilar_Rapor4_TumunuSec.TabStop = True
        Me.llb_Kullanicilar_Rapor4_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Kullanicilar_Rapor4_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Kullanicilar_Rapor4_Kullanicilar
        '
        Me.clb_Kullanicilar_Rapor4_Kullanicilar.CheckOnClick = True
        Me.clb_Kullanicilar_Rapor4_Kullanicilar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Kullanicilar_Rapor4_Kullanicilar.Name = "clb_Kullanicilar_Rapor4_Kullanicilar"
        Me.clb_Kullanicilar_Rapor4_Kullanicilar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Kullanicilar_Rapor4_Kullanicilar.TabIndex = 0
        '
        'grb_Kullanicilar_Rapor4_AramaYonu
        '
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor4_YonIcdis)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor4_YonIc)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor4_YonDis)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Name = "grb_Kullanicilar_Rapor4_AramaYonu"
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor4_AramaYonu.TabIndex = 23
        Me.grb_Kullanicilar_Rapor4_AramaYonu.TabStop = False
        Me.grb_Kullanicilar_Rapor4_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Kullanicilar_Rapor4_YonIcdis
        '
        Me.rad_Kullanicilar_Rapor4_YonIcdis.Checked = True
        Me.rad_Kullanicilar_Rapor4_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Kullanicilar_Rapor4_YonIcdis.Name = "rad_Kullanicilar_Rapor4_YonIcdis"
        Me.rad_Kullanicilar_Rapor4_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor4_YonIcdis.TabIndex = 0
        Me.rad_Kullanicilar_Rapor4_YonIcdis.TabStop = True
        Me.rad_Kullanicilar_Rapor4_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Kullanicilar_Rapor4_YonIc
        '
        Me.rad_Kullanicilar_Rapor4_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Kullanicilar_Rapor4_YonIc.Name = "rad_Kullanicilar_Rapor4_YonIc"
        Me.rad_Kullanicilar_Rapor4_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor4_YonIc.TabIndex = 1
        Me.rad_Kullanicilar_Rapor4_YonIc.Text = "Gelen"
        '
        'rad_Kullanicilar_Rapor4_YonDis
        '
        Me.rad_Kullanicilar_Rapor4_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Kullanicilar_Rapor4_YonDis.Name = "rad_Kullanicilar_Rapor4_YonDis"
        Me.rad_Kullanicilar_Rapor4_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor4_YonDis.TabIndex = 2
        Me.rad_Kullanicilar_Rapor4_YonDis.Text = "Giden"
        '
        'grb_Kullanicilar_Rapor4_TarihAraligi
        '
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor4_Tarih2)
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor4_Tarih1)
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Name = "grb_Kullanicilar_Rapor4_TarihAraligi"
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.TabIndex = 22
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.TabStop = False
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Kullanicilar_Rapor4_Tarih2
        '
        Me.dtp_Kullanicilar_Rapor4_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor4_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Kullanicilar_Rapor4_Tarih2.Name = "dtp_Kullanicilar_Rapor4_Tarih2"
        Me.dtp_Kullanicilar_Rapor4_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor4_Tarih2.TabIndex = 1
        '
        'dtp_Kullanicilar_Rapor4_Tarih1
        '
        Me.dtp_Kullanicilar_Rapor4_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor4_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Kullanicilar_Rapor4_Tarih1.Name = "dtp_Kullanicilar_Rapor4_Tarih1"
        Me.dtp_Kullanicilar_Rapor4_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor4_Tarih1.TabIndex = 0
        '
        'btn_Kullanicilar_Rapor4_RaporAl
        '
        Me.btn_Kullanicilar_Rapor4_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Kullanicilar_Rapor4_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_Rapor4_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_Rapor4_RaporAl.Location = New System.Drawing.Point(60, 278)
        Me.btn_Kullanicilar_Rapor4_RaporAl.Name = "btn_Kullanicilar_Rapor4_RaporAl"
        Me.btn_Kullanicilar_Rapor4_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Kullanicilar_Rapor4_RaporAl.TabIndex = 20
        Me.btn_Kullanicilar_Rapor4_RaporAl.Text = "Raporu Hazırla"
        '
        'lbl_Kullanicilar_SM04
        '
        Me.lbl_Kullanicilar_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Kullanicilar_SM04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Kullanicilar_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Kullanicilar_SM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_SM04.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_SM04.Image = CType(resources.GetObject("lbl_Kullanicilar_SM04.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_SM04.Location = New System.Drawing.Point(0, 1477)
        Me.lbl_Kullanicilar_SM04.Name = "lbl_Kullanicilar_SM04"
        Me.lbl_Kullanicilar_SM04.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Kullanicilar_SM04.TabIndex = cIntBannerHeight
        Me.lbl_Kullanicilar_SM04.Tag = "4"
        Me.lbl_Kullanicilar_SM04.Text = " Arama Yönü Oran Raporu"
        Me.lbl_Kullanicilar_SM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Kullanicilar_SM03
        '
        Me.pnl_Kullanicilar_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Kullanicilar_SM03.Controls.Add(Me.grb_Kullanicilar_Rapor3_Kullanicilar)
        Me.pnl_Kullanicilar_SM03.Controls.Add(Me.grb_Kullanicilar_Rapor3_AramaYonu)
        Me.pnl_Kullanicilar_SM03.Controls.Add(Me.grb_Kullanicilar_Rapor3_AramaTipi)
        Me.pnl_Kullanicilar_SM03.Controls.Add(Me.btn_Kullanicilar_Rapor3_RaporAl)
        Me.pnl_Kullanicilar_SM03.Controls.Add(Me.grb_Kullanicilar_Rapor3_TarihAraligi)
        Me.pnl_Kullanicilar_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Kullanicilar_SM03.Location = New System.Drawing.Point(0, 1013)
        Me.pnl_Kullanicilar_SM03.Name = "pnl_Kullanicilar_SM03"
        Me.pnl_Kullanicilar_SM03.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Kullanicilar_SM03.TabIndex = 64
        '
        'grb_Kullanicilar_Rapor3_Kullanicilar
        '
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor3_Temizle)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Controls.Add(Me.lbl_Kullanicilar_Rapor3_Dummy)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor3_TumunuSec)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Controls.Add(Me.clb_Kullanicilar_Rapor3_Kullanicilar)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Name = "grb_Kullanicilar_Rapor3_Kullanicilar"
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.TabIndex = 14
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.TabStop = False
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.Text = "Kullanıcılar"
        '
        'llb_Kullanicilar_Rapor3_Temizle
        '
        Me.llb_Kullanicilar_Rapor3_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Kullanicilar_Rapor3_Temizle.Name = "llb_Kullanicilar_Rapor3_Temizle"
        Me.llb_Kullanicilar_Rapor3_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Kullanicilar_Rapor3_Temizle.TabIndex = 6
        Me.llb_Kullanicilar_Rapor3_Temizle.TabStop = True
        Me.llb_Kullanicilar_Rapor3_Temizle.Text = "Temizle"
        Me.llb_Kullanicilar_Rapor3_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Kullanicilar_Rapor3_Dummy
        '
        Me.lbl_Kullanicilar_Rapor3_Dummy.AutoSize = True
        Me.lbl_Kullanicilar_Rapor3_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_Rapor3_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Kullanicilar_Rapor3_Dummy.Name = "lbl_Kullanicilar_Rapor3_Dummy"
        Me.lbl_Kullanicilar_Rapor3_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Kullanicilar_Rapor3_Dummy.TabIndex = 5
        Me.lbl_Kullanicilar_Rapor3_Dummy.Text = "/"
        '
        'llb_Kullanicilar_Rapor3_TumunuSec
        '
        Me.llb_Kullanicilar_Rapor3_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Kullanicilar_Rapor3_TumunuSec.Name = "llb_Kullanicilar_Rapor3_TumunuSec"
        Me.llb_Kullanicilar_Rapor3_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Kullanicilar_Rapor3_TumunuSec.TabIndex = 4
        Me.llb_Kullanicilar_Rapor3_TumunuSec.TabStop = True
        Me.llb_Kullanicilar_Rapor3_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Kullanicilar_Rapor3_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Kullanicilar_Rapor3_Kullanicilar
        '
        Me.clb_Kullanicilar_Rapor3_Kullanicilar.CheckOnClick = True
        Me.clb_Kullanicilar_Rapor3_Kullanicilar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Kullanicilar_Rapor3_Kullanicilar.Name = "clb_Kullanicilar_Rapor3_Kullanicilar"
        Me.clb_Kullanicilar_Rapor3_Kullanicilar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Kullanicilar_Rapor3_Kullanicilar.TabIndex = 0
        '
        'grb_Kullanicilar_Rapor3_AramaYonu
        '
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor3_YonIcdis)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor3_YonIc)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor3_YonDis)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Name = "grb_Kullanicilar_Rapor3_AramaYonu"
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor3_AramaYonu.TabIndex = 13
        Me.grb_Kullanicilar_Rapor3_AramaYonu.TabStop = False
        Me.grb_Kullanicilar_Rapor3_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Kullanicilar_Rapor3_YonIcdis
        '
        Me.rad_Kullanicilar_Rapor3_YonIcdis.Checked = True
        Me.rad_Kullanicilar_Rapor3_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Kullanicilar_Rapor3_YonIcdis.Name = "rad_Kullanicilar_Rapor3_YonIcdis"
        Me.rad_Kullanicilar_Rapor3_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor3_YonIcdis.TabIndex = 0
        Me.rad_Kullanicilar_Rapor3_YonIcdis.TabStop = True
        Me.rad_Kullanicilar_Rapor3_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Kullanicilar_Rapor3_YonIc
        '
        Me.rad_Kullanicilar_Rapor3_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Kullanicilar_Rapor3_YonIc.Name = "rad_Kullanicilar_Rapor3_YonIc"
        Me.rad_Kullanicilar_Rapor3_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor3_YonIc.TabIndex = 1
        Me.rad_Kullanicilar_Rapor3_YonIc.Text = "Gelen"
        '
        'rad_Kullanicilar_Rapor3_YonDis
        '
        Me.rad_Kullanicilar_Rapor3_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Kullanicilar_Rapor3_YonDis.Name = "rad_Kullanicilar_Rapor3_YonDis"
        Me.rad_Kullanicilar_Rapor3_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor3_YonDis.TabIndex = 2
        Me.rad_Kullanicilar_Rapor3_YonDis.Text = "Giden"
        '
        'grb_Kullanicilar_Rapor3_AramaTipi
        '
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_TelekomServisleri)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_MesajServisleri)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_ISPServisleri)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_UcretsizServisler)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_CepTelefonu)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_Milletlerarasi)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_Sehirlerarasi)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor3_Sehirici)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Name = "grb_Kullanicilar_Rapor3_AramaTipi"
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Kullanicilar_Rapor3_AramaTipi.TabIndex = 12
        Me.grb_Kullanicilar_Rapor3_AramaTipi.TabStop = False
        Me.grb_Kullanicilar_Rapor3_AramaTipi.Text = "Arama Tipi"
        '
        'chk_Kullanicilar_Rapor3_TelekomServisleri
        '
        Me.chk_Kullanicilar_Rapor3_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Kullanicilar_Rapor3_TelekomServisleri.Name = "chk_Kullanicilar_Rapor3_TelekomServisleri"
        Me.chk_Kullanicilar_Rapor3_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_TelekomServisleri.TabIndex = 7
        Me.chk_Kullanicilar_Rapor3_TelekomServisleri.Text = "Telekom Servisleri"
        '
        'chk_Kullanicilar_Rapor3_MesajServisleri
        '
        Me.chk_Kullanicilar_Rapor3_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Kullanicilar_Rapor3_MesajServisleri.Name = "chk_Kullanicilar_Rapor3_MesajServisleri"
        Me.chk_Kullanicilar_Rapor3_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_MesajServisleri.TabIndex = 6
        Me.chk_Kullanicilar_Rapor3_MesajServisleri.Text = "Mesaj Servisleri"
        '
        'chk_Kullanicilar_Rapor3_ISPServisleri
        '
        Me.chk_Kullanicilar_Rapor3_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Kullanicilar_Rapor3_ISPServisleri.Name = "chk_Kullanicilar_Rapor3_ISPServisleri"
        Me.chk_Kullanicilar_Rapor3_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_ISPServisleri.TabIndex = 5
        Me.chk_Kullanicilar_Rapor3_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Kullanicilar_Rapor3_UcretsizServisler
        '
        Me.chk_Kullanicilar_Rapor3_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Kullanicilar_Rapor3_UcretsizServisler.Name = "chk_Kullanicilar_Rapor3_UcretsizServisler"
        Me.chk_Kullanicilar_Rapor3_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_UcretsizServisler.TabIndex = 4
        Me.chk_Kullanicilar_Rapor3_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Kullanicilar_Rapor3_CepTelefonu
        '
        Me.chk_Kullanicilar_Rapor3_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Kullanicilar_Rapor3_CepTelefonu.Name = "chk_Kullanicilar_Rapor3_CepTelefonu"
        Me.chk_Kullanicilar_Rapor3_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_CepTelefonu.TabIndex = 3
        Me.chk_Kullanicilar_Rapor3_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Kullanicilar_Rapor3_Milletlerarasi
        '
        Me.chk_Kullanicilar_Rapor3_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Kullanicilar_Rapor3_Milletlerarasi.Name = "chk_Kullanicilar_Rapor3_Milletlerarasi"
        Me.chk_Kullanicilar_Rapor3_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_Milletlerarasi.TabIndex = 2
        Me.chk_Kullanicilar_Rapor3_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Kullanicilar_Rapor3_Sehirlerarasi
        '
        Me.chk_Kullanicilar_Rapor3_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Kullanicilar_Rapor3_Sehirlerarasi.Name = "chk_Kullanicilar_Rapor3_Sehirlerarasi"
        Me.chk_Kullanicilar_Rapor3_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_Sehirlerarasi.TabIndex = 1
        Me.chk_Kullanicilar_Rapor3_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Kullanicilar_Rapor3_Sehirici
        '
        Me.chk_Kullanicilar_Rapor3_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Kullanicilar_Rapor3_Sehirici.Name = "chk_Kullanicilar_Rapor3_Sehirici"
        Me.chk_Kullanicilar_Rapor3_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor3_Sehirici.TabIndex = 0
        Me.chk_Kullanicilar_Rapor3_Sehirici.Text = "Şehiriçi"
        '
        'btn_Kullanicilar_Rapor3_RaporAl
        '
        Me.btn_Kullanicilar_Rapor3_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Kullanicilar_Rapor3_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_Rapor3_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_Rapor3_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Kullanicilar_Rapor3_RaporAl.Name = "btn_Kullanicilar_Rapor3_RaporAl"
        Me.btn_Kullanicilar_Rapor3_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Kullanicilar_Rapor3_RaporAl.TabIndex = 11
        Me.btn_Kullanicilar_Rapor3_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Kullanicilar_Rapor3_TarihAraligi
        '
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor3_Tarih2)
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor3_Tarih1)
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Name = "grb_Kullanicilar_Rapor3_TarihAraligi"
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.TabIndex = 10
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.TabStop = False
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Kullanicilar_Rapor3_Tarih2
        '
        Me.dtp_Kullanicilar_Rapor3_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor3_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Kullanicilar_Rapor3_Tarih2.Name = "dtp_Kullanicilar_Rapor3_Tarih2"
        Me.dtp_Kullanicilar_Rapor3_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor3_Tarih2.TabIndex = 1
        '
        'dtp_Kullanicilar_Rapor3_Tarih1
        '
        Me.dtp_Kullanicilar_Rapor3_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor3_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Kullanicilar_Rapor3_Tarih1.Name = "dtp_Kullanicilar_Rapor3_Tarih1"
        Me.dtp_Kullanicilar_Rapor3_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor3_Tarih1.TabIndex = 0
        '
        'lbl_Kullanicilar_SM03
        '
        Me.lbl_Kullanicilar_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Kullanicilar_SM03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Kullanicilar_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Kullanicilar_SM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_SM03.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_SM03.Image = CType(resources.GetObject("lbl_Kullanicilar_SM03.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_SM03.Location = New System.Drawing.Point(0, 989)
        Me.lbl_Kullanicilar_SM03.Name = "lbl_Kullanicilar_SM03"
        Me.lbl_Kullanicilar_SM03.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Kullanicilar_SM03.TabIndex = 63
        Me.lbl_Kullanicilar_SM03.Tag = "3"
        Me.lbl_Kullanicilar_SM03.Text = " Ortalama Süre Raporu"
        Me.lbl_Kullanicilar_SM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Kullanicilar_SM02
        '
        Me.pnl_Kullanicilar_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Kullanicilar_SM02.Controls.Add(Me.grb_Kullanicilar_Rapor2_Kullanicilar)
        Me.pnl_Kullanicilar_SM02.Controls.Add(Me.grb_Kullanicilar_Rapor2_AramaYonu)
        Me.pnl_Kullanicilar_SM02.Controls.Add(Me.grb_Kullanicilar_Rapor2_AramaTipi)
        Me.pnl_Kullanicilar_SM02.Controls.Add(Me.btn_Kullanicilar_Rapor2_RaporAl)
        Me.pnl_Kullanicilar_SM02.Controls.Add(Me.grb_Kullanicilar_Rapor2_TarihAraligi)
        Me.pnl_Kullanicilar_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Kullanicilar_SM02.Location = New System.Drawing.Point(0, 525)
        Me.pnl_Kullanicilar_SM02.Name = "pnl_Kullanicilar_SM02"
        Me.pnl_Kullanicilar_SM02.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Kullanicilar_SM02.TabIndex = 62
        '
        'grb_Kullanicilar_Rapor2_Kullanicilar
        '
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor2_Temizle)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Controls.Add(Me.lbl_Kullanicilar_Rapor2_Dummy)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor2_TumunuSec)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Controls.Add(Me.clb_Kullanicilar_Rapor2_Kullanicilar)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Name = "grb_Kullanicilar_Rapor2_Kullanicilar"
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.TabIndex = 10
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.TabStop = False
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.Text = "Kullanıcılar"
        '
        'llb_Kullanicilar_Rapor2_Temizle
        '
        Me.llb_Kullanicilar_Rapor2_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Kullanicilar_Rapor2_Temizle.Name = "llb_Kullanicilar_Rapor2_Temizle"
        Me.llb_Kullanicilar_Rapor2_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Kullanicilar_Rapor2_Temizle.TabIndex = 6
        Me.llb_Kullanicilar_Rapor2_Temizle.TabStop = True
        Me.llb_Kullanicilar_Rapor2_Temizle.Text = "Temizle"
        Me.llb_Kullanicilar_Rapor2_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Kullanicilar_Rapor2_Dummy
        '
        Me.lbl_Kullanicilar_Rapor2_Dummy.AutoSize = True
        Me.lbl_Kullanicilar_Rapor2_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_Rapor2_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Kullanicilar_Rapor2_Dummy.Name = "lbl_Kullanicilar_Rapor2_Dummy"
        Me.lbl_Kullanicilar_Rapor2_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Kullanicilar_Rapor2_Dummy.TabIndex = 5
        Me.lbl_Kullanicilar_Rapor2_Dummy.Text = "/"
        '
        'llb_Kullanicilar_Rapor2_TumunuSec
        '
        Me.llb_Kullanicilar_Rapor2_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Kullanicilar_Rapor2_TumunuSec.Name = "llb_Kullanicilar_Rapor2_TumunuSec"
        Me.llb_Kullanicilar_Rapor2_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Kullanicilar_Rapor2_TumunuSec.TabIndex = 4
        Me.llb_Kullanicilar_Rapor2_TumunuSec.TabStop = True
        Me.llb_Kullanicilar_Rapor2_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Kullanicilar_Rapor2_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Kullanicilar_Rapor2_Kullanicilar
        '
        Me.clb_Kullanicilar_Rapor2_Kullanicilar.CheckOnClick = True
        Me.clb_Kullanicilar_Rapor2_Kullanicilar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Kullanicilar_Rapor2_Kullanicilar.Name = "clb_Kullanicilar_Rapor2_Kullanicilar"
        Me.clb_Kullanicilar_Rapor2_Kullanicilar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Kullanicilar_Rapor2_Kullanicilar.TabIndex = 0
        '
        'grb_Kullanicilar_Rapor2_AramaYonu
        '
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor2_YonIcdis)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor2_YonIc)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor2_YonDis)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Name = "grb_Kullanicilar_Rapor2_AramaYonu"
    End Sub

End Class
