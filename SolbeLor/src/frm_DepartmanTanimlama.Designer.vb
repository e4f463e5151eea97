Partial Class frm_DepartmanTanimlama
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents pic_DahiliIcon As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Temizle As System.Windows.Forms.Button
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents clb_Kullanicilar As System.Windows.Forms.CheckedListBox
    Friend WithEvents lbl_Kullanicilar As System.Windows.Forms.Label
    Friend WithEvents txt_Departman As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Departman As System.Windows.Forms.Label
    Friend WithEvents lbl_ResimSecim As System.Windows.Forms.Label
    Friend WithEvents pic_DepartmanResmi As System.Windows.Forms.PictureBox
    Friend WithEvents ofd_Resim As System.Windows.Forms.OpenFileDialog
    Friend WithEvents llb_DeletePicture As System.Windows.Forms.LinkLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_DepartmanTanimlama))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.llb_DeletePicture = New System.Windows.Forms.LinkLabel
        Me.lbl_ResimSecim = New System.Windows.Forms.Label
        Me.pic_DepartmanResmi = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.pic_DahiliIcon = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.clb_Kullanicilar = New System.Windows.Forms.CheckedListBox
        Me.lbl_Kullanicilar = New System.Windows.Forms.Label
        Me.txt_Departman = New System.Windows.Forms.TextBox
        Me.btn_Temizle = New System.Windows.Forms.Button
        Me.btn_Kaydet = New System.Windows.Forms.Button
        Me.btn_Close = New System.Windows.Forms.Button
        Me.lbl_Departman = New System.Windows.Forms.Label
        Me.ofd_Resim = New System.Windows.Forms.OpenFileDialog
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 247)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(510, 23)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(8, 247)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.llb_DeletePicture)
        Me.Panel3.Controls.Add(Me.lbl_ResimSecim)
        Me.Panel3.Controls.Add(Me.pic_DepartmanResmi)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(8, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(121, 247)
        Me.Panel3.TabIndex = 2
        '
        'llb_DeletePicture
        '
        Me.llb_DeletePicture.Location = New System.Drawing.Point(4, 220)
        Me.llb_DeletePicture.Name = "llb_DeletePicture"
        Me.llb_DeletePicture.Size = New System.Drawing.Size(92, 12)
        Me.llb_DeletePicture.TabIndex = 45
        Me.llb_DeletePicture.TabStop = True
        Me.llb_DeletePicture.Text = "Resmi Sil"
        Me.llb_DeletePicture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ResimSecim
        '
        Me.lbl_ResimSecim.Location = New System.Drawing.Point(4, 168)
        Me.lbl_ResimSecim.Name = "lbl_ResimSecim"
        Me.lbl_ResimSecim.Size = New System.Drawing.Size(92, 48)
        Me.lbl_ResimSecim.TabIndex = 43
        Me.lbl_ResimSecim.Text = "Resim seçmek için resmin üzerine tıklayın"
        Me.lbl_ResimSecim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_DepartmanResmi
        '
        Me.pic_DepartmanResmi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_DepartmanResmi.Image = CType(resources.GetObject("pic_DepartmanResmi.Image"), System.Drawing.Image)
        Me.pic_DepartmanResmi.Location = New System.Drawing.Point(4, 41)
        Me.pic_DepartmanResmi.Name = "pic_DepartmanResmi"
        Me.pic_DepartmanResmi.Size = New System.Drawing.Size(92, 121)
        Me.pic_DepartmanResmi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_DepartmanResmi.TabIndex = 11
        Me.pic_DepartmanResmi.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel6.Controls.Add(Me.pic_DahiliIcon)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(121, 38)
        Me.Panel6.TabIndex = 5
        '
        'pic_DahiliIcon
        '
        Me.pic_DahiliIcon.Image = CType(resources.GetObject("pic_DahiliIcon.Image"), System.Drawing.Image)
        Me.pic_DahiliIcon.Location = New System.Drawing.Point(0, 0)
        Me.pic_DahiliIcon.Name = "pic_DahiliIcon"
        Me.pic_DahiliIcon.Size = New System.Drawing.Size(48, 38)
        Me.pic_DahiliIcon.TabIndex = 6
        Me.pic_DahiliIcon.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(95, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(502, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 247)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(129, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(373, 12)
        Me.Panel5.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.clb_Kullanicilar)
        Me.Panel7.Controls.Add(Me.lbl_Kullanicilar)
        Me.Panel7.Controls.Add(Me.txt_Departman)
        Me.Panel7.Controls.Add(Me.btn_Temizle)
        Me.Panel7.Controls.Add(Me.btn_Kaydet)
        Me.Panel7.Controls.Add(Me.btn_Close)
        Me.Panel7.Controls.Add(Me.lbl_Departman)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(129, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(373, 235)
        Me.Panel7.TabIndex = 5
        '
        'clb_Kullanicilar
        '
        Me.clb_Kullanicilar.CheckOnClick = True
        Me.clb_Kullanicilar.Location = New System.Drawing.Point(112, 56)
        Me.clb_Kullanicilar.Name = "clb_Kullanicilar"
        Me.clb_Kullanicilar.Size = New System.Drawing.Size(244, 124)
        Me.clb_Kullanicilar.TabIndex = 2
        '
        'lbl_Kullanicilar
        '
        Me.lbl_Kullanicilar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar.Location = New System.Drawing.Point(20, 56)
        Me.lbl_Kullanicilar.Name = "lbl_Kullanicilar"
        Me.lbl_Kullanicilar.Size = New System.Drawing.Size(84, 20)
        Me.lbl_Kullanicilar.TabIndex = 38
        Me.lbl_Kullanicilar.Text = "Kullanıcılar :"
        Me.lbl_Kullanicilar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Departman
        '
        Me.txt_Departman.Location = New System.Drawing.Point(112, 24)
        Me.txt_Departman.Name = "txt_Departman"
        Me.txt_Departman.Size = New System.Drawing.Size(244, 20)
        Me.txt_Departman.TabIndex = 1
        Me.txt_Departman.Text = ""
        '
        'btn_Temizle
        '
        Me.btn_Temizle.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Temizle.Location = New System.Drawing.Point(224, 192)
        Me.btn_Temizle.Name = "btn_Temizle"
        Me.btn_Temizle.Size = New System.Drawing.Size(60, 20)
        Me.btn_Temizle.TabIndex = 4
        Me.btn_Temizle.Text = "Temizle"
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Kaydet.Location = New System.Drawing.Point(156, 192)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(60, 20)
        Me.btn_Kaydet.TabIndex = 3
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(292, 192)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(60, 20)
        Me.btn_Close.TabIndex = 5
        Me.btn_Close.Text = "Kapat"
        '
        'lbl_Departman
        '
        Me.lbl_Departman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departman.Location = New System.Drawing.Point(20, 24)
        Me.lbl_Departman.Name = "lbl_Departman"
        Me.lbl_Departman.Size = New System.Drawing.Size(84, 20)
        Me.lbl_Departman.TabIndex = 27
        Me.lbl_Departman.Text = "Departman :"
        Me.lbl_Departman.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ofd_Resim
        '
        Me.ofd_Resim.FileName = "Resim Dosyası Seç"
        Me.ofd_Resim.Filter = "Resim Dosyaları (*.bmp;*.jpg;*.gif)|*.bmp;*.jpg;*.gif|Tüm Dosyalar (*.*)|*.*"
        '
        'frm_DepartmanTanimlama
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(510, 270)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_DepartmanTanimlama"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Departman Tanımlama"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
