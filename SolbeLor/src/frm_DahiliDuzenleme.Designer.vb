Partial Class frm_DahiliDuzenleme
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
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
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents lbl_TelefonTipi As System.Windows.Forms.Label
    Friend WithEvents cmb_TelefonTipi As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Kullanici As System.Windows.Forms.Label
    Friend WithEvents cmb_Kullanici As System.Windows.Forms.ComboBox
    Friend WithEvents txt_DahiliNo As System.Windows.Forms.TextBox
    Friend WithEvents pic_DahiliIcon As System.Windows.Forms.PictureBox
    Friend WithEvents btn_GeriAl As System.Windows.Forms.Button
    Friend WithEvents pic_KullaniciResmi As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_DahiliDuzenleme))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.pic_KullaniciResmi = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txt_DahiliNo = New System.Windows.Forms.TextBox
        Me.pic_DahiliIcon = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btn_GeriAl = New System.Windows.Forms.Button
        Me.btn_Kaydet = New System.Windows.Forms.Button
        Me.btn_Close = New System.Windows.Forms.Button
        Me.lbl_TelefonTipi = New System.Windows.Forms.Label
        Me.cmb_TelefonTipi = New System.Windows.Forms.ComboBox
        Me.lbl_Kullanici = New System.Windows.Forms.Label
        Me.cmb_Kullanici = New System.Windows.Forms.ComboBox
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
        Me.Panel1.Location = New System.Drawing.Point(0, 165)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(451, 23)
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
        Me.Panel2.Size = New System.Drawing.Size(8, 165)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pic_KullaniciResmi)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(8, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(121, 165)
        Me.Panel3.TabIndex = 2
        '
        'pic_KullaniciResmi
        '
        Me.pic_KullaniciResmi.Image = CType(resources.GetObject("pic_KullaniciResmi.Image"), System.Drawing.Image)
        Me.pic_KullaniciResmi.Location = New System.Drawing.Point(4, 41)
        Me.pic_KullaniciResmi.Name = "pic_KullaniciResmi"
        Me.pic_KullaniciResmi.Size = New System.Drawing.Size(92, 121)
        Me.pic_KullaniciResmi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_KullaniciResmi.TabIndex = 10
        Me.pic_KullaniciResmi.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel6.Controls.Add(Me.txt_DahiliNo)
        Me.Panel6.Controls.Add(Me.pic_DahiliIcon)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(121, 38)
        Me.Panel6.TabIndex = 5
        '
        'txt_DahiliNo
        '
        Me.txt_DahiliNo.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.txt_DahiliNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_DahiliNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txt_DahiliNo.Location = New System.Drawing.Point(48, 4)
        Me.txt_DahiliNo.MaxLength = 11
        Me.txt_DahiliNo.Name = "txt_DahiliNo"
        Me.txt_DahiliNo.Size = New System.Drawing.Size(54, 27)
        Me.txt_DahiliNo.TabIndex = 1
        Me.txt_DahiliNo.Text = "????"
        Me.txt_DahiliNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pic_DahiliIcon
        '
        Me.pic_DahiliIcon.Image = CType(resources.GetObject("pic_DahiliIcon.Image"), System.Drawing.Image)
        Me.pic_DahiliIcon.Location = New System.Drawing.Point(0, 0)
        Me.pic_DahiliIcon.Name = "pic_DahiliIcon"
        Me.pic_DahiliIcon.Size = New System.Drawing.Size(48, 38)
        Me.pic_DahiliIcon.TabIndex = 0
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
        Me.Panel4.Location = New System.Drawing.Point(443, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 165)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(129, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(314, 12)
        Me.Panel5.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.btn_GeriAl)
        Me.Panel7.Controls.Add(Me.btn_Kaydet)
        Me.Panel7.Controls.Add(Me.btn_Close)
        Me.Panel7.Controls.Add(Me.lbl_TelefonTipi)
        Me.Panel7.Controls.Add(Me.cmb_TelefonTipi)
        Me.Panel7.Controls.Add(Me.lbl_Kullanici)
        Me.Panel7.Controls.Add(Me.cmb_Kullanici)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(129, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(314, 153)
        Me.Panel7.TabIndex = 5
        '
        'btn_GeriAl
        '
        Me.btn_GeriAl.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_GeriAl.Location = New System.Drawing.Point(164, 112)
        Me.btn_GeriAl.Name = "btn_GeriAl"
        Me.btn_GeriAl.Size = New System.Drawing.Size(60, 20)
        Me.btn_GeriAl.TabIndex = 5
        Me.btn_GeriAl.Text = "Geri Al"
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Kaydet.Location = New System.Drawing.Point(96, 112)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(60, 20)
        Me.btn_Kaydet.TabIndex = 4
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(232, 112)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(60, 20)
        Me.btn_Close.TabIndex = 6
        Me.btn_Close.Text = "Kapat"
        '
        'lbl_TelefonTipi
        '
        Me.lbl_TelefonTipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TelefonTipi.Location = New System.Drawing.Point(-8, 72)
        Me.lbl_TelefonTipi.Name = "lbl_TelefonTipi"
        Me.lbl_TelefonTipi.Size = New System.Drawing.Size(88, 20)
        Me.lbl_TelefonTipi.TabIndex = 28
        Me.lbl_TelefonTipi.Text = "Telefon Tipi :"
        Me.lbl_TelefonTipi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_TelefonTipi
        '
        Me.cmb_TelefonTipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_TelefonTipi.Location = New System.Drawing.Point(88, 72)
        Me.cmb_TelefonTipi.Name = "cmb_TelefonTipi"
        Me.cmb_TelefonTipi.Size = New System.Drawing.Size(208, 21)
        Me.cmb_TelefonTipi.TabIndex = 3
        '
        'lbl_Kullanici
        '
        Me.lbl_Kullanici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanici.Location = New System.Drawing.Point(-8, 40)
        Me.lbl_Kullanici.Name = "lbl_Kullanici"
        Me.lbl_Kullanici.Size = New System.Drawing.Size(88, 20)
        Me.lbl_Kullanici.TabIndex = 26
        Me.lbl_Kullanici.Text = "Kullanıcı :"
        Me.lbl_Kullanici.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Kullanici
        '
        Me.cmb_Kullanici.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Kullanici.Location = New System.Drawing.Point(88, 40)
        Me.cmb_Kullanici.Name = "cmb_Kullanici"
        Me.cmb_Kullanici.Size = New System.Drawing.Size(208, 21)
        Me.cmb_Kullanici.TabIndex = 2
        '
        'frm_DahiliDuzenleme
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(451, 188)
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
        Me.Name = "frm_DahiliDuzenleme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dahili Düzenleme"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
