Partial Class frm_HatTanimlama
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_Temizle As System.Windows.Forms.Button
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents pic_DahiliIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Telekom As System.Windows.Forms.Label
    Friend WithEvents cmb_Telekom As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Hat As System.Windows.Forms.Label
    Friend WithEvents txt_Hat As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Tanim As System.Windows.Forms.Label
    Friend WithEvents txt_Tanim As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Numara As System.Windows.Forms.Label
    Friend WithEvents txt_Numara As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Tip As System.Windows.Forms.Label
    Friend WithEvents lbl_MinimumSure As System.Windows.Forms.Label
    Friend WithEvents cmb_MinimumSure As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Tip As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Sn As System.Windows.Forms.Label
    Friend WithEvents lbl_Ucretlendirme As System.Windows.Forms.Label
    Friend WithEvents rad_SureyeGore As System.Windows.Forms.RadioButton
    Friend WithEvents rad_KontoreGore As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_HatTanimlama))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbl_Ucretlendirme = New System.Windows.Forms.Label()
        Me.lbl_MinimumSure = New System.Windows.Forms.Label()
        Me.lbl_Tip = New System.Windows.Forms.Label()
        Me.lbl_Numara = New System.Windows.Forms.Label()
        Me.lbl_Tanim = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pic_DahiliIcon = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lbl_Hat = New System.Windows.Forms.Label()
        Me.lbl_Telekom = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.rad_KontoreGore = New System.Windows.Forms.RadioButton()
        Me.rad_SureyeGore = New System.Windows.Forms.RadioButton()
        Me.lbl_Sn = New System.Windows.Forms.Label()
        Me.cmb_MinimumSure = New System.Windows.Forms.ComboBox()
        Me.cmb_Tip = New System.Windows.Forms.ComboBox()
        Me.txt_Numara = New System.Windows.Forms.TextBox()
        Me.txt_Tanim = New System.Windows.Forms.TextBox()
        Me.txt_Hat = New System.Windows.Forms.TextBox()
        Me.btn_Temizle = New System.Windows.Forms.Button()
        Me.btn_Kaydet = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.cmb_Telekom = New System.Windows.Forms.ComboBox()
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
        Me.Panel1.Location = New System.Drawing.Point(0, 339)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(362, 23)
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
        Me.Panel2.Size = New System.Drawing.Size(8, 339)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lbl_Ucretlendirme)
        Me.Panel3.Controls.Add(Me.lbl_MinimumSure)
        Me.Panel3.Controls.Add(Me.lbl_Tip)
        Me.Panel3.Controls.Add(Me.lbl_Numara)
        Me.Panel3.Controls.Add(Me.lbl_Tanim)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.lbl_Hat)
        Me.Panel3.Controls.Add(Me.lbl_Telekom)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(8, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(121, 339)
        Me.Panel3.TabIndex = 2
        '
        'lbl_Ucretlendirme
        '
        Me.lbl_Ucretlendirme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Ucretlendirme.Location = New System.Drawing.Point(12, 192)
        Me.lbl_Ucretlendirme.Name = "lbl_Ucretlendirme"
        Me.lbl_Ucretlendirme.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Ucretlendirme.TabIndex = 34
        Me.lbl_Ucretlendirme.Text = "Ücretlendirme :"
        Me.lbl_Ucretlendirme.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MinimumSure
        '
        Me.lbl_MinimumSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_MinimumSure.Location = New System.Drawing.Point(-8, 248)
        Me.lbl_MinimumSure.Name = "lbl_MinimumSure"
        Me.lbl_MinimumSure.Size = New System.Drawing.Size(124, 52)
        Me.lbl_MinimumSure.TabIndex = 32
        Me.lbl_MinimumSure.Text = "Minimum Ücretlendirme Süresi :"
        Me.lbl_MinimumSure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Tip
        '
        Me.lbl_Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Tip.Location = New System.Drawing.Point(12, 228)
        Me.lbl_Tip.Name = "lbl_Tip"
        Me.lbl_Tip.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Tip.TabIndex = 31
        Me.lbl_Tip.Text = "Tip :"
        Me.lbl_Tip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Numara
        '
        Me.lbl_Numara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Numara.Location = New System.Drawing.Point(12, 120)
        Me.lbl_Numara.Name = "lbl_Numara"
        Me.lbl_Numara.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Numara.TabIndex = 30
        Me.lbl_Numara.Text = "Numara :"
        Me.lbl_Numara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Tanim
        '
        Me.lbl_Tanim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Tanim.Location = New System.Drawing.Point(12, 84)
        Me.lbl_Tanim.Name = "lbl_Tanim"
        Me.lbl_Tanim.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Tanim.TabIndex = 29
        Me.lbl_Tanim.Text = "Tanım :"
        Me.lbl_Tanim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'lbl_Hat
        '
        Me.lbl_Hat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hat.Location = New System.Drawing.Point(12, 48)
        Me.lbl_Hat.Name = "lbl_Hat"
        Me.lbl_Hat.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Hat.TabIndex = 26
        Me.lbl_Hat.Text = "Hat :"
        Me.lbl_Hat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Telekom
        '
        Me.lbl_Telekom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Telekom.Location = New System.Drawing.Point(12, 156)
        Me.lbl_Telekom.Name = "lbl_Telekom"
        Me.lbl_Telekom.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Telekom.TabIndex = 28
        Me.lbl_Telekom.Text = "Ücret Tarifesi :"
        Me.lbl_Telekom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(354, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 339)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(129, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(225, 12)
        Me.Panel5.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.rad_KontoreGore)
        Me.Panel7.Controls.Add(Me.rad_SureyeGore)
        Me.Panel7.Controls.Add(Me.lbl_Sn)
        Me.Panel7.Controls.Add(Me.cmb_MinimumSure)
        Me.Panel7.Controls.Add(Me.cmb_Tip)
        Me.Panel7.Controls.Add(Me.txt_Numara)
        Me.Panel7.Controls.Add(Me.txt_Tanim)
        Me.Panel7.Controls.Add(Me.txt_Hat)
        Me.Panel7.Controls.Add(Me.btn_Temizle)
        Me.Panel7.Controls.Add(Me.btn_Kaydet)
        Me.Panel7.Controls.Add(Me.btn_Close)
        Me.Panel7.Controls.Add(Me.cmb_Telekom)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(129, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(225, 327)
        Me.Panel7.TabIndex = 5
        '
        'rad_KontoreGore
        '
        Me.rad_KontoreGore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rad_KontoreGore.Location = New System.Drawing.Point(116, 180)
        Me.rad_KontoreGore.Name = "rad_KontoreGore"
        Me.rad_KontoreGore.Size = New System.Drawing.Size(104, 16)
        Me.rad_KontoreGore.TabIndex = 37
        Me.rad_KontoreGore.Text = "Kontöre Göre"
        '
        'rad_SureyeGore
        '
        Me.rad_SureyeGore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rad_SureyeGore.Location = New System.Drawing.Point(8, 180)
        Me.rad_SureyeGore.Name = "rad_SureyeGore"
        Me.rad_SureyeGore.Size = New System.Drawing.Size(104, 16)
        Me.rad_SureyeGore.TabIndex = 36
        Me.rad_SureyeGore.Text = "Süreye Göre"
        '
        'lbl_Sn
        '
        Me.lbl_Sn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Sn.Location = New System.Drawing.Point(52, 252)
        Me.lbl_Sn.Name = "lbl_Sn"
        Me.lbl_Sn.Size = New System.Drawing.Size(160, 20)
        Me.lbl_Sn.TabIndex = 33
        Me.lbl_Sn.Text = "sn."
        Me.lbl_Sn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_MinimumSure
        '
        Me.cmb_MinimumSure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_MinimumSure.Location = New System.Drawing.Point(4, 252)
        Me.cmb_MinimumSure.Name = "cmb_MinimumSure"
        Me.cmb_MinimumSure.Size = New System.Drawing.Size(44, 21)
        Me.cmb_MinimumSure.TabIndex = 6
        '
        'cmb_Tip
        '
        Me.cmb_Tip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Tip.Location = New System.Drawing.Point(4, 216)
        Me.cmb_Tip.Name = "cmb_Tip"
        Me.cmb_Tip.Size = New System.Drawing.Size(208, 21)
        Me.cmb_Tip.TabIndex = 5
        '
        'txt_Numara
        '
        Me.txt_Numara.Location = New System.Drawing.Point(4, 108)
        Me.txt_Numara.MaxLength = 20
        Me.txt_Numara.Name = "txt_Numara"
        Me.txt_Numara.Size = New System.Drawing.Size(208, 20)
        Me.txt_Numara.TabIndex = 3
        Me.txt_Numara.Text = ""
        '
        'txt_Tanim
        '
        Me.txt_Tanim.Location = New System.Drawing.Point(4, 72)
        Me.txt_Tanim.MaxLength = 40
        Me.txt_Tanim.Name = "txt_Tanim"
        Me.txt_Tanim.Size = New System.Drawing.Size(208, 20)
        Me.txt_Tanim.TabIndex = 2
        Me.txt_Tanim.Text = ""
        '
        'txt_Hat
        '
        Me.txt_Hat.Location = New System.Drawing.Point(4, 36)
        Me.txt_Hat.MaxLength = 11
        Me.txt_Hat.Name = "txt_Hat"
        Me.txt_Hat.Size = New System.Drawing.Size(208, 20)
        Me.txt_Hat.TabIndex = 1
        Me.txt_Hat.Text = ""
        '
        'btn_Temizle
        '
        Me.btn_Temizle.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Temizle.Location = New System.Drawing.Point(76, 288)
        Me.btn_Temizle.Name = "btn_Temizle"
        Me.btn_Temizle.Size = New System.Drawing.Size(60, 20)
        Me.btn_Temizle.TabIndex = 8
        Me.btn_Temizle.Text = "Temizle"
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Kaydet.Location = New System.Drawing.Point(8, 288)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(60, 20)
        Me.btn_Kaydet.TabIndex = 7
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(144, 288)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(60, 20)
        Me.btn_Close.TabIndex = 9
        Me.btn_Close.Text = "Kapat"
        '
        'cmb_Telekom
        '
        Me.cmb_Telekom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Telekom.Location = New System.Drawing.Point(4, 144)
        Me.cmb_Telekom.Name = "cmb_Telekom"
        Me.cmb_Telekom.Size = New System.Drawing.Size(208, 21)
        Me.cmb_Telekom.TabIndex = 4
        '
        'frm_HatTanimlama
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(362, 362)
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
        Me.Name = "frm_HatTanimlama"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hat Tanımlama"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
