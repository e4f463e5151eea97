Partial Class DepartmentCont
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
    Friend WithEvents lbl_Val_Departman As System.Windows.Forms.Label
    Friend WithEvents lbl_Departman As System.Windows.Forms.Label
    Friend WithEvents lsb_Kullanicilar As System.Windows.Forms.ListBox
    Friend WithEvents lbl_Border As System.Windows.Forms.Label
    Friend WithEvents lbl_Kullanicilar As System.Windows.Forms.Label
    Friend WithEvents pic_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents pic_DepartmanResmi As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DepartmentCont))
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
        Me.lbl_Kullanicilar = New System.Windows.Forms.Label
        Me.lsb_Kullanicilar = New System.Windows.Forms.ListBox
        Me.pic_Sil = New System.Windows.Forms.PictureBox
        Me.pic_Duzenle = New System.Windows.Forms.PictureBox
        Me.lbl_Val_Departman = New System.Windows.Forms.Label
        Me.lbl_Border = New System.Windows.Forms.Label
        Me.lbl_Departman = New System.Windows.Forms.Label
        Me.pic_DepartmanResmi = New System.Windows.Forms.PictureBox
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
        Me.pnl_Left.Size = New System.Drawing.Size(8, 260)
        Me.pnl_Left.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 239)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(8, 21)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'pnl_Right
        '
        Me.pnl_Right.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Right.Location = New System.Drawing.Point(676, 0)
        Me.pnl_Right.Name = "pnl_Right"
        Me.pnl_Right.Size = New System.Drawing.Size(12, 260)
        Me.pnl_Right.TabIndex = 1
        '
        'pnl_Top
        '
        Me.pnl_Top.Controls.Add(Me.pnl_TopRight)
        Me.pnl_Top.Controls.Add(Me.pnl_TopLeft)
        Me.pnl_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Top.Location = New System.Drawing.Point(8, 0)
        Me.pnl_Top.Name = "pnl_Top"
        Me.pnl_Top.Size = New System.Drawing.Size(668, 41)
        Me.pnl_Top.TabIndex = 2
        '
        'pnl_TopRight
        '
        Me.pnl_TopRight.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_TopRight.Controls.Add(Me.pic_Icon)
        Me.pnl_TopRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TopRight.Location = New System.Drawing.Point(177, 0)
        Me.pnl_TopRight.Name = "pnl_TopRight"
        Me.pnl_TopRight.Size = New System.Drawing.Size(491, 41)
        Me.pnl_TopRight.TabIndex = 1
        '
        'pic_Icon
        '
        Me.pic_Icon.Image = CType(resources.GetObject("pic_Icon.Image"), System.Drawing.Image)
        Me.pic_Icon.Location = New System.Drawing.Point(444, 2)
        Me.pic_Icon.Name = "pic_Icon"
        Me.pic_Icon.Size = New System.Drawing.Size(48, 38)
        Me.pic_Icon.TabIndex = 0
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
        Me.pnl_Bottom.Location = New System.Drawing.Point(8, 237)
        Me.pnl_Bottom.Name = "pnl_Bottom"
        Me.pnl_Bottom.Size = New System.Drawing.Size(668, 23)
        Me.pnl_Bottom.TabIndex = 3
        '
        'pnl_Area
        '
        Me.pnl_Area.Controls.Add(Me.lbl_Kullanicilar)
        Me.pnl_Area.Controls.Add(Me.lsb_Kullanicilar)
        Me.pnl_Area.Controls.Add(Me.pic_Sil)
        Me.pnl_Area.Controls.Add(Me.pic_Duzenle)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Departman)
        Me.pnl_Area.Controls.Add(Me.lbl_Border)
        Me.pnl_Area.Controls.Add(Me.lbl_Departman)
        Me.pnl_Area.Controls.Add(Me.pic_DepartmanResmi)
        Me.pnl_Area.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Area.Location = New System.Drawing.Point(8, 41)
        Me.pnl_Area.Name = "pnl_Area"
        Me.pnl_Area.Size = New System.Drawing.Size(668, 196)
        Me.pnl_Area.TabIndex = 4
        '
        'lbl_Kullanicilar
        '
        Me.lbl_Kullanicilar.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Kullanicilar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Kullanicilar.Location = New System.Drawing.Point(184, 48)
        Me.lbl_Kullanicilar.Name = "lbl_Kullanicilar"
        Me.lbl_Kullanicilar.Size = New System.Drawing.Size(140, 20)
        Me.lbl_Kullanicilar.TabIndex = 51
        Me.lbl_Kullanicilar.Text = "Kullanıcılar :"
        Me.lbl_Kullanicilar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lsb_Kullanicilar
        '
        Me.lsb_Kullanicilar.BackColor = System.Drawing.Color.GhostWhite
        Me.lsb_Kullanicilar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsb_Kullanicilar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.lsb_Kullanicilar.ItemHeight = 16
        Me.lsb_Kullanicilar.Location = New System.Drawing.Point(328, 49)
        Me.lsb_Kullanicilar.Name = "lsb_Kullanicilar"
        Me.lsb_Kullanicilar.ScrollAlwaysVisible = True
        Me.lsb_Kullanicilar.Size = New System.Drawing.Size(324, 130)
        Me.lsb_Kullanicilar.Sorted = True
        Me.lsb_Kullanicilar.TabIndex = 50
        '
        'pic_Sil
        '
        Me.pic_Sil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Sil.Image = CType(resources.GetObject("pic_Sil.Image"), System.Drawing.Image)
        Me.pic_Sil.Location = New System.Drawing.Point(72, 148)
        Me.pic_Sil.Name = "pic_Sil"
        Me.pic_Sil.Size = New System.Drawing.Size(17, 17)
        Me.pic_Sil.TabIndex = 49
        Me.pic_Sil.TabStop = False
        '
        'pic_Duzenle
        '
        Me.pic_Duzenle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Duzenle.Image = CType(resources.GetObject("pic_Duzenle.Image"), System.Drawing.Image)
        Me.pic_Duzenle.Location = New System.Drawing.Point(52, 148)
        Me.pic_Duzenle.Name = "pic_Duzenle"
        Me.pic_Duzenle.Size = New System.Drawing.Size(17, 17)
        Me.pic_Duzenle.TabIndex = 48
        Me.pic_Duzenle.TabStop = False
        '
        'lbl_Val_Departman
        '
        Me.lbl_Val_Departman.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_Departman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Departman.Location = New System.Drawing.Point(324, 12)
        Me.lbl_Val_Departman.Name = "lbl_Val_Departman"
        Me.lbl_Val_Departman.Size = New System.Drawing.Size(336, 20)
        Me.lbl_Val_Departman.TabIndex = 42
        Me.lbl_Val_Departman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Border
        '
        Me.lbl_Border.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Border.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Border.Location = New System.Drawing.Point(180, 44)
        Me.lbl_Border.Name = "lbl_Border"
        Me.lbl_Border.Size = New System.Drawing.Size(480, 140)
        Me.lbl_Border.TabIndex = 29
        '
        'lbl_Departman
        '
        Me.lbl_Departman.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Departman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departman.Location = New System.Drawing.Point(180, 12)
        Me.lbl_Departman.Name = "lbl_Departman"
        Me.lbl_Departman.Size = New System.Drawing.Size(144, 20)
        Me.lbl_Departman.TabIndex = 28
        Me.lbl_Departman.Text = "Departman İsmi :"
        Me.lbl_Departman.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pic_DepartmanResmi
        '
        Me.pic_DepartmanResmi.Image = CType(resources.GetObject("pic_DepartmanResmi.Image"), System.Drawing.Image)
        Me.pic_DepartmanResmi.Location = New System.Drawing.Point(24, 20)
        Me.pic_DepartmanResmi.Name = "pic_DepartmanResmi"
        Me.pic_DepartmanResmi.Size = New System.Drawing.Size(92, 121)
        Me.pic_DepartmanResmi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_DepartmanResmi.TabIndex = 11
        Me.pic_DepartmanResmi.TabStop = False
        '
        'DepartmentCont
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnl_Area)
        Me.Controls.Add(Me.pnl_Bottom)
        Me.Controls.Add(Me.pnl_Top)
        Me.Controls.Add(Me.pnl_Right)
        Me.Controls.Add(Me.pnl_Left)
        Me.Name = "DepartmentCont"
        Me.Size = New System.Drawing.Size(688, 260)
        Me.pnl_Left.ResumeLayout(False)
        Me.pnl_Top.ResumeLayout(False)
        Me.pnl_TopRight.ResumeLayout(False)
        Me.pnl_TopLeft.ResumeLayout(False)
        Me.pnl_Area.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
