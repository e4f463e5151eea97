<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_RehberDuzenleme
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
    Friend WithEvents btn_Temizle As System.Windows.Forms.Button
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents pic_DahiliIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Sirket As System.Windows.Forms.Label
    Friend WithEvents lbl_Soyad As System.Windows.Forms.Label
    Friend WithEvents lbl_Isim As System.Windows.Forms.Label
    Friend WithEvents lbl_TelefonNo As System.Windows.Forms.Label
    Friend WithEvents txt_Sirket As System.Windows.Forms.TextBox
    Friend WithEvents txt_Soyad As System.Windows.Forms.TextBox
    Friend WithEvents txt_Isim As System.Windows.Forms.TextBox
    Friend WithEvents txt_TelefonNo As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_RehberDuzenleme))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lbl_Sirket = New System.Windows.Forms.Label
        Me.lbl_Soyad = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.pic_DahiliIcon = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lbl_Isim = New System.Windows.Forms.Label
        Me.lbl_TelefonNo = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txt_TelefonNo = New System.Windows.Forms.TextBox
        Me.txt_Sirket = New System.Windows.Forms.TextBox
        Me.txt_Soyad = New System.Windows.Forms.TextBox
        Me.txt_Isim = New System.Windows.Forms.TextBox
        Me.btn_Temizle = New System.Windows.Forms.Button
        Me.btn_Kaydet = New System.Windows.Forms.Button
        Me.btn_Close = New System.Windows.Forms.Button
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
        Me.Panel1.Location = New System.Drawing.Point(0, 235)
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
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(8, 235)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lbl_Sirket)
        Me.Panel3.Controls.Add(Me.lbl_Soyad)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.lbl_Isim)
        Me.Panel3.Controls.Add(Me.lbl_TelefonNo)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(8, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(121, 235)
        Me.Panel3.TabIndex = 2
        '
        'lbl_Sirket
        '
        Me.lbl_Sirket.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Sirket.Location = New System.Drawing.Point(12, 120)
        Me.lbl_Sirket.Name = "lbl_Sirket"
        Me.lbl_Sirket.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Sirket.TabIndex = 30
        Me.lbl_Sirket.Text = "Şirket :"
        Me.lbl_Sirket.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Soyad
        '
        Me.lbl_Soyad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Soyad.Location = New System.Drawing.Point(12, 84)
        Me.lbl_Soyad.Name = "lbl_Soyad"
        Me.lbl_Soyad.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Soyad.TabIndex = 29
        Me.lbl_Soyad.Text = "Soyad :"
        Me.lbl_Soyad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'lbl_Isim
        '
        Me.lbl_Isim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Isim.Location = New System.Drawing.Point(12, 48)
        Me.lbl_Isim.Name = "lbl_Isim"
        Me.lbl_Isim.Size = New System.Drawing.Size(108, 20)
        Me.lbl_Isim.TabIndex = 26
        Me.lbl_Isim.Text = "İsim :"
        Me.lbl_Isim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_TelefonNo
        '
        Me.lbl_TelefonNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TelefonNo.Location = New System.Drawing.Point(12, 156)
        Me.lbl_TelefonNo.Name = "lbl_TelefonNo"
        Me.lbl_TelefonNo.Size = New System.Drawing.Size(108, 20)
        Me.lbl_TelefonNo.TabIndex = 28
        Me.lbl_TelefonNo.Text = "Telefon No :"
        Me.lbl_TelefonNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(354, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 235)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(129, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(225, 12)
        Me.Panel5.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.txt_TelefonNo)
        Me.Panel7.Controls.Add(Me.txt_Sirket)
        Me.Panel7.Controls.Add(Me.txt_Soyad)
        Me.Panel7.Controls.Add(Me.txt_Isim)
        Me.Panel7.Controls.Add(Me.btn_Temizle)
        Me.Panel7.Controls.Add(Me.btn_Kaydet)
        Me.Panel7.Controls.Add(Me.btn_Close)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(129, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(225, 223)
        Me.Panel7.TabIndex = 5
        '
        'txt_TelefonNo
        '
        Me.txt_TelefonNo.Location = New System.Drawing.Point(4, 144)
        Me.txt_TelefonNo.MaxLength = 20
        Me.txt_TelefonNo.Name = "txt_TelefonNo"
        Me.txt_TelefonNo.Size = New System.Drawing.Size(208, 20)
        Me.txt_TelefonNo.TabIndex = 10
        Me.txt_TelefonNo.Text = ""
        '
        'txt_Sirket
        '
        Me.txt_Sirket.Location = New System.Drawing.Point(4, 108)
        Me.txt_Sirket.MaxLength = 100
        Me.txt_Sirket.Name = "txt_Sirket"
        Me.txt_Sirket.Size = New System.Drawing.Size(208, 20)
        Me.txt_Sirket.TabIndex = 3
        Me.txt_Sirket.Text = ""
        '
        'txt_Soyad
        '
        Me.txt_Soyad.Location = New System.Drawing.Point(4, 72)
        Me.txt_Soyad.MaxLength = 30
        Me.txt_Soyad.Name = "txt_Soyad"
        Me.txt_Soyad.Size = New System.Drawing.Size(208, 20)
        Me.txt_Soyad.TabIndex = 2
        Me.txt_Soyad.Text = ""
        '
        'txt_Isim
        '
        Me.txt_Isim.Location = New System.Drawing.Point(4, 36)
        Me.txt_Isim.MaxLength = 30
        Me.txt_Isim.Name = "txt_Isim"
        Me.txt_Isim.Size = New System.Drawing.Size(208, 20)
        Me.txt_Isim.TabIndex = 1
        Me.txt_Isim.Text = ""
        '
        'btn_Temizle
        '
        Me.btn_Temizle.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btn_Temizle.Location = New System.Drawing.Point(76, 184)
        Me.btn_Temizle.Name = "btn_Temizle"
        Me.btn_Temizle.Size = New System.Drawing.Size(60, 20)
        Me.btn_Temizle.TabIndex = 8
        Me.btn_Temizle.Text = "Temizle"
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btn_Kaydet.Location = New System.Drawing.Point(8, 184)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(60, 20)
        Me.btn_Kaydet.TabIndex = 7
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Location = New System.Drawing.Point(144, 184)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(60, 20)
        Me.btn_Close.TabIndex = 9
        Me.btn_Close.Text = "Kapat"
        '
        'frm_RehberDuzenleme
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(362, 258)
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
        Me.Name = "frm_RehberDuzenleme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rehber Düzenleme"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
