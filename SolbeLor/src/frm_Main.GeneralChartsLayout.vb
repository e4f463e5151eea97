Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
		'
		'lbl_Genel_DepartmanInfo
		'
		Me.lbl_Genel_DepartmanInfo.TabIndex = 0
		'
		'Panel42
		'
		Me.Panel42.Controls.Add(Me.PictureBox18)
		Me.Panel42.Controls.Add(Me.lbl_Genel_DepartmanInfoScrollDown)
		Me.Panel42.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Panel42.Location = New System.Drawing.Point(0, 233)
		Me.Panel42.Name = "Panel42"
		Me.Panel42.Size = New System.Drawing.Size(178, 27)
		Me.Panel42.TabIndex = 3
		'
		'PictureBox18
		'
		Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
		Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox18.Name = "PictureBox18"
		Me.PictureBox18.Size = New System.Drawing.Size(178, 2)
		Me.PictureBox18.TabIndex = 21
		Me.PictureBox18.TabStop = False
		'
		'lbl_Genel_DepartmanInfoScrollDown
		'
		Me.lbl_Genel_DepartmanInfoScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lbl_Genel_DepartmanInfoScrollDown.Image = CType(resources.GetObject("lbl_Genel_DepartmanInfoScrollDown.Image"), System.Drawing.Image)
		Me.lbl_Genel_DepartmanInfoScrollDown.Location = New System.Drawing.Point(51, 6)
		Me.lbl_Genel_DepartmanInfoScrollDown.Name = "lbl_Genel_DepartmanInfoScrollDown"
		Me.lbl_Genel_DepartmanInfoScrollDown.Size = New System.Drawing.Size(77, 16)
		Me.lbl_Genel_DepartmanInfoScrollDown.TabIndex = 2
		Me.lbl_Genel_DepartmanInfoScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel43
		'
		Me.Panel43.Controls.Add(Me.PictureBox20)
		Me.Panel43.Controls.Add(Me.Panel58)
		Me.Panel43.Controls.Add(Me.PictureBox16)
		Me.Panel43.Controls.Add(Me.btn_Genel_DepartmanCurrent)
		Me.Panel43.Controls.Add(Me.btn_Genel_DepartmanNext)
		Me.Panel43.Controls.Add(Me.btn_Genel_DepartmanPrevious)
		Me.Panel43.Controls.Add(Me.lbl_Genel_DepartmanInfoHead)
		Me.Panel43.Controls.Add(Me.rad_Genel_DepartmanTypeAmount)
		Me.Panel43.Controls.Add(Me.rad_Genel_DepartmanTypeDuration)
		Me.Panel43.Controls.Add(Me.rad_Genel_DepartmanTypeCost)
		Me.Panel43.Controls.Add(Me.lbl_Genel_DepartmanInfoScrollUp)
		Me.Panel43.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel43.Location = New System.Drawing.Point(0, 0)
		Me.Panel43.Name = "Panel43"
		Me.Panel43.Size = New System.Drawing.Size(178, 78)
		Me.Panel43.TabIndex = 2
		'
		'PictureBox20
		'
		Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
		Me.PictureBox20.Location = New System.Drawing.Point(0, 76)
		Me.PictureBox20.Name = "PictureBox20"
		Me.PictureBox20.Size = New System.Drawing.Size(178, 2)
		Me.PictureBox20.TabIndex = 22
		Me.PictureBox20.TabStop = False
		'
		'Panel58
		'
		Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(228, Byte), CType(232, Byte), CType(247, Byte))
		Me.Panel58.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel58.Location = New System.Drawing.Point(0, 0)
		Me.Panel58.Name = "Panel58"
		Me.Panel58.Size = New System.Drawing.Size(178, 1)
		Me.Panel58.TabIndex = 21
		'
		'PictureBox16
		'
		Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
		Me.PictureBox16.Location = New System.Drawing.Point(0, 48)
		Me.PictureBox16.Name = "PictureBox16"
		Me.PictureBox16.Size = New System.Drawing.Size(178, 3)
		Me.PictureBox16.TabIndex = 20
		Me.PictureBox16.TabStop = False
		'
		'btn_Genel_DepartmanCurrent
		'
		Me.btn_Genel_DepartmanCurrent.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_DepartmanCurrent.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btn_Genel_DepartmanCurrent.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_DepartmanCurrent.Image = CType(resources.GetObject("btn_Genel_DepartmanCurrent.Image"), System.Drawing.Image)
		Me.btn_Genel_DepartmanCurrent.Location = New System.Drawing.Point(32, 4)
		Me.btn_Genel_DepartmanCurrent.Name = "btn_Genel_DepartmanCurrent"
		Me.btn_Genel_DepartmanCurrent.Size = New System.Drawing.Size(24, 24)
		Me.btn_Genel_DepartmanCurrent.TabIndex = 1
		Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_DepartmanCurrent, "İçinde Bulunduğunuz Ay")
		'
		'btn_Genel_DepartmanNext
		'
		Me.btn_Genel_DepartmanNext.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_DepartmanNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btn_Genel_DepartmanNext.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_DepartmanNext.Image = CType(resources.GetObject("btn_Genel_DepartmanNext.Image"), System.Drawing.Image)
		Me.btn_Genel_DepartmanNext.Location = New System.Drawing.Point(60, 4)
		Me.btn_Genel_DepartmanNext.Name = "btn_Genel_DepartmanNext"
		Me.btn_Genel_DepartmanNext.Size = New System.Drawing.Size(24, 24)
		Me.btn_Genel_DepartmanNext.TabIndex = 2
		Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_DepartmanNext, "Sonraki Ay")
		'
		'btn_Genel_DepartmanPrevious
		'
		Me.btn_Genel_DepartmanPrevious.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_DepartmanPrevious.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btn_Genel_DepartmanPrevious.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_DepartmanPrevious.Image = CType(resources.GetObject("btn_Genel_DepartmanPrevious.Image"), System.Drawing.Image)
		Me.btn_Genel_DepartmanPrevious.Location = New System.Drawing.Point(4, 4)
		Me.btn_Genel_DepartmanPrevious.Name = "btn_Genel_DepartmanPrevious"
		Me.btn_Genel_DepartmanPrevious.Size = New System.Drawing.Size(24, 24)
		Me.btn_Genel_DepartmanPrevious.TabIndex = 0
		Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_DepartmanPrevious, "Önceki Ay")
		'
		'lbl_Genel_DepartmanInfoHead
		'
		Me.lbl_Genel_DepartmanInfoHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_DepartmanInfoHead.ForeColor = System.Drawing.Color.FromArgb(CType(68, Byte), CType(75, Byte), CType(100, Byte))
		Me.lbl_Genel_DepartmanInfoHead.Location = New System.Drawing.Point(3, 34)
		Me.lbl_Genel_DepartmanInfoHead.Name = "lbl_Genel_DepartmanInfoHead"
		Me.lbl_Genel_DepartmanInfoHead.Size = New System.Drawing.Size(172, 12)
		Me.lbl_Genel_DepartmanInfoHead.TabIndex = 11
		Me.lbl_Genel_DepartmanInfoHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'rad_Genel_DepartmanTypeAmount
		'
		Me.rad_Genel_DepartmanTypeAmount.Appearance = System.Windows.Forms.Appearance.Button
		Me.rad_Genel_DepartmanTypeAmount.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.rad_Genel_DepartmanTypeAmount.Image = CType(resources.GetObject("rad_Genel_DepartmanTypeAmount.Image"), System.Drawing.Image)
		Me.rad_Genel_DepartmanTypeAmount.Location = New System.Drawing.Point(151, 4)
		Me.rad_Genel_DepartmanTypeAmount.Name = "rad_Genel_DepartmanTypeAmount"
		Me.rad_Genel_DepartmanTypeAmount.Size = New System.Drawing.Size(24, 24)
		Me.rad_Genel_DepartmanTypeAmount.TabIndex = 5
		Me.rad_Genel_DepartmanTypeAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_DepartmanTypeAmount, "Adet")
		'
		'rad_Genel_DepartmanTypeDuration
		'
		Me.rad_Genel_DepartmanTypeDuration.Appearance = System.Windows.Forms.Appearance.Button
		Me.rad_Genel_DepartmanTypeDuration.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.rad_Genel_DepartmanTypeDuration.Image = CType(resources.GetObject("rad_Genel_DepartmanTypeDuration.Image"), System.Drawing.Image)
		Me.rad_Genel_DepartmanTypeDuration.Location = New System.Drawing.Point(123, 4)
		Me.rad_Genel_DepartmanTypeDuration.Name = "rad_Genel_DepartmanTypeDuration"
		Me.rad_Genel_DepartmanTypeDuration.Size = New System.Drawing.Size(24, 24)
		Me.rad_Genel_DepartmanTypeDuration.TabIndex = 4
		Me.rad_Genel_DepartmanTypeDuration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_DepartmanTypeDuration, "Süre")
		'
		'rad_Genel_DepartmanTypeCost
		'
		Me.rad_Genel_DepartmanTypeCost.Appearance = System.Windows.Forms.Appearance.Button
		Me.rad_Genel_DepartmanTypeCost.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.rad_Genel_DepartmanTypeCost.Checked = True
		Me.rad_Genel_DepartmanTypeCost.Image = CType(resources.GetObject("rad_Genel_DepartmanTypeCost.Image"), System.Drawing.Image)
		Me.rad_Genel_DepartmanTypeCost.Location = New System.Drawing.Point(95, 4)
		Me.rad_Genel_DepartmanTypeCost.Name = "rad_Genel_DepartmanTypeCost"
		Me.rad_Genel_DepartmanTypeCost.Size = New System.Drawing.Size(24, 24)
		Me.rad_Genel_DepartmanTypeCost.TabIndex = 3
		Me.rad_Genel_DepartmanTypeCost.TabStop = True
		Me.rad_Genel_DepartmanTypeCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_DepartmanTypeCost, "Ücret")
		'
		'lbl_Genel_DepartmanInfoScrollUp
		'
		Me.lbl_Genel_DepartmanInfoScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lbl_Genel_DepartmanInfoScrollUp.Image = CType(resources.GetObject("lbl_Genel_DepartmanInfoScrollUp.Image"), System.Drawing.Image)
		Me.lbl_Genel_DepartmanInfoScrollUp.Location = New System.Drawing.Point(51, 56)
		Me.lbl_Genel_DepartmanInfoScrollUp.Name = "lbl_Genel_DepartmanInfoScrollUp"
		Me.lbl_Genel_DepartmanInfoScrollUp.Size = New System.Drawing.Size(77, 16)
		Me.lbl_Genel_DepartmanInfoScrollUp.TabIndex = 3
		Me.lbl_Genel_DepartmanInfoScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel44
		'
		Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel44.Dock = System.Windows.Forms.DockStyle.Right
		Me.Panel44.Location = New System.Drawing.Point(674, 0)
		Me.Panel44.Name = "Panel44"
		Me.Panel44.Size = New System.Drawing.Size(14, 260)
		Me.Panel44.TabIndex = 1
		'
		'Panel45
		'
		Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel45.Dock = System.Windows.Forms.DockStyle.Left
		Me.Panel45.Location = New System.Drawing.Point(0, 0)
		Me.Panel45.Name = "Panel45"
		Me.Panel45.Size = New System.Drawing.Size(14, 260)
		Me.Panel45.TabIndex = 0
		'
		'mct_Genel_Departman
		'
		Me.mct_Genel_Departman.Location = New System.Drawing.Point(16, 4)
		Me.mct_Genel_Departman.Name = "mct_Genel_Departman"
		Me.mct_Genel_Departman.ShowLegend = False
		Me.mct_Genel_Departman.Size = New System.Drawing.Size(476, 248)
		Me.mct_Genel_Departman.TabIndex = 17
		'
		'Panel46
		'
		Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel46.Controls.Add(Me.PictureBox11)
		Me.Panel46.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Panel46.Location = New System.Drawing.Point(0, 295)
		Me.Panel46.Name = "Panel46"
		Me.Panel46.Size = New System.Drawing.Size(688, 15)
		Me.Panel46.TabIndex = 2
		'
		'PictureBox11
		'
		Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
		Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox11.Name = "PictureBox11"
		Me.PictureBox11.Size = New System.Drawing.Size(14, 15)
		Me.PictureBox11.TabIndex = 0
		Me.PictureBox11.TabStop = False
		'
		'Panel47
		'
		Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel47.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel47.Location = New System.Drawing.Point(0, 21)
		Me.Panel47.Name = "Panel47"
		Me.Panel47.Size = New System.Drawing.Size(688, 14)
		Me.Panel47.TabIndex = 1
		'
		'Panel48
		'
		Me.Panel48.Controls.Add(Me.PictureBox12)
		Me.Panel48.Controls.Add(Me.lbl_Genel_Departman)
		Me.Panel48.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel48.Location = New System.Drawing.Point(0, 0)
		Me.Panel48.Name = "Panel48"
		Me.Panel48.Size = New System.Drawing.Size(688, 21)
		Me.Panel48.TabIndex = 0
		'
		'PictureBox12
		'
		Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Left
		Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
		Me.PictureBox12.Location = New System.Drawing.Point(480, 0)
		Me.PictureBox12.Name = "PictureBox12"
		Me.PictureBox12.Size = New System.Drawing.Size(20, 21)
		Me.PictureBox12.TabIndex = 2
		Me.PictureBox12.TabStop = False
		'
		'lbl_Genel_Departman
		'
		Me.lbl_Genel_Departman.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.lbl_Genel_Departman.Dock = System.Windows.Forms.DockStyle.Left
		Me.lbl_Genel_Departman.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_Departman.ForeColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(111, Byte), CType(138, Byte))
		Me.lbl_Genel_Departman.Location = New System.Drawing.Point(0, 0)
		Me.lbl_Genel_Departman.Name = "lbl_Genel_Departman"
		Me.lbl_Genel_Departman.Size = New System.Drawing.Size(480, 21)
		Me.lbl_Genel_Departman.TabIndex = 0
		Me.lbl_Genel_Departman.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'pnl_Genel_KullaniciBorder
		'
		Me.pnl_Genel_KullaniciBorder.Controls.Add(Me.Panel12)
		Me.pnl_Genel_KullaniciBorder.Controls.Add(Me.Panel19)
		Me.pnl_Genel_KullaniciBorder.Controls.Add(Me.Panel20)
		Me.pnl_Genel_KullaniciBorder.Controls.Add(Me.Panel21)
		Me.pnl_Genel_KullaniciBorder.Location = New System.Drawing.Point(12, 652)
		Me.pnl_Genel_KullaniciBorder.Name = "pnl_Genel_KullaniciBorder"
		Me.pnl_Genel_KullaniciBorder.Size = New System.Drawing.Size(688, 310)
		Me.pnl_Genel_KullaniciBorder.TabIndex = 27
		'
		'Panel12
		'
		Me.Panel12.Controls.Add(Me.Panel13)
		Me.Panel12.Controls.Add(Me.Panel17)
		Me.Panel12.Controls.Add(Me.Panel18)
		Me.Panel12.Controls.Add(Me.mct_Genel_Kullanici)
		Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel12.Location = New System.Drawing.Point(0, 35)
		Me.Panel12.Name = "Panel12"
		Me.Panel12.Size = New System.Drawing.Size(688, 260)
		Me.Panel12.TabIndex = 3
		'
		'Panel13
		'
		Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(164, Byte), CType(171, Byte), CType(198, Byte))
		Me.Panel13.Controls.Add(Me.pnl_Genel_KullaniciInfoArea)
		Me.Panel13.Controls.Add(Me.Panel15)
		Me.Panel13.Controls.Add(Me.Panel16)
		Me.Panel13.Dock = System.Windows.Forms.DockStyle.Right
		Me.Panel13.Location = New System.Drawing.Point(496, 0)
		Me.Panel13.Name = "Panel13"
		Me.Panel13.Size = New System.Drawing.Size(178, 260)
		Me.Panel13.TabIndex = 2
		'
		'pnl_Genel_KullaniciInfoArea
		'
		Me.pnl_Genel_KullaniciInfoArea.Controls.Add(Me.lbl_Genel_KullaniciInfo)
		Me.pnl_Genel_KullaniciInfoArea.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnl_Genel_KullaniciInfoArea.DockPadding.All = 5
		Me.pnl_Genel_KullaniciInfoArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.pnl_Genel_KullaniciInfoArea.Location = New System.Drawing.Point(0, 78)
		Me.pnl_Genel_KullaniciInfoArea.Name = "pnl_Genel_KullaniciInfoArea"
		Me.pnl_Genel_KullaniciInfoArea.Size = New System.Drawing.Size(178, 155)
		Me.pnl_Genel_KullaniciInfoArea.TabIndex = 4
		'
		'lbl_Genel_KullaniciInfo
		'
		Me.lbl_Genel_KullaniciInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_KullaniciInfo.ForeColor = System.Drawing.Color.White
		Me.lbl_Genel_KullaniciInfo.Location = New System.Drawing.Point(4, 0)
		Me.lbl_Genel_KullaniciInfo.Name = "lbl_Genel_KullaniciInfo"
		Me.lbl_Genel_KullaniciInfo.Size = New System.Drawing.Size(172, 20)
		Me.lbl_Genel_KullaniciInfo.TabIndex = 0
		'
		'Panel15
		'
		Me.Panel15.Controls.Add(Me.PictureBox19)
		Me.Panel15.Controls.Add(Me.lbl_Genel_KullaniciInfoScrollDown)
		Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Panel15.Location = New System.Drawing.Point(0, 233)
		Me.Panel15.Name = "Panel15"
		Me.Panel15.Size = New System.Drawing.Size(178, 27)
		Me.Panel15.TabIndex = 3
		'
		'PictureBox19
		'
		Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
		Me.PictureBox19.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox19.Name = "PictureBox19"
		Me.PictureBox19.Size = New System.Drawing.Size(178, 2)
		Me.PictureBox19.TabIndex = 21
		Me.PictureBox19.TabStop = False
		'
		'lbl_Genel_KullaniciInfoScrollDown
		'
		Me.lbl_Genel_KullaniciInfoScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lbl_Genel_KullaniciInfoScrollDown.Image = CType(resources.GetObject("lbl_Genel_KullaniciInfoScrollDown.Image"), System.Drawing.Image)
		Me.lbl_Genel_KullaniciInfoScrollDown.Location = New System.Drawing.Point(51, 6)
		Me.lbl_Genel_KullaniciInfoScrollDown.Name = "lbl_Genel_KullaniciInfoScrollDown"
		Me.lbl_Genel_KullaniciInfoScrollDown.Size = New System.Drawing.Size(77, 16)
		Me.lbl_Genel_KullaniciInfoScrollDown.TabIndex = 2
		Me.lbl_Genel_KullaniciInfoScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel16
		'
		Me.Panel16.Controls.Add(Me.PictureBox21)
		Me.Panel16.Controls.Add(Me.PictureBox17)
		Me.Panel16.Controls.Add(Me.Panel59)
		Me.Panel16.Controls.Add(Me.btn_Genel_KullaniciCurrent)
		Me.Panel16.Controls.Add(Me.btn_Genel_KullaniciNext)
		Me.Panel16.Controls.Add(Me.btn_Genel_KullaniciPrevious)
		Me.Panel16.Controls.Add(Me.lbl_Genel_KullaniciInfoHead)
		Me.Panel16.Controls.Add(Me.rad_Genel_KullaniciTypeAmount)
		Me.Panel16.Controls.Add(Me.rad_Genel_KullaniciTypeDuration)
		Me.Panel16.Controls.Add(Me.rad_Genel_KullaniciTypeCost)
		Me.Panel16.Controls.Add(Me.lbl_Genel_KullaniciInfoScrollUp)
		Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel16.Location = New System.Drawing.Point(0, 0)
		Me.Panel16.Name = "Panel16"
		Me.Panel16.Size = New System.Drawing.Size(178, 78)
		Me.Panel16.TabIndex = 2
		'
		'PictureBox21
		'
		Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
		Me.PictureBox21.Location = New System.Drawing.Point(0, 76)
		Me.PictureBox21.Name = "PictureBox21"
		Me.PictureBox21.Size = New System.Drawing.Size(178, 2)
		Me.PictureBox21.TabIndex = 22
		Me.PictureBox21.TabStop = False
		'
		'PictureBox17
		'
		Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
		Me.PictureBox17.Location = New System.Drawing.Point(0, 48)
		Me.PictureBox17.Name = "PictureBox17"
		Me.PictureBox17.Size = New System.Drawing.Size(178, 3)
		Me.PictureBox17.TabIndex = 21
		Me.PictureBox17.TabStop = False
		'
		'Panel59
		'
		Me.Panel59.BackColor = System.Drawing.Color.FromArgb(CType(228, Byte), CType(232, Byte), CType(247, Byte))
		Me.Panel59.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel59.Location = New System.Drawing.Point(0, 0)
		Me.Panel59.Name = "Panel59"
		Me.Panel59.Size = New System.Drawing.Size(178, 1)
		Me.Panel59.TabIndex = 19
		'
		'btn_Genel_KullaniciCurrent
		'
		Me.btn_Genel_KullaniciCurrent.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_KullaniciCurrent.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btn_Genel_KullaniciCurrent.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_KullaniciCurrent.Image = CType(resources.GetObject("btn_Genel_KullaniciCurrent.Image"), System.Drawing.Image)
		Me.btn_Genel_KullaniciCurrent.Location = New System.Drawing.Point(32, 4)
		Me.btn_Genel_KullaniciCurrent.Name = "btn_Genel_KullaniciCurrent"
		Me.btn_Genel_KullaniciCurrent.Size = New System.Drawing.Size(24, 24)
		Me.btn_Genel_KullaniciCurrent.TabIndex = 1
		Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_KullaniciCurrent, "İçinde Bulunduğunuz Ay")
		'
		'btn_Genel_KullaniciNext
		'
		Me.btn_Genel_KullaniciNext.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_KullaniciNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btn_Genel_KullaniciNext.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_KullaniciNext.Image = CType(resources.GetObject("btn_Genel_KullaniciNext.Image"), System.Drawing.Image)
		Me.btn_Genel_KullaniciNext.Location = New System.Drawing.Point(60, 4)
		Me.btn_Genel_KullaniciNext.Name = "btn_Genel_KullaniciNext"
		Me.btn_Genel_KullaniciNext.Size = New System.Drawing.Size(24, 24)
		Me.btn_Genel_KullaniciNext.TabIndex = 2
		Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_KullaniciNext, "Sonraki Ay")
		'
		'btn_Genel_KullaniciPrevious
		'
		Me.btn_Genel_KullaniciPrevious.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_KullaniciPrevious.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btn_Genel_KullaniciPrevious.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_KullaniciPrevious.Image = CType(resources.GetObject("btn_Genel_KullaniciPrevious.Image"), System.Drawing.Image)
		Me.btn_Genel_KullaniciPrevious.Location = New System.Drawing.Point(4, 4)
		Me.btn_Genel_KullaniciPrevious.Name = "btn_Genel_KullaniciPrevious"
		Me.btn_Genel_KullaniciPrevious.Size = New System.Drawing.Size(24, 24)
		Me.btn_Genel_KullaniciPrevious.TabIndex = 0
		Me.ttp_ShortDesc.SetToolTip(Me.btn_Genel_KullaniciPrevious, "Önceki Ay")
		'
		'lbl_Genel_KullaniciInfoHead
		'
		Me.lbl_Genel_KullaniciInfoHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_KullaniciInfoHead.ForeColor = System.Drawing.Color.FromArgb(CType(68, Byte), CType(75, Byte), CType(100, Byte))
		Me.lbl_Genel_KullaniciInfoHead.Location = New System.Drawing.Point(3, 34)
		Me.lbl_Genel_KullaniciInfoHead.Name = "lbl_Genel_KullaniciInfoHead"
		Me.lbl_Genel_KullaniciInfoHead.Size = New System.Drawing.Size(172, 12)
		Me.lbl_Genel_KullaniciInfoHead.TabIndex = 15
		Me.lbl_Genel_KullaniciInfoHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'rad_Genel_KullaniciTypeAmount
		'
		Me.rad_Genel_KullaniciTypeAmount.Appearance = System.Windows.Forms.Appearance.Button
		Me.rad_Genel_KullaniciTypeAmount.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.rad_Genel_KullaniciTypeAmount.Image = CType(resources.GetObject("rad_Genel_KullaniciTypeAmount.Image"), System.Drawing.Image)
		Me.rad_Genel_KullaniciTypeAmount.Location = New System.Drawing.Point(151, 4)
		Me.rad_Genel_KullaniciTypeAmount.Name = "rad_Genel_KullaniciTypeAmount"
		Me.rad_Genel_KullaniciTypeAmount.Size = New System.Drawing.Size(24, 24)
		Me.rad_Genel_KullaniciTypeAmount.TabIndex = 5
		Me.rad_Genel_KullaniciTypeAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_KullaniciTypeAmount, "Adet")
		'
		'rad_Genel_KullaniciTypeDuration
		'
		Me.rad_Genel_KullaniciTypeDuration.Appearance = System.Windows.Forms.Appearance.Button
		Me.rad_Genel_KullaniciTypeDuration.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.rad_Genel_KullaniciTypeDuration.Image = CType(resources.GetObject("rad_Genel_KullaniciTypeDuration.Image"), System.Drawing.Image)
		Me.rad_Genel_KullaniciTypeDuration.Location = New System.Drawing.Point(123, 4)
		Me.rad_Genel_KullaniciTypeDuration.Name = "rad_Genel_KullaniciTypeDuration"
		Me.rad_Genel_KullaniciTypeDuration.Size = New System.Drawing.Size(24, 24)
		Me.rad_Genel_KullaniciTypeDuration.TabIndex = 4
		Me.rad_Genel_KullaniciTypeDuration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_KullaniciTypeDuration, "Süre")
		'
		'rad_Genel_KullaniciTypeCost
		'
		Me.rad_Genel_KullaniciTypeCost.Appearance = System.Windows.Forms.Appearance.Button
		Me.rad_Genel_KullaniciTypeCost.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.rad_Genel_KullaniciTypeCost.Checked = True
		Me.rad_Genel_KullaniciTypeCost.Image = CType(resources.GetObject("rad_Genel_KullaniciTypeCost.Image"), System.Drawing.Image)
		Me.rad_Genel_KullaniciTypeCost.Location = New System.Drawing.Point(95, 4)
		Me.rad_Genel_KullaniciTypeCost.Name = "rad_Genel_KullaniciTypeCost"
		Me.rad_Genel_KullaniciTypeCost.Size = New System.Drawing.Size(24, 24)
		Me.rad_Genel_KullaniciTypeCost.TabIndex = 3
		Me.rad_Genel_KullaniciTypeCost.TabStop = True
		Me.rad_Genel_KullaniciTypeCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ttp_ShortDesc.SetToolTip(Me.rad_Genel_KullaniciTypeCost, "Ücret")
		'
		'lbl_Genel_KullaniciInfoScrollUp
		'
		Me.lbl_Genel_KullaniciInfoScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lbl_Genel_KullaniciInfoScrollUp.Image = CType(resources.GetObject("lbl_Genel_KullaniciInfoScrollUp.Image"), System.Drawing.Image)
		Me.lbl_Genel_KullaniciInfoScrollUp.Location = New System.Drawing.Point(51, 56)
		Me.lbl_Genel_KullaniciInfoScrollUp.Name = "lbl_Genel_KullaniciInfoScrollUp"
		Me.lbl_Genel_KullaniciInfoScrollUp.Size = New System.Drawing.Size(77, 16)
		Me.lbl_Genel_KullaniciInfoScrollUp.TabIndex = 3
		Me.lbl_Genel_KullaniciInfoScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel17
		'
		Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel17.Dock = System.Windows.Forms.DockStyle.Right
		Me.Panel17.Location = New System.Drawing.Point(674, 0)
		Me.Panel17.Name = "Panel17"
		Me.Panel17.Size = New System.Drawing.Size(14, 260)
		Me.Panel17.TabIndex = 1
		'
		'Panel18
		'
		Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel18.Dock = System.Windows.Forms.DockStyle.Left
		Me.Panel18.Location = New System.Drawing.Point(0, 0)
		Me.Panel18.Name = "Panel18"
		Me.Panel18.Size = New System.Drawing.Size(14, 260)
		Me.Panel18.TabIndex = 0
		'
		'mct_Genel_Kullanici
		'
		Me.mct_Genel_Kullanici.Location = New System.Drawing.Point(16, 4)
		Me.mct_Genel_Kullanici.Name = "mct_Genel_Kullanici"
		Me.mct_Genel_Kullanici.ShowLegend = False
		Me.mct_Genel_Kullanici.Size = New System.Drawing.Size(476, 248)
		Me.mct_Genel_Kullanici.TabIndex = 20
		'
		'Panel19
		'
		Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel19.Controls.Add(Me.PictureBox5)
		Me.Panel19.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Panel19.Location = New System.Drawing.Point(0, 295)
		Me.Panel19.Name = "Panel19"
		Me.Panel19.Size = New System.Drawing.Size(688, 15)
		Me.Panel19.TabIndex = 2
		'
		'PictureBox5
		'
		Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
		Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(14, 15)
		Me.PictureBox5.TabIndex = 0
		Me.PictureBox5.TabStop = False
		'
		'Panel20
		'
		Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel20.Location = New System.Drawing.Point(0, 21)
		Me.Panel20.Name = "Panel20"
		Me.Panel20.Size = New System.Drawing.Size(688, 14)
		Me.Panel20.TabIndex = 1
		'
		'Panel21
		'
		Me.Panel21.Controls.Add(Me.PictureBox6)
		Me.Panel21.Controls.Add(Me.lbl_Genel_Kullanici)
		Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel21.Location = New System.Drawing.Point(0, 0)
		Me.Panel21.Name = "Panel21"
		Me.Panel21.Size = New System.Drawing.Size(688, 21)
		Me.Panel21.TabIndex = 0
		'
		'PictureBox6
		'
		Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Left
		Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
		Me.PictureBox6.Location = New System.Drawing.Point(480, 0)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(20, 21)
		Me.PictureBox6.TabIndex = 2
		Me.PictureBox6.TabStop = False
		'
		'lbl_Genel_Kullanici
		'
		Me.lbl_Genel_Kullanici.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
		Me.lbl_Genel_Kullanici.Dock = System.Windows.Forms.DockStyle.Left
		Me.lbl_Genel_Kullanici.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_Kullanici.ForeColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(111, Byte), CType(138, Byte))
		Me.lbl_Genel_Kullanici.Location = New System.Drawing.Point(0, 0)
		Me.lbl_Genel_Kullanici.Name = "lbl_Genel_Kullanici"
		Me.lbl_Genel_Kullanici.Size = New System.Drawing.Size(480, 21)
		Me.lbl_Genel_Kullanici.TabIndex = 0
		Me.lbl_Genel_Kullanici.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'pnl_Genel_SlideMenu
		'
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM_Dummy)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM11)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM11)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM10)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM10)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM09)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM09)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM08)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM08)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM07)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM07)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM06)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM06)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM05)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM05)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM04)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM04)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM03)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM03)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM02)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM02)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.pnl_Genel_SM01)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM01)
		Me.pnl_Genel_SlideMenu.Controls.Add(Me.lbl_Genel_SM_Top)
		Me.pnl_Genel_SlideMenu.Dock = System.Windows.Forms.DockStyle.Right
		Me.pnl_Genel_SlideMenu.Location = New System.Drawing.Point(700, 0)
		Me.pnl_Genel_SlideMenu.Name = "pnl_Genel_SlideMenu"
		Me.pnl_Genel_SlideMenu.Size = New System.Drawing.Size(180, 5000)
		Me.pnl_Genel_SlideMenu.TabIndex = 24
		'
		'lbl_Genel_SM_Dummy
		'
		Me.lbl_Genel_SM_Dummy.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.lbl_Genel_SM_Dummy.Dock = System.Windows.Forms.DockStyle.Top
		Me.lbl_Genel_SM_Dummy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_SM_Dummy.ForeColor = System.Drawing.Color.White
		Me.lbl_Genel_SM_Dummy.Image = CType(resources.GetObject("lbl_Genel_SM_Dummy.Image"), System.Drawing.Image)
		Me.lbl_Genel_SM_Dummy.Location = New System.Drawing.Point(0, 3479)
		Me.lbl_Genel_SM_Dummy.Name = "lbl_Genel_SM_Dummy"
		Me.lbl_Genel_SM_Dummy.Size = New System.Drawing.Size(180, 27)
		Me.lbl_Genel_SM_Dummy.TabIndex = 77
		Me.lbl_Genel_SM_Dummy.Tag = ""
		Me.lbl_Genel_SM_Dummy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pnl_Genel_SM11
		'
		Me.pnl_Genel_SM11.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(200, Byte), CType(215, Byte))
		Me.pnl_Genel_SM11.Controls.Add(Me.grb_Rapor11_AramaYonu)
		Me.pnl_Genel_SM11.Controls.Add(Me.grb_Rapor11_TarihAraligi)
		Me.pnl_Genel_SM11.Controls.Add(Me.btn_Genel_Rapor11_RaporAl)
		Me.pnl_Genel_SM11.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnl_Genel_SM11.Location = New System.Drawing.Point(0, 3297)
		Me.pnl_Genel_SM11.Name = "pnl_Genel_SM11"
		Me.pnl_Genel_SM11.Size = New System.Drawing.Size(180, 182)
		Me.pnl_Genel_SM11.TabIndex = 76
		'
		'grb_Rapor11_AramaYonu
		'
		Me.grb_Rapor11_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grb_Rapor11_AramaYonu.Controls.Add(Me.rad_Rapor11_YonIcdis)
		Me.grb_Rapor11_AramaYonu.Controls.Add(Me.rad_Rapor11_YonIc)
		Me.grb_Rapor11_AramaYonu.Controls.Add(Me.rad_Rapor11_YonDis)
		Me.grb_Rapor11_AramaYonu.Location = New System.Drawing.Point(8, 78)
		Me.grb_Rapor11_AramaYonu.Name = "grb_Rapor11_AramaYonu"
		Me.grb_Rapor11_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
		Me.grb_Rapor11_AramaYonu.TabIndex = 32
		Me.grb_Rapor11_AramaYonu.TabStop = False
		Me.grb_Rapor11_AramaYonu.Text = "Arama Yönü"
		'
		'rad_Rapor11_YonIcdis
		'
		Me.rad_Rapor11_YonIcdis.Checked = True
		Me.rad_Rapor11_YonIcdis.Location = New System.Drawing.Point(8, 16)
		Me.rad_Rapor11_YonIcdis.Name = "rad_Rapor11_YonIcdis"
		Me.rad_Rapor11_YonIcdis.Size = New System.Drawing.Size(149, 16)
		Me.rad_Rapor11_YonIcdis.TabIndex = 0
		Me.rad_Rapor11_YonIcdis.TabStop = True
		Me.rad_Rapor11_YonIcdis.Text = "Gelen ve Giden"
		'
		'rad_Rapor11_YonIc
		'
		Me.rad_Rapor11_YonIc.Location = New System.Drawing.Point(8, 32)
		Me.rad_Rapor11_YonIc.Name = "rad_Rapor11_YonIc"
		Me.rad_Rapor11_YonIc.Size = New System.Drawing.Size(149, 16)
		Me.rad_Rapor11_YonIc.TabIndex = 1
		Me.rad_Rapor11_YonIc.Text = "Gelen"
		'
		'rad_Rapor11_YonDis
		'
		Me.rad_Rapor11_YonDis.Location = New System.Drawing.Point(8, 48)
		Me.rad_Rapor11_YonDis.Name = "rad_Rapor11_YonDis"
		Me.rad_Rapor11_YonDis.Size = New System.Drawing.Size(149, 16)
		Me.rad_Rapor11_YonDis.TabIndex = 2
		Me.rad_Rapor11_YonDis.Text = "Giden"
		'
		'grb_Rapor11_TarihAraligi
		'
		Me.grb_Rapor11_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grb_Rapor11_TarihAraligi.Controls.Add(Me.dtp_Rapor11_Tarih2)
		Me.grb_Rapor11_TarihAraligi.Controls.Add(Me.dtp_Rapor11_Tarih1)
		Me.grb_Rapor11_TarihAraligi.Location = New System.Drawing.Point(8, 6)
		Me.grb_Rapor11_TarihAraligi.Name = "grb_Rapor11_TarihAraligi"
		Me.grb_Rapor11_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
		Me.grb_Rapor11_TarihAraligi.TabIndex = 31
		Me.grb_Rapor11_TarihAraligi.TabStop = False
		Me.grb_Rapor11_TarihAraligi.Text = "Tarih Aralığı"
		'
		'dtp_Rapor11_Tarih2
		'
		Me.dtp_Rapor11_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtp_Rapor11_Tarih2.Location = New System.Drawing.Point(5, 40)
		Me.dtp_Rapor11_Tarih2.Name = "dtp_Rapor11_Tarih2"
		Me.dtp_Rapor11_Tarih2.Size = New System.Drawing.Size(152, 20)
		Me.dtp_Rapor11_Tarih2.TabIndex = 1
		'
		'dtp_Rapor11_Tarih1
		'
		Me.dtp_Rapor11_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtp_Rapor11_Tarih1.Location = New System.Drawing.Point(5, 16)
		Me.dtp_Rapor11_Tarih1.Name = "dtp_Rapor11_Tarih1"
		Me.dtp_Rapor11_Tarih1.Size = New System.Drawing.Size(152, 20)
		Me.dtp_Rapor11_Tarih1.TabIndex = 0
		'
		'btn_Genel_Rapor11_RaporAl
		'
		Me.btn_Genel_Rapor11_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btn_Genel_Rapor11_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_Rapor11_RaporAl.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_Rapor11_RaporAl.Location = New System.Drawing.Point(60, 152)
		Me.btn_Genel_Rapor11_RaporAl.Name = "btn_Genel_Rapor11_RaporAl"
		Me.btn_Genel_Rapor11_RaporAl.Size = New System.Drawing.Size(112, 24)
		Me.btn_Genel_Rapor11_RaporAl.TabIndex = 30
		Me.btn_Genel_Rapor11_RaporAl.Text = "Raporu Hazırla"
		'
		'lbl_Genel_SM11
		'
		Me.lbl_Genel_SM11.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.lbl_Genel_SM11.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lbl_Genel_SM11.Dock = System.Windows.Forms.DockStyle.Top
		Me.lbl_Genel_SM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_SM11.ForeColor = System.Drawing.Color.White
		Me.lbl_Genel_SM11.Image = CType(resources.GetObject("lbl_Genel_SM11.Image"), System.Drawing.Image)
		Me.lbl_Genel_SM11.Location = New System.Drawing.Point(0, 3273)
		Me.lbl_Genel_SM11.Name = "lbl_Genel_SM11"
		Me.lbl_Genel_SM11.Size = New System.Drawing.Size(180, 24)
		Me.lbl_Genel_SM11.TabIndex = 75
		Me.lbl_Genel_SM11.Tag = "11"
		Me.lbl_Genel_SM11.Text = " Özet Rapor"
		Me.lbl_Genel_SM11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pnl_Genel_SM10
		'
		Me.pnl_Genel_SM10.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(200, Byte), CType(215, Byte))
		Me.pnl_Genel_SM10.Controls.Add(Me.grb_Rapor10_AramaYonu)
		Me.pnl_Genel_SM10.Controls.Add(Me.grb_Rapor10_TarihAraligi)
		Me.pnl_Genel_SM10.Controls.Add(Me.btn_Genel_Rapor10_RaporAl)
		Me.pnl_Genel_SM10.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnl_Genel_SM10.Location = New System.Drawing.Point(0, 3091)
		Me.pnl_Genel_SM10.Name = "pnl_Genel_SM10"
		Me.pnl_Genel_SM10.Size = New System.Drawing.Size(180, 182)
		Me.pnl_Genel_SM10.TabIndex = 74
		'
		'grb_Rapor10_AramaYonu
		'
		Me.grb_Rapor10_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grb_Rapor10_AramaYonu.Controls.Add(Me.rad_Rapor10_YonIcdis)
		Me.grb_Rapor10_AramaYonu.Controls.Add(Me.rad_Rapor10_YonIc)
		Me.grb_Rapor10_AramaYonu.Controls.Add(Me.rad_Rapor10_YonDis)
		Me.grb_Rapor10_AramaYonu.Location = New System.Drawing.Point(8, 78)
		Me.grb_Rapor10_AramaYonu.Name = "grb_Rapor10_AramaYonu"
		Me.grb_Rapor10_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
		Me.grb_Rapor10_AramaYonu.TabIndex = 29
		Me.grb_Rapor10_AramaYonu.TabStop = False
		Me.grb_Rapor10_AramaYonu.Text = "Arama Yönü"
		'
		'rad_Rapor10_YonIcdis
		'
		Me.rad_Rapor10_YonIcdis.Checked = True
		Me.rad_Rapor10_YonIcdis.Location = New System.Drawing.Point(8, 16)
		Me.rad_Rapor10_YonIcdis.Name = "rad_Rapor10_YonIcdis"
		Me.rad_Rapor10_YonIcdis.Size = New System.Drawing.Size(149, 16)
		Me.rad_Rapor10_YonIcdis.TabIndex = 0
		Me.rad_Rapor10_YonIcdis.TabStop = True
		Me.rad_Rapor10_YonIcdis.Text = "Gelen ve Giden"
		'
		'rad_Rapor10_YonIc
		'
		Me.rad_Rapor10_YonIc.Location = New System.Drawing.Point(8, 32)
		Me.rad_Rapor10_YonIc.Name = "rad_Rapor10_YonIc"
		Me.rad_Rapor10_YonIc.Size = New System.Drawing.Size(149, 16)
		Me.rad_Rapor10_YonIc.TabIndex = 1
		Me.rad_Rapor10_YonIc.Text = "Gelen"
		'
		'rad_Rapor10_YonDis
		'
		Me.rad_Rapor10_YonDis.Location = New System.Drawing.Point(8, 48)
		Me.rad_Rapor10_YonDis.Name = "rad_Rapor10_YonDis"
		Me.rad_Rapor10_YonDis.Size = New System.Drawing.Size(149, 16)
		Me.rad_Rapor10_YonDis.TabIndex = 2
		Me.rad_Rapor10_YonDis.Text = "Giden"
		'
		'grb_Rapor10_TarihAraligi
		'
		Me.grb_Rapor10_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grb_Rapor10_TarihAraligi.Controls.Add(Me.dtp_Rapor10_Tarih2)
		Me.grb_Rapor10_TarihAraligi.Controls.Add(Me.dtp_Rapor10_Tarih1)
		Me.grb_Rapor10_TarihAraligi.Location = New System.Drawing.Point(8, 6)
		Me.grb_Rapor10_TarihAraligi.Name = "grb_Rapor10_TarihAraligi"
		Me.grb_Rapor10_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
		Me.grb_Rapor10_TarihAraligi.TabIndex = 28
		Me.grb_Rapor10_TarihAraligi.TabStop = False
		Me.grb_Rapor10_TarihAraligi.Text = "Tarih Aralığı"
		'
		'dtp_Rapor10_Tarih2
		'
		Me.dtp_Rapor10_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtp_Rapor10_Tarih2.Location = New System.Drawing.Point(5, 40)
		Me.dtp_Rapor10_Tarih2.Name = "dtp_Rapor10_Tarih2"
		Me.dtp_Rapor10_Tarih2.Size = New System.Drawing.Size(152, 20)
		Me.dtp_Rapor10_Tarih2.TabIndex = 1
		'
		'dtp_Rapor10_Tarih1
		'
		Me.dtp_Rapor10_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtp_Rapor10_Tarih1.Location = New System.Drawing.Point(5, 16)
		Me.dtp_Rapor10_Tarih1.Name = "dtp_Rapor10_Tarih1"
		Me.dtp_Rapor10_Tarih1.Size = New System.Drawing.Size(152, 20)
		Me.dtp_Rapor10_Tarih1.TabIndex = 0
		'
		'btn_Genel_Rapor10_RaporAl
		'
		Me.btn_Genel_Rapor10_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btn_Genel_Rapor10_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.btn_Genel_Rapor10_RaporAl.ForeColor = System.Drawing.Color.White
		Me.btn_Genel_Rapor10_RaporAl.Location = New System.Drawing.Point(60, 152)
		Me.btn_Genel_Rapor10_RaporAl.Name = "btn_Genel_Rapor10_RaporAl"
		Me.btn_Genel_Rapor10_RaporAl.Size = New System.Drawing.Size(112, 24)
		Me.btn_Genel_Rapor10_RaporAl.TabIndex = 27
		Me.btn_Genel_Rapor10_RaporAl.Text = "Raporu Hazırla"
		'
		'lbl_Genel_SM10
		'
		Me.lbl_Genel_SM10.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
		Me.lbl_Genel_SM10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lbl_Genel_SM10.Dock = System.Windows.Forms.DockStyle.Top
		Me.lbl_Genel_SM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lbl_Genel_SM10.ForeColor = System.Drawing.Color.White
		Me.lbl_Genel_SM10.Image = CType(resources.GetObject("lbl_Genel_SM10.Image"), System.Drawing.Image)
		Me.lbl_Genel_SM10.Location = New System.Drawing.Point(0, 3067)
		Me.lbl_Genel_SM10.Name = "lbl_Genel_SM10"
		Me.lbl_Genel_SM10.Size = New System.Drawing.Size(180, 24)
		Me.lbl_Genel_SM10.TabIndex = 73
		Me.lbl_Genel_SM10.Tag = "10"
		Me.lbl_Genel_SM10.Text = " Ülkelere Göre Dağılım Raporu"
	End Sub
#End Region
End Class
