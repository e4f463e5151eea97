Option Strict Off
Option Explicit On 

Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports RensaNix

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(552, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(64, 72)
        Me.Panel10.TabIndex = 1
        '
        'rad_Rehber_SearchBySirket
        '
        Me.rad_Rehber_SearchBySirket.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Rehber_SearchBySirket.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.rad_Rehber_SearchBySirket.ForeColor = System.Drawing.Color.White
        Me.rad_Rehber_SearchBySirket.Location = New System.Drawing.Point(0, 44)
        Me.rad_Rehber_SearchBySirket.Name = "rad_Rehber_SearchBySirket"
        Me.rad_Rehber_SearchBySirket.Size = New System.Drawing.Size(64, 20)
        Me.rad_Rehber_SearchBySirket.TabIndex = 2
        Me.rad_Rehber_SearchBySirket.Tag = "2"
        Me.rad_Rehber_SearchBySirket.Text = "Şirket"
        Me.rad_Rehber_SearchBySirket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Rehber_SearchBySoyad
        '
        Me.rad_Rehber_SearchBySoyad.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Rehber_SearchBySoyad.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.rad_Rehber_SearchBySoyad.ForeColor = System.Drawing.Color.White
        Me.rad_Rehber_SearchBySoyad.Location = New System.Drawing.Point(0, 22)
        Me.rad_Rehber_SearchBySoyad.Name = "rad_Rehber_SearchBySoyad"
        Me.rad_Rehber_SearchBySoyad.Size = New System.Drawing.Size(64, 20)
        Me.rad_Rehber_SearchBySoyad.TabIndex = 1
        Me.rad_Rehber_SearchBySoyad.Tag = "1"
        Me.rad_Rehber_SearchBySoyad.Text = "Soyad"
        Me.rad_Rehber_SearchBySoyad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Rehber_SearchByIsim
        '
        Me.rad_Rehber_SearchByIsim.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Rehber_SearchByIsim.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.rad_Rehber_SearchByIsim.Checked = True
        Me.rad_Rehber_SearchByIsim.ForeColor = System.Drawing.Color.White
        Me.rad_Rehber_SearchByIsim.Location = New System.Drawing.Point(0, 0)
        Me.rad_Rehber_SearchByIsim.Name = "rad_Rehber_SearchByIsim"
        Me.rad_Rehber_SearchByIsim.Size = New System.Drawing.Size(64, 20)
        Me.rad_Rehber_SearchByIsim.TabIndex = 0
        Me.rad_Rehber_SearchByIsim.TabStop = True
        Me.rad_Rehber_SearchByIsim.Tag = "0"
        Me.rad_Rehber_SearchByIsim.Text = "İsim"
        Me.rad_Rehber_SearchByIsim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lsv_Rehber_Liste
        '
        Me.lsv_Rehber_Liste.BackColor = System.Drawing.Color.FromArgb(CType(235, Byte), CType(238, Byte), CType(248, Byte))
        Me.lsv_Rehber_Liste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsv_Rehber_Liste.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chdr_Liste_Isim, Me.chdr_Liste_Soyad, Me.chdr_Liste_Sirket, Me.chrd_Liste_Telefon})
        Me.lsv_Rehber_Liste.FullRowSelect = True
        Me.lsv_Rehber_Liste.GridLines = True
        Me.lsv_Rehber_Liste.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsv_Rehber_Liste.HideSelection = False
        Me.lsv_Rehber_Liste.Location = New System.Drawing.Point(8, 32)
        Me.lsv_Rehber_Liste.Name = "lsv_Rehber_Liste"
        Me.lsv_Rehber_Liste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lsv_Rehber_Liste.Size = New System.Drawing.Size(536, 304)
        Me.lsv_Rehber_Liste.TabIndex = 2
        Me.lsv_Rehber_Liste.View = System.Windows.Forms.View.Details
        '
        'chdr_Liste_Isim
        '
        Me.chdr_Liste_Isim.Text = "İsim"
        Me.chdr_Liste_Isim.Width = 120
        '
        'chdr_Liste_Soyad
        '
        Me.chdr_Liste_Soyad.Text = "Soyad"
        Me.chdr_Liste_Soyad.Width = 120
        '
        'chdr_Liste_Sirket
        '
        Me.chdr_Liste_Sirket.Text = "Şirket"
        Me.chdr_Liste_Sirket.Width = 142
        '
        'chrd_Liste_Telefon
        '
        Me.chrd_Liste_Telefon.Text = "Telefon Numarası"
        Me.chrd_Liste_Telefon.Width = 130
        '
        'btn_Rehber_Liste_Sil
        '
        Me.btn_Rehber_Liste_Sil.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.btn_Rehber_Liste_Sil.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_Liste_Sil.Location = New System.Drawing.Point(416, 340)
        Me.btn_Rehber_Liste_Sil.Name = "btn_Rehber_Liste_Sil"
        Me.btn_Rehber_Liste_Sil.Size = New System.Drawing.Size(52, 20)
        Me.btn_Rehber_Liste_Sil.TabIndex = 3
        Me.btn_Rehber_Liste_Sil.Text = "Sil"
        '
        'btn_Rehber_Liste_Degistir
        '
        Me.btn_Rehber_Liste_Degistir.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.btn_Rehber_Liste_Degistir.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_Liste_Degistir.Location = New System.Drawing.Point(476, 340)
        Me.btn_Rehber_Liste_Degistir.Name = "btn_Rehber_Liste_Degistir"
        Me.btn_Rehber_Liste_Degistir.Size = New System.Drawing.Size(68, 20)
        Me.btn_Rehber_Liste_Degistir.TabIndex = 4
        Me.btn_Rehber_Liste_Degistir.Text = "Değiştir"
        '
        'pnl_Departmanlar
        '
        Me.pnl_Departmanlar.AutoScroll = True
        Me.pnl_Departmanlar.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_Departmanlar.BackColor = System.Drawing.Color.White
        Me.pnl_Departmanlar.Controls.Add(Me.pnl_Departmanlar_Bottom)
        Me.pnl_Departmanlar.Controls.Add(Me.pnl_Departmanlar_Top)
        Me.pnl_Departmanlar.Controls.Add(Me.pnl_Departmanlar_SlideMenu)
        Me.pnl_Departmanlar.Location = New System.Drawing.Point(120, 312)
        Me.pnl_Departmanlar.Name = "pnl_Departmanlar"
        Me.pnl_Departmanlar.Size = New System.Drawing.Size(608, 48)
        Me.pnl_Departmanlar.TabIndex = 28
        Me.pnl_Departmanlar.Tag = "Departmanlar"
        '
        'pnl_Departmanlar_Bottom
        '
        Me.pnl_Departmanlar_Bottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_Bottom.Location = New System.Drawing.Point(0, 334)
        Me.pnl_Departmanlar_Bottom.Name = "pnl_Departmanlar_Bottom"
        Me.pnl_Departmanlar_Bottom.Size = New System.Drawing.Size(700, 40)
        Me.pnl_Departmanlar_Bottom.TabIndex = 22
        '
        'pnl_Departmanlar_Top
        '
        Me.pnl_Departmanlar_Top.Controls.Add(Me.pnl_Departmanlar_DepartmanBorder)
        Me.pnl_Departmanlar_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Departmanlar_Top.Name = "pnl_Departmanlar_Top"
        Me.pnl_Departmanlar_Top.Size = New System.Drawing.Size(700, 334)
        Me.pnl_Departmanlar_Top.TabIndex = 21
        '
        'pnl_Departmanlar_DepartmanBorder
        '
        Me.pnl_Departmanlar_DepartmanBorder.Controls.Add(Me.Panel4)
        Me.pnl_Departmanlar_DepartmanBorder.Controls.Add(Me.Panel3)
        Me.pnl_Departmanlar_DepartmanBorder.Controls.Add(Me.Panel2)
        Me.pnl_Departmanlar_DepartmanBorder.Controls.Add(Me.Panel1)
        Me.pnl_Departmanlar_DepartmanBorder.Location = New System.Drawing.Point(12, 12)
        Me.pnl_Departmanlar_DepartmanBorder.Name = "pnl_Departmanlar_DepartmanBorder"
        Me.pnl_Departmanlar_DepartmanBorder.Size = New System.Drawing.Size(688, 310)
        Me.pnl_Departmanlar_DepartmanBorder.TabIndex = 19
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.mct_Departmanlar_Departman)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(688, 260)
        Me.Panel4.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(164, Byte), CType(171, Byte), CType(198, Byte))
        Me.Panel7.Controls.Add(Me.pnl_Departmanlar_DepartmanInfoArea)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(496, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(178, 260)
        Me.Panel7.TabIndex = 2
        '
        'pnl_Departmanlar_DepartmanInfoArea
        '
        Me.pnl_Departmanlar_DepartmanInfoArea.Controls.Add(Me.lbl_Departmanlar_DepartmanInfo)
        Me.pnl_Departmanlar_DepartmanInfoArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Departmanlar_DepartmanInfoArea.DockPadding.All = 5
        Me.pnl_Departmanlar_DepartmanInfoArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.pnl_Departmanlar_DepartmanInfoArea.Location = New System.Drawing.Point(0, 78)
        Me.pnl_Departmanlar_DepartmanInfoArea.Name = "pnl_Departmanlar_DepartmanInfoArea"
        Me.pnl_Departmanlar_DepartmanInfoArea.Size = New System.Drawing.Size(178, 155)
        Me.pnl_Departmanlar_DepartmanInfoArea.TabIndex = 4
        '
        'lbl_Departmanlar_DepartmanInfo
        '
        Me.lbl_Departmanlar_DepartmanInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_DepartmanInfo.ForeColor = System.Drawing.Color.White
        Me.lbl_Departmanlar_DepartmanInfo.Location = New System.Drawing.Point(4, 0)
        Me.lbl_Departmanlar_DepartmanInfo.Name = "lbl_Departmanlar_DepartmanInfo"
        Me.lbl_Departmanlar_DepartmanInfo.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Departmanlar_DepartmanInfo.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.PictureBox24)
        Me.Panel9.Controls.Add(Me.lbl_Departmanlar_DepartmanInfoScrollDown)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 233)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(178, 27)
        Me.Panel9.TabIndex = 3
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(178, 2)
        Me.PictureBox24.TabIndex = 21
        Me.PictureBox24.TabStop = False
        '
        'lbl_Departmanlar_DepartmanInfoScrollDown
        '
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.Image = CType(resources.GetObject("lbl_Departmanlar_DepartmanInfoScrollDown.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.Location = New System.Drawing.Point(51, 6)
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.Name = "lbl_Departmanlar_DepartmanInfoScrollDown"
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.TabIndex = 2
        Me.lbl_Departmanlar_DepartmanInfoScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.PictureBox23)
        Me.Panel8.Controls.Add(Me.Panel60)
        Me.Panel8.Controls.Add(Me.PictureBox22)
        Me.Panel8.Controls.Add(Me.btn_Departmanlar_DepartmanCurrent)
        Me.Panel8.Controls.Add(Me.btn_Departmanlar_DepartmanNext)
        Me.Panel8.Controls.Add(Me.btn_Departmanlar_DepartmanPrevious)
        Me.Panel8.Controls.Add(Me.lbl_Departmanlar_DepartmanInfoHead)
        Me.Panel8.Controls.Add(Me.rad_Departmanlar_DepartmanTypeAmount)
        Me.Panel8.Controls.Add(Me.rad_Departmanlar_DepartmanTypeDuration)
        Me.Panel8.Controls.Add(Me.rad_Departmanlar_DepartmanTypeCost)
        Me.Panel8.Controls.Add(Me.lbl_Departmanlar_DepartmanInfoScrollUp)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(178, 78)
        Me.Panel8.TabIndex = 2
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(0, 76)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(178, 2)
        Me.PictureBox23.TabIndex = 22
        Me.PictureBox23.TabStop = False
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.FromArgb(CType(228, Byte), CType(232, Byte), CType(247, Byte))
        Me.Panel60.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel60.Location = New System.Drawing.Point(0, 0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(178, 1)
        Me.Panel60.TabIndex = 21
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(0, 48)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(178, 3)
        Me.PictureBox22.TabIndex = 20
        Me.PictureBox22.TabStop = False
        '
        'btn_Departmanlar_DepartmanCurrent
        '
        Me.btn_Departmanlar_DepartmanCurrent.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.btn_Departmanlar_DepartmanCurrent.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Departmanlar_DepartmanCurrent.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_DepartmanCurrent.Image = CType(resources.GetObject("btn_Departmanlar_DepartmanCurrent.Image"), System.Drawing.Image)
        Me.btn_Departmanlar_DepartmanCurrent.Location = New System.Drawing.Point(32, 4)
        Me.btn_Departmanlar_DepartmanCurrent.Name = "btn_Departmanlar_DepartmanCurrent"
        Me.btn_Departmanlar_DepartmanCurrent.Size = New System.Drawing.Size(24, 24)
        Me.btn_Departmanlar_DepartmanCurrent.TabIndex = 1
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Departmanlar_DepartmanCurrent, "İçinde Bulunduğunuz Ay")
        '
        'btn_Departmanlar_DepartmanNext
        '
        Me.btn_Departmanlar_DepartmanNext.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.btn_Departmanlar_DepartmanNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Departmanlar_DepartmanNext.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_DepartmanNext.Image = CType(resources.GetObject("btn_Departmanlar_DepartmanNext.Image"), System.Drawing.Image)
        Me.btn_Departmanlar_DepartmanNext.Location = New System.Drawing.Point(60, 4)
        Me.btn_Departmanlar_DepartmanNext.Name = "btn_Departmanlar_DepartmanNext"
        Me.btn_Departmanlar_DepartmanNext.Size = New System.Drawing.Size(24, 24)
        Me.btn_Departmanlar_DepartmanNext.TabIndex = 2
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Departmanlar_DepartmanNext, "Sonraki Ay")
        '
        'btn_Departmanlar_DepartmanPrevious
        '
        Me.btn_Departmanlar_DepartmanPrevious.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.btn_Departmanlar_DepartmanPrevious.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Departmanlar_DepartmanPrevious.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_DepartmanPrevious.Image = CType(resources.GetObject("btn_Departmanlar_DepartmanPrevious.Image"), System.Drawing.Image)
        Me.btn_Departmanlar_DepartmanPrevious.Location = New System.Drawing.Point(4, 4)
        Me.btn_Departmanlar_DepartmanPrevious.Name = "btn_Departmanlar_DepartmanPrevious"
        Me.btn_Departmanlar_DepartmanPrevious.Size = New System.Drawing.Size(24, 24)
        Me.btn_Departmanlar_DepartmanPrevious.TabIndex = 0
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Departmanlar_DepartmanPrevious, "Önceki Ay")
        '
        'lbl_Departmanlar_DepartmanInfoHead
        '
        Me.lbl_Departmanlar_DepartmanInfoHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_DepartmanInfoHead.ForeColor = System.Drawing.Color.FromArgb(CType(68, Byte), CType(75, Byte), CType(100, Byte))
        Me.lbl_Departmanlar_DepartmanInfoHead.Location = New System.Drawing.Point(3, 34)
        Me.lbl_Departmanlar_DepartmanInfoHead.Name = "lbl_Departmanlar_DepartmanInfoHead"
        Me.lbl_Departmanlar_DepartmanInfoHead.Size = New System.Drawing.Size(172, 12)
        Me.lbl_Departmanlar_DepartmanInfoHead.TabIndex = 11
        Me.lbl_Departmanlar_DepartmanInfoHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Departmanlar_DepartmanTypeAmount
        '
        Me.rad_Departmanlar_DepartmanTypeAmount.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Departmanlar_DepartmanTypeAmount.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.rad_Departmanlar_DepartmanTypeAmount.Image = CType(resources.GetObject("rad_Departmanlar_DepartmanTypeAmount.Image"), System.Drawing.Image)
        Me.rad_Departmanlar_DepartmanTypeAmount.Location = New System.Drawing.Point(151, 4)
        Me.rad_Departmanlar_DepartmanTypeAmount.Name = "rad_Departmanlar_DepartmanTypeAmount"
        Me.rad_Departmanlar_DepartmanTypeAmount.Size = New System.Drawing.Size(24, 24)
        Me.rad_Departmanlar_DepartmanTypeAmount.TabIndex = 5
        Me.rad_Departmanlar_DepartmanTypeAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Departmanlar_DepartmanTypeAmount, "Adet")
        '
        'rad_Departmanlar_DepartmanTypeDuration
        '
        Me.rad_Departmanlar_DepartmanTypeDuration.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Departmanlar_DepartmanTypeDuration.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.rad_Departmanlar_DepartmanTypeDuration.Image = CType(resources.GetObject("rad_Departmanlar_DepartmanTypeDuration.Image"), System.Drawing.Image)
        Me.rad_Departmanlar_DepartmanTypeDuration.Location = New System.Drawing.Point(123, 4)
        Me.rad_Departmanlar_DepartmanTypeDuration.Name = "rad_Departmanlar_DepartmanTypeDuration"
        Me.rad_Departmanlar_DepartmanTypeDuration.Size = New System.Drawing.Size(24, 24)
        Me.rad_Departmanlar_DepartmanTypeDuration.TabIndex = 4
        Me.rad_Departmanlar_DepartmanTypeDuration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Departmanlar_DepartmanTypeDuration, "Süre")
        '
        'rad_Departmanlar_DepartmanTypeCost
        '
        Me.rad_Departmanlar_DepartmanTypeCost.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Departmanlar_DepartmanTypeCost.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.rad_Departmanlar_DepartmanTypeCost.Checked = True
        Me.rad_Departmanlar_DepartmanTypeCost.Image = CType(resources.GetObject("rad_Departmanlar_DepartmanTypeCost.Image"), System.Drawing.Image)
        Me.rad_Departmanlar_DepartmanTypeCost.Location = New System.Drawing.Point(95, 4)
        Me.rad_Departmanlar_DepartmanTypeCost.Name = "rad_Departmanlar_DepartmanTypeCost"
        Me.rad_Departmanlar_DepartmanTypeCost.Size = New System.Drawing.Size(24, 24)
        Me.rad_Departmanlar_DepartmanTypeCost.TabIndex = 3
        Me.rad_Departmanlar_DepartmanTypeCost.TabStop = True
        Me.rad_Departmanlar_DepartmanTypeCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Departmanlar_DepartmanTypeCost, "Ücret")
        '
        'lbl_Departmanlar_DepartmanInfoScrollUp
        '
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.Image = CType(resources.GetObject("lbl_Departmanlar_DepartmanInfoScrollUp.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.Location = New System.Drawing.Point(51, 56)
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.Name = "lbl_Departmanlar_DepartmanInfoScrollUp"
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.TabIndex = 3
        Me.lbl_Departmanlar_DepartmanInfoScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(674, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(14, 260)
        Me.Panel6.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(14, 260)
        Me.Panel5.TabIndex = 0
        '
        'mct_Departmanlar_Departman
        '
        Me.mct_Departmanlar_Departman.Location = New System.Drawing.Point(16, 4)
        Me.mct_Departmanlar_Departman.Name = "mct_Departmanlar_Departman"
        Me.mct_Departmanlar_Departman.ShowLegend = False
        Me.mct_Departmanlar_Departman.Size = New System.Drawing.Size(476, 272)
        Me.mct_Departmanlar_Departman.TabIndex = 17
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 295)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(688, 15)
        Me.Panel3.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 21)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(688, 14)
        Me.Panel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.lbl_Departmanlar_Departman)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(688, 21)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(480, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'lbl_Departmanlar_Departman
        '
        Me.lbl_Departmanlar_Departman.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.lbl_Departmanlar_Departman.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Departmanlar_Departman.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Departman.ForeColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(111, Byte), CType(138, Byte))
        Me.lbl_Departmanlar_Departman.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Departmanlar_Departman.Name = "lbl_Departmanlar_Departman"
        Me.lbl_Departmanlar_Departman.Size = New System.Drawing.Size(480, 21)
        Me.lbl_Departmanlar_Departman.TabIndex = 0
        Me.lbl_Departmanlar_Departman.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnl_Departmanlar_SlideMenu
        '
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM_Dummy)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.pnl_Departmanlar_SM06)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM06)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.pnl_Departmanlar_SM05)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM05)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.pnl_Departmanlar_SM04)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM04)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.pnl_Departmanlar_SM03)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM03)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.pnl_Departmanlar_SM02)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM02)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.pnl_Departmanlar_SM01)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM01)
        Me.pnl_Departmanlar_SlideMenu.Controls.Add(Me.lbl_Departmanlar_SM_Top)
        Me.pnl_Departmanlar_SlideMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Departmanlar_SlideMenu.Location = New System.Drawing.Point(700, 0)
        Me.pnl_Departmanlar_SlideMenu.Name = "pnl_Departmanlar_SlideMenu"
        Me.pnl_Departmanlar_SlideMenu.Size = New System.Drawing.Size(180, 5000)
        Me.pnl_Departmanlar_SlideMenu.TabIndex = 20
        '
        'lbl_Departmanlar_SM_Dummy
        '
        Me.lbl_Departmanlar_SM_Dummy.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.lbl_Departmanlar_SM_Dummy.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Departmanlar_SM_Dummy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_SM_Dummy.ForeColor = System.Drawing.Color.White
        Me.lbl_Departmanlar_SM_Dummy.Image = CType(resources.GetObject("lbl_Departmanlar_SM_Dummy.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_SM_Dummy.Location = New System.Drawing.Point(0, 2893)
        Me.lbl_Departmanlar_SM_Dummy.Name = "lbl_Departmanlar_SM_Dummy"
        Me.lbl_Departmanlar_SM_Dummy.Size = New System.Drawing.Size(180, 27)
        Me.lbl_Departmanlar_SM_Dummy.TabIndex = 78
        Me.lbl_Departmanlar_SM_Dummy.Tag = ""
        Me.lbl_Departmanlar_SM_Dummy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Departmanlar_SM06
        '
        Me.pnl_Departmanlar_SM06.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(200, Byte), CType(215, Byte))
        Me.pnl_Departmanlar_SM06.Controls.Add(Me.grb_Departmanlar_Rapor6_Departmanlar)
        Me.pnl_Departmanlar_SM06.Controls.Add(Me.grb_Departmanlar_Rapor6_AramaYonu)
        Me.pnl_Departmanlar_SM06.Controls.Add(Me.grb_Departmanlar_Rapor6_TarihAraligi)
        Me.pnl_Departmanlar_SM06.Controls.Add(Me.btn_Departmanlar_Rapor6_RaporAl)
        Me.pnl_Departmanlar_SM06.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_SM06.Location = New System.Drawing.Point(0, 2585)
        Me.pnl_Departmanlar_SM06.Name = "pnl_Departmanlar_SM06"
        Me.pnl_Departmanlar_SM06.Size = New System.Drawing.Size(180, 308)
        Me.pnl_Departmanlar_SM06.TabIndex = 71
        '
        'grb_Departmanlar_Rapor6_Departmanlar
        '
        Me.grb_Departmanlar_Rapor6_Departmanlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor6_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor6_Temizle)
        Me.grb_Departmanlar_Rapor6_Departmanlar.Controls.Add(Me.lbl_Departmanlar_Rapor6_Dummy)
        Me.grb_Departmanlar_Rapor6_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor6_TumunuSec)
        Me.grb_Departmanlar_Rapor6_Departmanlar.Controls.Add(Me.clb_Departmanlar_Rapor6_Departmanlar)
        Me.grb_Departmanlar_Rapor6_Departmanlar.Location = New System.Drawing.Point(8, 148)
        Me.grb_Departmanlar_Rapor6_Departmanlar.Name = "grb_Departmanlar_Rapor6_Departmanlar"
        Me.grb_Departmanlar_Rapor6_Departmanlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Departmanlar_Rapor6_Departmanlar.TabIndex = 24
        Me.grb_Departmanlar_Rapor6_Departmanlar.TabStop = False
        Me.grb_Departmanlar_Rapor6_Departmanlar.Text = "Departmanlar"
        '
        'llb_Departmanlar_Rapor6_Temizle
        '
        Me.llb_Departmanlar_Rapor6_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Departmanlar_Rapor6_Temizle.Name = "llb_Departmanlar_Rapor6_Temizle"
        Me.llb_Departmanlar_Rapor6_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Departmanlar_Rapor6_Temizle.TabIndex = 6
        Me.llb_Departmanlar_Rapor6_Temizle.TabStop = True
        Me.llb_Departmanlar_Rapor6_Temizle.Text = "Temizle"
        Me.llb_Departmanlar_Rapor6_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departmanlar_Rapor6_Dummy
        '
        Me.lbl_Departmanlar_Rapor6_Dummy.AutoSize = True
        Me.lbl_Departmanlar_Rapor6_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Rapor6_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Departmanlar_Rapor6_Dummy.Name = "lbl_Departmanlar_Rapor6_Dummy"
        Me.lbl_Departmanlar_Rapor6_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Departmanlar_Rapor6_Dummy.TabIndex = 5
        Me.lbl_Departmanlar_Rapor6_Dummy.Text = "/"
        '
        'llb_Departmanlar_Rapor6_TumunuSec
        '
        Me.llb_Departmanlar_Rapor6_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Departmanlar_Rapor6_TumunuSec.Name = "llb_Departmanlar_Rapor6_TumunuSec"
        Me.llb_Departmanlar_Rapor6_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Departmanlar_Rapor6_TumunuSec.TabIndex = 4
        Me.llb_Departmanlar_Rapor6_TumunuSec.TabStop = True
        Me.llb_Departmanlar_Rapor6_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Departmanlar_Rapor6_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Departmanlar_Rapor6_Departmanlar
        '
        Me.clb_Departmanlar_Rapor6_Departmanlar.CheckOnClick = True
        Me.clb_Departmanlar_Rapor6_Departmanlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Departmanlar_Rapor6_Departmanlar.Name = "clb_Departmanlar_Rapor6_Departmanlar"
        Me.clb_Departmanlar_Rapor6_Departmanlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Departmanlar_Rapor6_Departmanlar.TabIndex = 0
        '
        'grb_Departmanlar_Rapor6_AramaYonu
        '
        Me.grb_Departmanlar_Rapor6_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor6_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor6_YonIcdis)
        Me.grb_Departmanlar_Rapor6_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor6_YonIc)
        Me.grb_Departmanlar_Rapor6_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor6_YonDis)
        Me.grb_Departmanlar_Rapor6_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Departmanlar_Rapor6_AramaYonu.Name = "grb_Departmanlar_Rapor6_AramaYonu"
        Me.grb_Departmanlar_Rapor6_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor6_AramaYonu.TabIndex = 23
        Me.grb_Departmanlar_Rapor6_AramaYonu.TabStop = False
        Me.grb_Departmanlar_Rapor6_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Departmanlar_Rapor6_YonIcdis
        '
        Me.rad_Departmanlar_Rapor6_YonIcdis.Checked = True
        Me.rad_Departmanlar_Rapor6_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Departmanlar_Rapor6_YonIcdis.Name = "rad_Departmanlar_Rapor6_YonIcdis"
        Me.rad_Departmanlar_Rapor6_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor6_YonIcdis.TabIndex = 0
        Me.rad_Departmanlar_Rapor6_YonIcdis.TabStop = True
        Me.rad_Departmanlar_Rapor6_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Departmanlar_Rapor6_YonIc
        '
        Me.rad_Departmanlar_Rapor6_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Departmanlar_Rapor6_YonIc.Name = "rad_Departmanlar_Rapor6_YonIc"
        Me.rad_Departmanlar_Rapor6_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor6_YonIc.TabIndex = 1
        Me.rad_Departmanlar_Rapor6_YonIc.Text = "Gelen"
        '
        'rad_Departmanlar_Rapor6_YonDis
        '
        Me.rad_Departmanlar_Rapor6_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Departmanlar_Rapor6_YonDis.Name = "rad_Departmanlar_Rapor6_YonDis"
        Me.rad_Departmanlar_Rapor6_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor6_YonDis.TabIndex = 2
        Me.rad_Departmanlar_Rapor6_YonDis.Text = "Giden"
        '
        'grb_Departmanlar_Rapor6_TarihAraligi
        '
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor6_Tarih2)
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Controls.Add(Me.dtp_Departmanlar_Rapor6_Tarih1)
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Name = "grb_Departmanlar_Rapor6_TarihAraligi"
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor6_TarihAraligi.TabIndex = 22
        Me.grb_Departmanlar_Rapor6_TarihAraligi.TabStop = False
        Me.grb_Departmanlar_Rapor6_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Departmanlar_Rapor6_Tarih2
        '
        Me.dtp_Departmanlar_Rapor6_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor6_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Departmanlar_Rapor6_Tarih2.Name = "dtp_Departmanlar_Rapor6_Tarih2"
        Me.dtp_Departmanlar_Rapor6_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor6_Tarih2.TabIndex = 1
        '
        'dtp_Departmanlar_Rapor6_Tarih1
        '
        Me.dtp_Departmanlar_Rapor6_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Departmanlar_Rapor6_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Departmanlar_Rapor6_Tarih1.Name = "dtp_Departmanlar_Rapor6_Tarih1"
        Me.dtp_Departmanlar_Rapor6_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Departmanlar_Rapor6_Tarih1.TabIndex = 0
        '
        'btn_Departmanlar_Rapor6_RaporAl
        '
        Me.btn_Departmanlar_Rapor6_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Departmanlar_Rapor6_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.btn_Departmanlar_Rapor6_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Departmanlar_Rapor6_RaporAl.Location = New System.Drawing.Point(60, 278)
        Me.btn_Departmanlar_Rapor6_RaporAl.Name = "btn_Departmanlar_Rapor6_RaporAl"
        Me.btn_Departmanlar_Rapor6_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Departmanlar_Rapor6_RaporAl.TabIndex = 20
        Me.btn_Departmanlar_Rapor6_RaporAl.Text = "Raporu Hazırla"
        '
        'lbl_Departmanlar_SM06
        '
        Me.lbl_Departmanlar_SM06.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.lbl_Departmanlar_SM06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Departmanlar_SM06.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Departmanlar_SM06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_SM06.ForeColor = System.Drawing.Color.White
        Me.lbl_Departmanlar_SM06.Image = CType(resources.GetObject("lbl_Departmanlar_SM06.Image"), System.Drawing.Image)
        Me.lbl_Departmanlar_SM06.Location = New System.Drawing.Point(0, 2561)
        Me.lbl_Departmanlar_SM06.Name = "lbl_Departmanlar_SM06"
        Me.lbl_Departmanlar_SM06.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Departmanlar_SM06.TabIndex = cIntBannerHeight
        Me.lbl_Departmanlar_SM06.Tag = "6"
        Me.lbl_Departmanlar_SM06.Text = " Arama Yönü Oran Raporu"
        Me.lbl_Departmanlar_SM06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Departmanlar_SM05
        '
        Me.pnl_Departmanlar_SM05.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(200, Byte), CType(215, Byte))
        Me.pnl_Departmanlar_SM05.Controls.Add(Me.grb_Departmanlar_Rapor5_Departmanlar)
        Me.pnl_Departmanlar_SM05.Controls.Add(Me.grb_Departmanlar_Rapor5_AramaAdedi)
        Me.pnl_Departmanlar_SM05.Controls.Add(Me.grb_Departmanlar_Rapor5_AramaYonu)
        Me.pnl_Departmanlar_SM05.Controls.Add(Me.grb_Departmanlar_Rapor5_AramaTipi)
        Me.pnl_Departmanlar_SM05.Controls.Add(Me.btn_Departmanlar_Rapor5_RaporAl)
        Me.pnl_Departmanlar_SM05.Controls.Add(Me.grb_Departmanlar_Rapor5_TarihAraligi)
        Me.pnl_Departmanlar_SM05.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Departmanlar_SM05.Location = New System.Drawing.Point(0, 2043)
        Me.pnl_Departmanlar_SM05.Name = "pnl_Departmanlar_SM05"
        Me.pnl_Departmanlar_SM05.Size = New System.Drawing.Size(180, 518)
        Me.pnl_Departmanlar_SM05.TabIndex = 67
        '
        'grb_Departmanlar_Rapor5_Departmanlar
        '
        Me.grb_Departmanlar_Rapor5_Departmanlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor5_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor5_Temizle)
        Me.grb_Departmanlar_Rapor5_Departmanlar.Controls.Add(Me.lbl_Departmanlar_Rapor5_Dummy)
        Me.grb_Departmanlar_Rapor5_Departmanlar.Controls.Add(Me.llb_Departmanlar_Rapor5_TumunuSec)
        Me.grb_Departmanlar_Rapor5_Departmanlar.Controls.Add(Me.clb_Departmanlar_Rapor5_Departmanlar)
        Me.grb_Departmanlar_Rapor5_Departmanlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Departmanlar_Rapor5_Departmanlar.Name = "grb_Departmanlar_Rapor5_Departmanlar"
        Me.grb_Departmanlar_Rapor5_Departmanlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Departmanlar_Rapor5_Departmanlar.TabIndex = 20
        Me.grb_Departmanlar_Rapor5_Departmanlar.TabStop = False
        Me.grb_Departmanlar_Rapor5_Departmanlar.Text = "Departmanlar"
        '
        'llb_Departmanlar_Rapor5_Temizle
        '
        Me.llb_Departmanlar_Rapor5_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Departmanlar_Rapor5_Temizle.Name = "llb_Departmanlar_Rapor5_Temizle"
        Me.llb_Departmanlar_Rapor5_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Departmanlar_Rapor5_Temizle.TabIndex = 6
        Me.llb_Departmanlar_Rapor5_Temizle.TabStop = True
        Me.llb_Departmanlar_Rapor5_Temizle.Text = "Temizle"
        Me.llb_Departmanlar_Rapor5_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departmanlar_Rapor5_Dummy
        '
        Me.lbl_Departmanlar_Rapor5_Dummy.AutoSize = True
        Me.lbl_Departmanlar_Rapor5_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departmanlar_Rapor5_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Departmanlar_Rapor5_Dummy.Name = "lbl_Departmanlar_Rapor5_Dummy"
        Me.lbl_Departmanlar_Rapor5_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Departmanlar_Rapor5_Dummy.TabIndex = 5
        Me.lbl_Departmanlar_Rapor5_Dummy.Text = "/"
        '
        'llb_Departmanlar_Rapor5_TumunuSec
        '
        Me.llb_Departmanlar_Rapor5_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Departmanlar_Rapor5_TumunuSec.Name = "llb_Departmanlar_Rapor5_TumunuSec"
        Me.llb_Departmanlar_Rapor5_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Departmanlar_Rapor5_TumunuSec.TabIndex = 4
        Me.llb_Departmanlar_Rapor5_TumunuSec.TabStop = True
        Me.llb_Departmanlar_Rapor5_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Departmanlar_Rapor5_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Departmanlar_Rapor5_Departmanlar
        '
        Me.clb_Departmanlar_Rapor5_Departmanlar.CheckOnClick = True
        Me.clb_Departmanlar_Rapor5_Departmanlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Departmanlar_Rapor5_Departmanlar.Name = "clb_Departmanlar_Rapor5_Departmanlar"
        Me.clb_Departmanlar_Rapor5_Departmanlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Departmanlar_Rapor5_Departmanlar.TabIndex = 0
        '
        'grb_Departmanlar_Rapor5_AramaAdedi
        '
        Me.grb_Departmanlar_Rapor5_AramaAdedi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor5_AramaAdedi.Controls.Add(Me.txt_Departmanlar_Rapor5_AramaAdedi)
        Me.grb_Departmanlar_Rapor5_AramaAdedi.Location = New System.Drawing.Point(8, 430)
        Me.grb_Departmanlar_Rapor5_AramaAdedi.Name = "grb_Departmanlar_Rapor5_AramaAdedi"
        Me.grb_Departmanlar_Rapor5_AramaAdedi.Size = New System.Drawing.Size(164, 52)
        Me.grb_Departmanlar_Rapor5_AramaAdedi.TabIndex = 19
        Me.grb_Departmanlar_Rapor5_AramaAdedi.TabStop = False
        Me.grb_Departmanlar_Rapor5_AramaAdedi.Text = "Arama Adedi"
        '
        'txt_Departmanlar_Rapor5_AramaAdedi
        '
        Me.txt_Departmanlar_Rapor5_AramaAdedi.Location = New System.Drawing.Point(60, 20)
        Me.txt_Departmanlar_Rapor5_AramaAdedi.MaxLength = 3
        Me.txt_Departmanlar_Rapor5_AramaAdedi.Name = "txt_Departmanlar_Rapor5_AramaAdedi"
        Me.txt_Departmanlar_Rapor5_AramaAdedi.Size = New System.Drawing.Size(48, 20)
        Me.txt_Departmanlar_Rapor5_AramaAdedi.TabIndex = 0
        Me.txt_Departmanlar_Rapor5_AramaAdedi.Text = "50"
        Me.txt_Departmanlar_Rapor5_AramaAdedi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grb_Departmanlar_Rapor5_AramaYonu
        '
        Me.grb_Departmanlar_Rapor5_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor5_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor5_YonIcdis)
        Me.grb_Departmanlar_Rapor5_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor5_YonIc)
        Me.grb_Departmanlar_Rapor5_AramaYonu.Controls.Add(Me.rad_Departmanlar_Rapor5_YonDis)
        Me.grb_Departmanlar_Rapor5_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Departmanlar_Rapor5_AramaYonu.Name = "grb_Departmanlar_Rapor5_AramaYonu"
        Me.grb_Departmanlar_Rapor5_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Departmanlar_Rapor5_AramaYonu.TabIndex = 17
        Me.grb_Departmanlar_Rapor5_AramaYonu.TabStop = False
        Me.grb_Departmanlar_Rapor5_AramaYonu.Text = "Arama Yönü"
        '
        'rad_Departmanlar_Rapor5_YonIcdis
        '
        Me.rad_Departmanlar_Rapor5_YonIcdis.Checked = True
        Me.rad_Departmanlar_Rapor5_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Departmanlar_Rapor5_YonIcdis.Name = "rad_Departmanlar_Rapor5_YonIcdis"
        Me.rad_Departmanlar_Rapor5_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor5_YonIcdis.TabIndex = 0
        Me.rad_Departmanlar_Rapor5_YonIcdis.TabStop = True
        Me.rad_Departmanlar_Rapor5_YonIcdis.Text = "Gelen ve Giden"
        '
        'rad_Departmanlar_Rapor5_YonIc
        '
        Me.rad_Departmanlar_Rapor5_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Departmanlar_Rapor5_YonIc.Name = "rad_Departmanlar_Rapor5_YonIc"
        Me.rad_Departmanlar_Rapor5_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor5_YonIc.TabIndex = 1
        Me.rad_Departmanlar_Rapor5_YonIc.Text = "Gelen"
        '
        'rad_Departmanlar_Rapor5_YonDis
        '
        Me.rad_Departmanlar_Rapor5_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Departmanlar_Rapor5_YonDis.Name = "rad_Departmanlar_Rapor5_YonDis"
        Me.rad_Departmanlar_Rapor5_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Departmanlar_Rapor5_YonDis.TabIndex = 2
        Me.rad_Departmanlar_Rapor5_YonDis.Text = "Giden"
        '
        'grb_Departmanlar_Rapor5_AramaTipi
        '
        Me.grb_Departmanlar_Rapor5_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_TelekomServisleri)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_MesajServisleri)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_ISPServisleri)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_UcretsizServisler)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_CepTelefonu)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_Milletlerarasi)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_Sehirlerarasi)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Controls.Add(Me.chk_Departmanlar_Rapor5_Sehirici)
        Me.grb_Departmanlar_Rapor5_AramaTipi.Location = New System.Drawing.Point(8, 148)
    End Sub
#End Region


End Class
