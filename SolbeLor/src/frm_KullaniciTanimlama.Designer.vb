<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_KullaniciTanimlama
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents txt_Soyad As System.Windows.Forms.TextBox
    Friend WithEvents txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents clb_Dahililer As System.Windows.Forms.CheckedListBox
    Friend WithEvents clb_Accountcodes As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmb_Departman As System.Windows.Forms.ComboBox
    Friend WithEvents ofd_Resim As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lbl_Departman As System.Windows.Forms.Label
    Friend WithEvents lbl_AccountCodelar As System.Windows.Forms.Label
    Friend WithEvents txt_Isim As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Dahililer As System.Windows.Forms.Label
    Friend WithEvents lbl_Email As System.Windows.Forms.Label
    Friend WithEvents lbl_Soyad As System.Windows.Forms.Label
    Friend WithEvents lbl_Isim As System.Windows.Forms.Label
    Friend WithEvents pic_KullaniciResmi As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_ResimSecim As System.Windows.Forms.Label
    Friend WithEvents llb_DeletePicture As System.Windows.Forms.LinkLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_KullaniciTanimlama))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.llb_DeletePicture = New System.Windows.Forms.LinkLabel
        Me.pic_KullaniciResmi = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.pic_DahiliIcon = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lbl_ResimSecim = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmb_Departman = New System.Windows.Forms.ComboBox
        Me.lbl_Departman = New System.Windows.Forms.Label
        Me.btn_Temizle = New System.Windows.Forms.Button
        Me.btn_Kaydet = New System.Windows.Forms.Button
        Me.btn_Close = New System.Windows.Forms.Button
        Me.clb_Accountcodes = New System.Windows.Forms.CheckedListBox
        Me.lbl_AccountCodelar = New System.Windows.Forms.Label
        Me.clb_Dahililer = New System.Windows.Forms.CheckedListBox
        Me.txt_Email = New System.Windows.Forms.TextBox
        Me.txt_Soyad = New System.Windows.Forms.TextBox
        Me.txt_Isim = New System.Windows.Forms.TextBox
        Me.lbl_Dahililer = New System.Windows.Forms.Label
        Me.lbl_Email = New System.Windows.Forms.Label
        Me.lbl_Soyad = New System.Windows.Forms.Label
        Me.lbl_Isim = New System.Windows.Forms.Label
        Me.ofd_Resim = New System.Windows.Forms.OpenFileDialog
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 351)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(526, 23)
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
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(8, 351)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.llb_DeletePicture)
        Me.Panel3.Controls.Add(Me.pic_KullaniciResmi)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.lbl_ResimSecim)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(8, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(121, 351)
        Me.Panel3.TabIndex = 2
        '
        'llb_DeletePicture
        '
        Me.llb_DeletePicture.Location = New System.Drawing.Point(4, 220)
        Me.llb_DeletePicture.Name = "llb_DeletePicture"
        Me.llb_DeletePicture.Size = New System.Drawing.Size(92, 12)
        Me.llb_DeletePicture.TabIndex = 44
        Me.llb_DeletePicture.TabStop = True
        Me.llb_DeletePicture.Text = "Resmi Sil"
        Me.llb_DeletePicture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_KullaniciResmi
        '
        Me.pic_KullaniciResmi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_KullaniciResmi.Image = CType(resources.GetObject("pic_KullaniciResmi.Image"), System.Drawing.Image)
        Me.pic_KullaniciResmi.Location = New System.Drawing.Point(4, 41)
        Me.pic_KullaniciResmi.Name = "pic_KullaniciResmi"
        Me.pic_KullaniciResmi.Size = New System.Drawing.Size(92, 121)
        Me.pic_KullaniciResmi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_KullaniciResmi.TabIndex = 11
        Me.pic_KullaniciResmi.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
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
        'lbl_ResimSecim
        '
        Me.lbl_ResimSecim.Location = New System.Drawing.Point(4, 168)
        Me.lbl_ResimSecim.Name = "lbl_ResimSecim"
        Me.lbl_ResimSecim.Size = New System.Drawing.Size(92, 48)
        Me.lbl_ResimSecim.TabIndex = 42
        Me.lbl_ResimSecim.Text = "Resim seçmek için resmin üzerine tıklayın"
        Me.lbl_ResimSecim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(518, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 351)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(129, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(389, 12)
        Me.Panel5.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.cmb_Departman)
        Me.Panel7.Controls.Add(Me.lbl_Departman)
        Me.Panel7.Controls.Add(Me.btn_Temizle)
        Me.Panel7.Controls.Add(Me.btn_Kaydet)
        Me.Panel7.Controls.Add(Me.btn_Close)
        Me.Panel7.Controls.Add(Me.clb_Accountcodes)
        Me.Panel7.Controls.Add(Me.lbl_AccountCodelar)
        Me.Panel7.Controls.Add(Me.clb_Dahililer)
        Me.Panel7.Controls.Add(Me.txt_Email)
        Me.Panel7.Controls.Add(Me.txt_Soyad)
        Me.Panel7.Controls.Add(Me.txt_Isim)
        Me.Panel7.Controls.Add(Me.lbl_Dahililer)
        Me.Panel7.Controls.Add(Me.lbl_Email)
        Me.Panel7.Controls.Add(Me.lbl_Soyad)
        Me.Panel7.Controls.Add(Me.lbl_Isim)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(129, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(389, 339)
        Me.Panel7.TabIndex = 5
        '
        'cmb_Departman
        '
        Me.cmb_Departman.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Departman.Location = New System.Drawing.Point(132, 276)
        Me.cmb_Departman.Name = "cmb_Departman"
        Me.cmb_Departman.Size = New System.Drawing.Size(244, 21)
        Me.cmb_Departman.TabIndex = 6
        '
        'lbl_Departman
        '
        Me.lbl_Departman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Departman.Location = New System.Drawing.Point(4, 276)
        Me.lbl_Departman.Name = "lbl_Departman"
        Me.lbl_Departman.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Departman.TabIndex = 40
        Me.lbl_Departman.Text = "Departman :"
        Me.lbl_Departman.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Temizle
        '
        Me.btn_Temizle.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btn_Temizle.Location = New System.Drawing.Point(244, 304)
        Me.btn_Temizle.Name = "btn_Temizle"
        Me.btn_Temizle.Size = New System.Drawing.Size(60, 20)
        Me.btn_Temizle.TabIndex = 8
        Me.btn_Temizle.Text = "Temizle"
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btn_Kaydet.Location = New System.Drawing.Point(176, 304)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(60, 20)
        Me.btn_Kaydet.TabIndex = 7
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(312, 304)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(60, 20)
        Me.btn_Close.TabIndex = 9
        Me.btn_Close.Text = "Kapat"
        '
        'clb_Accountcodes
        '
        Me.clb_Accountcodes.CheckOnClick = True
        Me.clb_Accountcodes.Location = New System.Drawing.Point(132, 188)
        Me.clb_Accountcodes.Name = "clb_Accountcodes"
        Me.clb_Accountcodes.Size = New System.Drawing.Size(244, 79)
        Me.clb_Accountcodes.TabIndex = 5
        '
        'lbl_AccountCodelar
        '
        Me.lbl_AccountCodelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_AccountCodelar.Location = New System.Drawing.Point(4, 188)
        Me.lbl_AccountCodelar.Name = "lbl_AccountCodelar"
        Me.lbl_AccountCodelar.Size = New System.Drawing.Size(120, 20)
        Me.lbl_AccountCodelar.TabIndex = 38
        Me.lbl_AccountCodelar.Text = "Account Codelar :"
        Me.lbl_AccountCodelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'clb_Dahililer
        '
        Me.clb_Dahililer.CheckOnClick = True
        Me.clb_Dahililer.Location = New System.Drawing.Point(132, 100)
        Me.clb_Dahililer.Name = "clb_Dahililer"
        Me.clb_Dahililer.Size = New System.Drawing.Size(244, 79)
        Me.clb_Dahililer.TabIndex = 4
        '
        'txt_Email
        '
        Me.txt_Email.Location = New System.Drawing.Point(132, 72)
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(244, 20)
        Me.txt_Email.TabIndex = 3
        Me.txt_Email.Text = ""
        '
        'txt_Soyad
        '
        Me.txt_Soyad.Location = New System.Drawing.Point(132, 44)
        Me.txt_Soyad.Name = "txt_Soyad"
        Me.txt_Soyad.Size = New System.Drawing.Size(244, 20)
        Me.txt_Soyad.TabIndex = 2
        Me.txt_Soyad.Text = ""
        '
        'txt_Isim
        '
        Me.txt_Isim.Location = New System.Drawing.Point(132, 16)
        Me.txt_Isim.Name = "txt_Isim"
        Me.txt_Isim.Size = New System.Drawing.Size(244, 20)
        Me.txt_Isim.TabIndex = 1
        Me.txt_Isim.Text = ""
        '
        'lbl_Dahililer
        '
        Me.lbl_Dahililer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Dahililer.Location = New System.Drawing.Point(4, 100)
        Me.lbl_Dahililer.Name = "lbl_Dahililer"
        Me.lbl_Dahililer.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Dahililer.TabIndex = 30
        Me.lbl_Dahililer.Text = "Dahililer :"
        Me.lbl_Dahililer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Email
        '
        Me.lbl_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Email.Location = New System.Drawing.Point(4, 72)
        Me.lbl_Email.Name = "lbl_Email"
        Me.lbl_Email.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Email.TabIndex = 29
        Me.lbl_Email.Text = "E-Mail :"
        Me.lbl_Email.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Soyad
        '
        Me.lbl_Soyad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Soyad.Location = New System.Drawing.Point(4, 44)
        Me.lbl_Soyad.Name = "lbl_Soyad"
        Me.lbl_Soyad.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Soyad.TabIndex = 28
        Me.lbl_Soyad.Text = "Soyad :"
        Me.lbl_Soyad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Isim
        '
        Me.lbl_Isim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Isim.Location = New System.Drawing.Point(4, 16)
        Me.lbl_Isim.Name = "lbl_Isim"
        Me.lbl_Isim.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Isim.TabIndex = 27
        Me.lbl_Isim.Text = "İsim :"
        Me.lbl_Isim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ofd_Resim
        '
        Me.ofd_Resim.FileName = "Resim Dosyası Seç"
        Me.ofd_Resim.Filter = "Resim Dosyaları (*.bmp;*.jpg;*.gif)|*.bmp;*.jpg;*.gif|Tüm Dosyalar (*.*)|*.*"
        '
        'frm_KullaniciTanimlama
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(526, 374)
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
        Me.Name = "frm_KullaniciTanimlama"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kullanıcı Tanımlama"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
