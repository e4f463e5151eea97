<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrunkCont
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnl_Left As System.Windows.Forms.Panel
    Friend WithEvents pnl_Right As System.Windows.Forms.Panel
    Friend WithEvents pnl_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_TopLeft As System.Windows.Forms.Panel
    Friend WithEvents pnl_TopRight As System.Windows.Forms.Panel
    Friend WithEvents pic_TopLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pic_TopPart As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents pnl_Area As System.Windows.Forms.Panel
    Friend WithEvents pnl_Bottom As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Sil As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Duzenle As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Val_MinimumSure As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Tip As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Telekom As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Numara As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Tanim As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Hat As System.Windows.Forms.Label
    Friend WithEvents lbl_MinimumSure As System.Windows.Forms.Label
    Friend WithEvents lbl_Tip As System.Windows.Forms.Label
    Friend WithEvents lbl_Telekom As System.Windows.Forms.Label
    Friend WithEvents lbl_Numara As System.Windows.Forms.Label
    Friend WithEvents lbl_Tanim As System.Windows.Forms.Label
    Friend WithEvents lbl_Hat As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Ucretlendirme As System.Windows.Forms.Label
    Friend WithEvents lbl_Ucretlendirme As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TrunkCont))
        Me.pnl_Left = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnl_Right = New System.Windows.Forms.Panel
        Me.pnl_Top = New System.Windows.Forms.Panel
        Me.pnl_TopRight = New System.Windows.Forms.Panel
        Me.pic_Icon = New System.Windows.Forms.PictureBox
        Me.pnl_TopLeft = New System.Windows.Forms.Panel
        Me.pic_TopPart = New System.Windows.Forms.PictureBox
        Me.pic_TopLeft = New System.Windows.Forms.PictureBox
        Me.lbl_Head = New System.Windows.Forms.Label
        Me.pnl_Bottom = New System.Windows.Forms.Panel
        Me.pnl_Area = New System.Windows.Forms.Panel
        Me.lbl_Val_Ucretlendirme = New System.Windows.Forms.Label
        Me.lbl_Ucretlendirme = New System.Windows.Forms.Label
        Me.pic_Sil = New System.Windows.Forms.PictureBox
        Me.pic_Duzenle = New System.Windows.Forms.PictureBox
        Me.lbl_Val_MinimumSure = New System.Windows.Forms.Label
        Me.lbl_Val_Tip = New System.Windows.Forms.Label
        Me.lbl_Val_Telekom = New System.Windows.Forms.Label
        Me.lbl_Val_Numara = New System.Windows.Forms.Label
        Me.lbl_Val_Tanim = New System.Windows.Forms.Label
        Me.lbl_Val_Hat = New System.Windows.Forms.Label
        Me.lbl_MinimumSure = New System.Windows.Forms.Label
        Me.lbl_Tip = New System.Windows.Forms.Label
        Me.lbl_Telekom = New System.Windows.Forms.Label
        Me.lbl_Numara = New System.Windows.Forms.Label
        Me.lbl_Tanim = New System.Windows.Forms.Label
        Me.lbl_Hat = New System.Windows.Forms.Label
        Me.pnl_Left.SuspendLayout()
        Me.pnl_Top.SuspendLayout()
        Me.pnl_TopRight.SuspendLayout()
        Me.pnl_TopLeft.SuspendLayout()
        Me.pnl_Area.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Left
        '
        Me.pnl_Left.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_Left.Controls.Add(Me.PictureBox1)
        Me.pnl_Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Left.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Left.Name = "pnl_Left"
        Me.pnl_Left.Size = New System.Drawing.Size(8, 332)
        Me.pnl_Left.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 311)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(8, 21)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'pnl_Right
        '
        Me.pnl_Right.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Right.Location = New System.Drawing.Point(327, 0)
        Me.pnl_Right.Name = "pnl_Right"
        Me.pnl_Right.Size = New System.Drawing.Size(12, 332)
        Me.pnl_Right.TabIndex = 1
        '
        'pnl_Top
        '
        Me.pnl_Top.Controls.Add(Me.pnl_TopRight)
        Me.pnl_Top.Controls.Add(Me.pnl_TopLeft)
        Me.pnl_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Top.Location = New System.Drawing.Point(8, 0)
        Me.pnl_Top.Name = "pnl_Top"
        Me.pnl_Top.Size = New System.Drawing.Size(319, 41)
        Me.pnl_Top.TabIndex = 2
        '
        'pnl_TopRight
        '
        Me.pnl_TopRight.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_TopRight.Controls.Add(Me.pic_Icon)
        Me.pnl_TopRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TopRight.Location = New System.Drawing.Point(177, 0)
        Me.pnl_TopRight.Name = "pnl_TopRight"
        Me.pnl_TopRight.Size = New System.Drawing.Size(142, 41)
        Me.pnl_TopRight.TabIndex = 1
        '
        'pic_Icon
        '
        Me.pic_Icon.Image = CType(resources.GetObject("pic_Icon.Image"), System.Drawing.Image)
        Me.pic_Icon.Location = New System.Drawing.Point(93, 0)
        Me.pic_Icon.Name = "pic_Icon"
        Me.pic_Icon.Size = New System.Drawing.Size(48, 38)
        Me.pic_Icon.TabIndex = 1
        Me.pic_Icon.TabStop = False
        '
        'pnl_TopLeft
        '
        Me.pnl_TopLeft.Controls.Add(Me.pic_TopPart)
        Me.pnl_TopLeft.Controls.Add(Me.pic_TopLeft)
        Me.pnl_TopLeft.Controls.Add(Me.lbl_Head)
        Me.pnl_TopLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_TopLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnl_TopLeft.Name = "pnl_TopLeft"
        Me.pnl_TopLeft.Size = New System.Drawing.Size(177, 41)
        Me.pnl_TopLeft.TabIndex = 0
        '
        'pic_TopPart
        '
        Me.pic_TopPart.Image = CType(resources.GetObject("pic_TopPart.Image"), System.Drawing.Image)
        Me.pic_TopPart.Location = New System.Drawing.Point(148, 12)
        Me.pic_TopPart.Name = "pic_TopPart"
        Me.pic_TopPart.Size = New System.Drawing.Size(29, 29)
        Me.pic_TopPart.TabIndex = 1
        Me.pic_TopPart.TabStop = False
        '
        'pic_TopLeft
        '
        Me.pic_TopLeft.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pic_TopLeft.Dock = System.Windows.Forms.DockStyle.Top
        Me.pic_TopLeft.Location = New System.Drawing.Point(0, 0)
        Me.pic_TopLeft.Name = "pic_TopLeft"
        Me.pic_TopLeft.Size = New System.Drawing.Size(177, 12)
        Me.pic_TopLeft.TabIndex = 0
        Me.pic_TopLeft.TabStop = False
        '
        'lbl_Head
        '
        Me.lbl_Head.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Head.Location = New System.Drawing.Point(0, 12)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(148, 29)
        Me.lbl_Head.TabIndex = 4
        Me.lbl_Head.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnl_Bottom
        '
        Me.pnl_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Bottom.Location = New System.Drawing.Point(8, 309)
        Me.pnl_Bottom.Name = "pnl_Bottom"
        Me.pnl_Bottom.Size = New System.Drawing.Size(319, 23)
        Me.pnl_Bottom.TabIndex = 3
        '
        'pnl_Area
        '
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Ucretlendirme)
        Me.pnl_Area.Controls.Add(Me.lbl_Ucretlendirme)
        Me.pnl_Area.Controls.Add(Me.pic_Sil)
        Me.pnl_Area.Controls.Add(Me.pic_Duzenle)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_MinimumSure)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Tip)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Telekom)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Numara)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Tanim)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Hat)
        Me.pnl_Area.Controls.Add(Me.lbl_MinimumSure)
        Me.pnl_Area.Controls.Add(Me.lbl_Tip)
        Me.pnl_Area.Controls.Add(Me.lbl_Telekom)
        Me.pnl_Area.Controls.Add(Me.lbl_Numara)
        Me.pnl_Area.Controls.Add(Me.lbl_Tanim)
        Me.pnl_Area.Controls.Add(Me.lbl_Hat)
        Me.pnl_Area.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Area.Location = New System.Drawing.Point(8, 41)
        Me.pnl_Area.Name = "pnl_Area"
        Me.pnl_Area.Size = New System.Drawing.Size(319, 268)
        Me.pnl_Area.TabIndex = 4
        '
        'lbl_Val_Ucretlendirme
        '
        Me.lbl_Val_Ucretlendirme.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_Ucretlendirme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Ucretlendirme.Location = New System.Drawing.Point(131, 136)
        Me.lbl_Val_Ucretlendirme.Name = "lbl_Val_Ucretlendirme"
        Me.lbl_Val_Ucretlendirme.Size = New System.Drawing.Size(176, 20)
        Me.lbl_Val_Ucretlendirme.TabIndex = 51
        Me.lbl_Val_Ucretlendirme.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Ucretlendirme
        '
        Me.lbl_Ucretlendirme.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Ucretlendirme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Ucretlendirme.Location = New System.Drawing.Point(11, 136)
        Me.lbl_Ucretlendirme.Name = "lbl_Ucretlendirme"
        Me.lbl_Ucretlendirme.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Ucretlendirme.TabIndex = 50
        Me.lbl_Ucretlendirme.Text = "Ücretlendirme :"
        Me.lbl_Ucretlendirme.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pic_Sil
        '
        Me.pic_Sil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Sil.Image = CType(resources.GetObject("pic_Sil.Image"), System.Drawing.Image)
        Me.pic_Sil.Location = New System.Drawing.Point(292, 244)
        Me.pic_Sil.Name = "pic_Sil"
        Me.pic_Sil.Size = New System.Drawing.Size(17, 17)
        Me.pic_Sil.TabIndex = 49
        Me.pic_Sil.TabStop = False
        '
        'pic_Duzenle
        '
        Me.pic_Duzenle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Duzenle.Image = CType(resources.GetObject("pic_Duzenle.Image"), System.Drawing.Image)
        Me.pic_Duzenle.Location = New System.Drawing.Point(272, 244)
        Me.pic_Duzenle.Name = "pic_Duzenle"
        Me.pic_Duzenle.Size = New System.Drawing.Size(17, 17)
        Me.pic_Duzenle.TabIndex = 48
        Me.pic_Duzenle.TabStop = False
        '
        'lbl_Val_MinimumSure
        '
        Me.lbl_Val_MinimumSure.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_MinimumSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_MinimumSure.Location = New System.Drawing.Point(132, 192)
        Me.lbl_Val_MinimumSure.Name = "lbl_Val_MinimumSure"
        Me.lbl_Val_MinimumSure.Size = New System.Drawing.Size(176, 44)
        Me.lbl_Val_MinimumSure.TabIndex = 47
        Me.lbl_Val_MinimumSure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Tip
        '
        Me.lbl_Val_Tip.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Val_Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Tip.Location = New System.Drawing.Point(132, 164)
        Me.lbl_Val_Tip.Name = "lbl_Val_Tip"
        Me.lbl_Val_Tip.Size = New System.Drawing.Size(176, 20)
        Me.lbl_Val_Tip.TabIndex = 46
        Me.lbl_Val_Tip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Telekom
        '
        Me.lbl_Val_Telekom.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Val_Telekom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Telekom.Location = New System.Drawing.Point(132, 96)
        Me.lbl_Val_Telekom.Name = "lbl_Val_Telekom"
        Me.lbl_Val_Telekom.Size = New System.Drawing.Size(176, 32)
        Me.lbl_Val_Telekom.TabIndex = 45
        Me.lbl_Val_Telekom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Numara
        '
        Me.lbl_Val_Numara.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_Numara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Numara.Location = New System.Drawing.Point(132, 68)
        Me.lbl_Val_Numara.Name = "lbl_Val_Numara"
        Me.lbl_Val_Numara.Size = New System.Drawing.Size(176, 20)
        Me.lbl_Val_Numara.TabIndex = 44
        Me.lbl_Val_Numara.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Tanim
        '
        Me.lbl_Val_Tanim.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Val_Tanim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Tanim.Location = New System.Drawing.Point(132, 40)
        Me.lbl_Val_Tanim.Name = "lbl_Val_Tanim"
        Me.lbl_Val_Tanim.Size = New System.Drawing.Size(176, 20)
        Me.lbl_Val_Tanim.TabIndex = 43
        Me.lbl_Val_Tanim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Hat
        '
        Me.lbl_Val_Hat.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_Hat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Hat.Location = New System.Drawing.Point(132, 12)
        Me.lbl_Val_Hat.Name = "lbl_Val_Hat"
        Me.lbl_Val_Hat.Size = New System.Drawing.Size(176, 20)
        Me.lbl_Val_Hat.TabIndex = 42
        Me.lbl_Val_Hat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_MinimumSure
        '
        Me.lbl_MinimumSure.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_MinimumSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MinimumSure.Location = New System.Drawing.Point(12, 192)
        Me.lbl_MinimumSure.Name = "lbl_MinimumSure"
        Me.lbl_MinimumSure.Size = New System.Drawing.Size(120, 44)
        Me.lbl_MinimumSure.TabIndex = 41
        Me.lbl_MinimumSure.Text = "Minimum Ücretlendirme Süresi :"
        Me.lbl_MinimumSure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Tip
        '
        Me.lbl_Tip.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Tip.Location = New System.Drawing.Point(12, 164)
        Me.lbl_Tip.Name = "lbl_Tip"
        Me.lbl_Tip.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Tip.TabIndex = 39
        Me.lbl_Tip.Text = "Tip :"
        Me.lbl_Tip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Telekom
        '
        Me.lbl_Telekom.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Telekom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Telekom.Location = New System.Drawing.Point(12, 96)
        Me.lbl_Telekom.Name = "lbl_Telekom"
        Me.lbl_Telekom.Size = New System.Drawing.Size(120, 32)
        Me.lbl_Telekom.TabIndex = 31
        Me.lbl_Telekom.Text = "Ücret Tarifesi :"
        Me.lbl_Telekom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Numara
        '
        Me.lbl_Numara.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Numara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Numara.Location = New System.Drawing.Point(12, 68)
        Me.lbl_Numara.Name = "lbl_Numara"
        Me.lbl_Numara.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Numara.TabIndex = 30
        Me.lbl_Numara.Text = "Numara :"
        Me.lbl_Numara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Tanim
        '
        Me.lbl_Tanim.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Tanim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Tanim.Location = New System.Drawing.Point(12, 40)
        Me.lbl_Tanim.Name = "lbl_Tanim"
        Me.lbl_Tanim.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Tanim.TabIndex = 29
        Me.lbl_Tanim.Text = "Tanım :"
        Me.lbl_Tanim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Hat
        '
        Me.lbl_Hat.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Hat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hat.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Hat.Name = "lbl_Hat"
        Me.lbl_Hat.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Hat.TabIndex = 28
        Me.lbl_Hat.Text = "Hat :"
        Me.lbl_Hat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrunkCont
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnl_Area)
        Me.Controls.Add(Me.pnl_Bottom)
        Me.Controls.Add(Me.pnl_Top)
        Me.Controls.Add(Me.pnl_Right)
        Me.Controls.Add(Me.pnl_Left)
        Me.Name = "TrunkCont"
        Me.Size = New System.Drawing.Size(339, 332)
        Me.pnl_Left.ResumeLayout(False)
        Me.pnl_Top.ResumeLayout(False)
        Me.pnl_TopRight.ResumeLayout(False)
        Me.pnl_TopLeft.ResumeLayout(False)
        Me.pnl_Area.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
