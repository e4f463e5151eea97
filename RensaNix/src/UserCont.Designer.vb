Partial Class UserCont
    Inherits System.Windows.Forms.UserControl

    'UserCont overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
    Friend WithEvents lbl_Isim As System.Windows.Forms.Label
    Friend WithEvents lbl_Soyad As System.Windows.Forms.Label
    Friend WithEvents lbl_Email As System.Windows.Forms.Label
    Friend WithEvents lbl_Dahililer As System.Windows.Forms.Label
    Friend WithEvents lbl_AccountCodelar As System.Windows.Forms.Label
    Friend WithEvents lbl_Departman As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Isim As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Soyad As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Email As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Dahililer As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_AccountCodelar As System.Windows.Forms.Label
    Friend WithEvents lbl_Val_Departman As System.Windows.Forms.Label
    Friend WithEvents pic_Sil As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Duzenle As System.Windows.Forms.PictureBox
    Friend WithEvents pic_KullaniciResmi As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Icon As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UserCont))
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
        Me.pic_Sil = New System.Windows.Forms.PictureBox
        Me.pic_Duzenle = New System.Windows.Forms.PictureBox
        Me.lbl_Val_Departman = New System.Windows.Forms.Label
        Me.lbl_Val_AccountCodelar = New System.Windows.Forms.Label
        Me.lbl_Val_Dahililer = New System.Windows.Forms.Label
        Me.lbl_Val_Email = New System.Windows.Forms.Label
        Me.lbl_Val_Soyad = New System.Windows.Forms.Label
        Me.lbl_Val_Isim = New System.Windows.Forms.Label
        Me.lbl_Departman = New System.Windows.Forms.Label
        Me.lbl_AccountCodelar = New System.Windows.Forms.Label
        Me.lbl_Dahililer = New System.Windows.Forms.Label
        Me.lbl_Email = New System.Windows.Forms.Label
        Me.lbl_Soyad = New System.Windows.Forms.Label
        Me.lbl_Isim = New System.Windows.Forms.Label
        Me.pic_KullaniciResmi = New System.Windows.Forms.PictureBox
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
        Me.pnl_Left.Size = New System.Drawing.Size(8, 268)
        Me.pnl_Left.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 247)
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
        Me.pnl_Right.Size = New System.Drawing.Size(12, 268)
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
        Me.pnl_Bottom.Location = New System.Drawing.Point(8, 245)
        Me.pnl_Bottom.Name = "pnl_Bottom"
        Me.pnl_Bottom.Size = New System.Drawing.Size(668, 23)
        Me.pnl_Bottom.TabIndex = 3
        '
        'pnl_Area
        '
        Me.pnl_Area.Controls.Add(Me.pic_Sil)
        Me.pnl_Area.Controls.Add(Me.pic_Duzenle)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Departman)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_AccountCodelar)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Dahililer)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Email)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Soyad)
        Me.pnl_Area.Controls.Add(Me.lbl_Val_Isim)
        Me.pnl_Area.Controls.Add(Me.lbl_Departman)
        Me.pnl_Area.Controls.Add(Me.lbl_AccountCodelar)
        Me.pnl_Area.Controls.Add(Me.lbl_Dahililer)
        Me.pnl_Area.Controls.Add(Me.lbl_Email)
        Me.pnl_Area.Controls.Add(Me.lbl_Soyad)
        Me.pnl_Area.Controls.Add(Me.lbl_Isim)
        Me.pnl_Area.Controls.Add(Me.pic_KullaniciResmi)
        Me.pnl_Area.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Area.Location = New System.Drawing.Point(8, 41)
        Me.pnl_Area.Name = "pnl_Area"
        Me.pnl_Area.Size = New System.Drawing.Size(668, 204)
        Me.pnl_Area.TabIndex = 4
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
        Me.lbl_Val_Departman.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Val_Departman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Departman.Location = New System.Drawing.Point(312, 172)
        Me.lbl_Val_Departman.Name = "lbl_Val_Departman"
        Me.lbl_Val_Departman.Size = New System.Drawing.Size(348, 20)
        Me.lbl_Val_Departman.TabIndex = 47
        Me.lbl_Val_Departman.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_AccountCodelar
        '
        Me.lbl_Val_AccountCodelar.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_AccountCodelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_AccountCodelar.Location = New System.Drawing.Point(312, 140)
        Me.lbl_Val_AccountCodelar.Name = "lbl_Val_AccountCodelar"
        Me.lbl_Val_AccountCodelar.Size = New System.Drawing.Size(348, 20)
        Me.lbl_Val_AccountCodelar.TabIndex = 46
        Me.lbl_Val_AccountCodelar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Dahililer
        '
        Me.lbl_Val_Dahililer.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Val_Dahililer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Dahililer.Location = New System.Drawing.Point(312, 108)
        Me.lbl_Val_Dahililer.Name = "lbl_Val_Dahililer"
        Me.lbl_Val_Dahililer.Size = New System.Drawing.Size(348, 20)
        Me.lbl_Val_Dahililer.TabIndex = 45
        Me.lbl_Val_Dahililer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Email
        '
        Me.lbl_Val_Email.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Email.Location = New System.Drawing.Point(312, 76)
        Me.lbl_Val_Email.Name = "lbl_Val_Email"
        Me.lbl_Val_Email.Size = New System.Drawing.Size(348, 20)
        Me.lbl_Val_Email.TabIndex = 44
        Me.lbl_Val_Email.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Soyad
        '
        Me.lbl_Val_Soyad.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Val_Soyad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Soyad.Location = New System.Drawing.Point(312, 44)
        Me.lbl_Val_Soyad.Name = "lbl_Val_Soyad"
        Me.lbl_Val_Soyad.Size = New System.Drawing.Size(348, 20)
        Me.lbl_Val_Soyad.TabIndex = 43
        Me.lbl_Val_Soyad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Val_Isim
        '
        Me.lbl_Val_Isim.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Val_Isim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Val_Isim.Location = New System.Drawing.Point(312, 12)
        Me.lbl_Val_Isim.Name = "lbl_Val_Isim"
        Me.lbl_Val_Isim.Size = New System.Drawing.Size(348, 20)
        Me.lbl_Val_Isim.TabIndex = 42
        Me.lbl_Val_Isim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Departman
        '
        Me.lbl_Departman.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Departman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departman.Location = New System.Drawing.Point(180, 172)
        Me.lbl_Departman.Name = "lbl_Departman"
        Me.lbl_Departman.Size = New System.Drawing.Size(132, 20)
        Me.lbl_Departman.TabIndex = 41
        Me.lbl_Departman.Text = "Departman :"
        Me.lbl_Departman.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_AccountCodelar
        '
        Me.lbl_AccountCodelar.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_AccountCodelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_AccountCodelar.Location = New System.Drawing.Point(180, 140)
        Me.lbl_AccountCodelar.Name = "lbl_AccountCodelar"
        Me.lbl_AccountCodelar.Size = New System.Drawing.Size(132, 20)
        Me.lbl_AccountCodelar.TabIndex = 39
        Me.lbl_AccountCodelar.Text = "Account Codelar :"
        Me.lbl_AccountCodelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Dahililer
        '
        Me.lbl_Dahililer.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Dahililer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer.Location = New System.Drawing.Point(180, 108)
        Me.lbl_Dahililer.Name = "lbl_Dahililer"
        Me.lbl_Dahililer.Size = New System.Drawing.Size(132, 20)
        Me.lbl_Dahililer.TabIndex = 31
        Me.lbl_Dahililer.Text = "Dahililer :"
        Me.lbl_Dahililer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Email
        '
        Me.lbl_Email.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Email.Location = New System.Drawing.Point(180, 76)
        Me.lbl_Email.Name = "lbl_Email"
        Me.lbl_Email.Size = New System.Drawing.Size(132, 20)
        Me.lbl_Email.TabIndex = 30
        Me.lbl_Email.Text = "E-Mail :"
        Me.lbl_Email.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Soyad
        '
        Me.lbl_Soyad.BackColor = System.Drawing.Color.FromArgb(CType(240, Byte), CType(240, Byte), CType(255, Byte))
        Me.lbl_Soyad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Soyad.Location = New System.Drawing.Point(180, 44)
        Me.lbl_Soyad.Name = "lbl_Soyad"
        Me.lbl_Soyad.Size = New System.Drawing.Size(132, 20)
        Me.lbl_Soyad.TabIndex = 29
        Me.lbl_Soyad.Text = "Soyad :"
        Me.lbl_Soyad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Isim
        '
        Me.lbl_Isim.BackColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(231, Byte), CType(252, Byte))
        Me.lbl_Isim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Isim.Location = New System.Drawing.Point(180, 12)
        Me.lbl_Isim.Name = "lbl_Isim"
        Me.lbl_Isim.Size = New System.Drawing.Size(132, 20)
        Me.lbl_Isim.TabIndex = 28
        Me.lbl_Isim.Text = "İsim :"
        Me.lbl_Isim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pic_KullaniciResmi
        '
        Me.pic_KullaniciResmi.Image = CType(resources.GetObject("pic_KullaniciResmi.Image"), System.Drawing.Image)
        Me.pic_KullaniciResmi.Location = New System.Drawing.Point(24, 20)
        Me.pic_KullaniciResmi.Name = "pic_KullaniciResmi"
        Me.pic_KullaniciResmi.Size = New System.Drawing.Size(92, 121)
        Me.pic_KullaniciResmi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_KullaniciResmi.TabIndex = 11
        Me.pic_KullaniciResmi.TabStop = False
        '
        'UserCont
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnl_Area)
        Me.Controls.Add(Me.pnl_Bottom)
        Me.Controls.Add(Me.pnl_Top)
        Me.Controls.Add(Me.pnl_Right)
        Me.Controls.Add(Me.pnl_Left)
        Me.Name = "UserCont"
        Me.Size = New System.Drawing.Size(688, 268)
        Me.pnl_Left.ResumeLayout(False)
        Me.pnl_Top.ResumeLayout(False)
        Me.pnl_TopRight.ResumeLayout(False)
        Me.pnl_TopLeft.ResumeLayout(False)
        Me.pnl_Area.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
