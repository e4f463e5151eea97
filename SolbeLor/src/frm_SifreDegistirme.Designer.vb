<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SifreDegistirme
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
    Friend WithEvents btn_Iptal As System.Windows.Forms.Button
    Friend WithEvents txt_EskiSifre As System.Windows.Forms.TextBox
    Friend WithEvents grb_SifreDegistir As System.Windows.Forms.GroupBox
    Friend WithEvents txt_YeniSifreTekrar As System.Windows.Forms.TextBox
    Friend WithEvents txt_YeniSifre As System.Windows.Forms.TextBox
    Friend WithEvents lbl_YeniSifreTekrar As System.Windows.Forms.Label
    Friend WithEvents lbl_YeniSifre As System.Windows.Forms.Label
    Friend WithEvents lbl_EskiSifre As System.Windows.Forms.Label
    Friend WithEvents btn_Onayla As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_SifreDegistirme))
        Me.btn_Iptal = New System.Windows.Forms.Button
        Me.grb_SifreDegistir = New System.Windows.Forms.GroupBox
        Me.txt_YeniSifreTekrar = New System.Windows.Forms.TextBox
        Me.txt_YeniSifre = New System.Windows.Forms.TextBox
        Me.txt_EskiSifre = New System.Windows.Forms.TextBox
        Me.lbl_YeniSifreTekrar = New System.Windows.Forms.Label
        Me.lbl_YeniSifre = New System.Windows.Forms.Label
        Me.lbl_EskiSifre = New System.Windows.Forms.Label
        Me.btn_Onayla = New System.Windows.Forms.Button
        Me.grb_SifreDegistir.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Iptal
        '
        Me.btn_Iptal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Iptal.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Iptal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Iptal.ForeColor = System.Drawing.Color.White
        Me.btn_Iptal.Location = New System.Drawing.Point(244, 132)
        Me.btn_Iptal.Name = "btn_Iptal"
        Me.btn_Iptal.Size = New System.Drawing.Size(80, 24)
        Me.btn_Iptal.TabIndex = 13
        Me.btn_Iptal.Text = "İptal"
        '
        'grb_SifreDegistir
        '
        Me.grb_SifreDegistir.Controls.Add(Me.txt_YeniSifreTekrar)
        Me.grb_SifreDegistir.Controls.Add(Me.txt_YeniSifre)
        Me.grb_SifreDegistir.Controls.Add(Me.txt_EskiSifre)
        Me.grb_SifreDegistir.Controls.Add(Me.lbl_YeniSifreTekrar)
        Me.grb_SifreDegistir.Controls.Add(Me.lbl_YeniSifre)
        Me.grb_SifreDegistir.Controls.Add(Me.lbl_EskiSifre)
        Me.grb_SifreDegistir.Location = New System.Drawing.Point(8, 4)
        Me.grb_SifreDegistir.Name = "grb_SifreDegistir"
        Me.grb_SifreDegistir.Size = New System.Drawing.Size(316, 124)
        Me.grb_SifreDegistir.TabIndex = 14
        Me.grb_SifreDegistir.TabStop = False
        Me.grb_SifreDegistir.Text = "Şifre Değiştir"
        '
        'txt_YeniSifreTekrar
        '
        Me.txt_YeniSifreTekrar.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.txt_YeniSifreTekrar.Location = New System.Drawing.Point(140, 88)
        Me.txt_YeniSifreTekrar.MaxLength = 20
        Me.txt_YeniSifreTekrar.Name = "txt_YeniSifreTekrar"
        Me.txt_YeniSifreTekrar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txt_YeniSifreTekrar.Size = New System.Drawing.Size(164, 23)
        Me.txt_YeniSifreTekrar.TabIndex = 5
        Me.txt_YeniSifreTekrar.Text = ""
        '
        'txt_YeniSifre
        '
        Me.txt_YeniSifre.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.txt_YeniSifre.Location = New System.Drawing.Point(140, 60)
        Me.txt_YeniSifre.MaxLength = 20
        Me.txt_YeniSifre.Name = "txt_YeniSifre"
        Me.txt_YeniSifre.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txt_YeniSifre.Size = New System.Drawing.Size(164, 23)
        Me.txt_YeniSifre.TabIndex = 4
        Me.txt_YeniSifre.Text = ""
        '
        'txt_EskiSifre
        '
        Me.txt_EskiSifre.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.txt_EskiSifre.Location = New System.Drawing.Point(140, 20)
        Me.txt_EskiSifre.MaxLength = 20
        Me.txt_EskiSifre.Name = "txt_EskiSifre"
        Me.txt_EskiSifre.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txt_EskiSifre.Size = New System.Drawing.Size(164, 23)
        Me.txt_EskiSifre.TabIndex = 3
        Me.txt_EskiSifre.Text = ""
        '
        'lbl_YeniSifreTekrar
        '
        Me.lbl_YeniSifreTekrar.Location = New System.Drawing.Point(8, 92)
        Me.lbl_YeniSifreTekrar.Name = "lbl_YeniSifreTekrar"
        Me.lbl_YeniSifreTekrar.Size = New System.Drawing.Size(132, 16)
        Me.lbl_YeniSifreTekrar.TabIndex = 2
        Me.lbl_YeniSifreTekrar.Text = "Yeni Şifre Tekrar :"
        Me.lbl_YeniSifreTekrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_YeniSifre
        '
        Me.lbl_YeniSifre.Location = New System.Drawing.Point(8, 64)
        Me.lbl_YeniSifre.Name = "lbl_YeniSifre"
        Me.lbl_YeniSifre.Size = New System.Drawing.Size(132, 16)
        Me.lbl_YeniSifre.TabIndex = 1
        Me.lbl_YeniSifre.Text = "Yeni Şifre :"
        Me.lbl_YeniSifre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_EskiSifre
        '
        Me.lbl_EskiSifre.Location = New System.Drawing.Point(8, 24)
        Me.lbl_EskiSifre.Name = "lbl_EskiSifre"
        Me.lbl_EskiSifre.Size = New System.Drawing.Size(132, 16)
        Me.lbl_EskiSifre.TabIndex = 0
        Me.lbl_EskiSifre.Text = "Eski Şifre :"
        Me.lbl_EskiSifre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Onayla
        '
        Me.btn_Onayla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Onayla.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Onayla.ForeColor = System.Drawing.Color.White
        Me.btn_Onayla.Location = New System.Drawing.Point(156, 132)
        Me.btn_Onayla.Name = "btn_Onayla"
        Me.btn_Onayla.Size = New System.Drawing.Size(80, 24)
        Me.btn_Onayla.TabIndex = 15
        Me.btn_Onayla.Text = "Onayla"
        '
        'frm_SifreDegistirme
        '
        Me.AcceptButton = Me.btn_Onayla
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Iptal
        Me.ClientSize = New System.Drawing.Size(330, 162)
        Me.Controls.Add(Me.btn_Onayla)
        Me.Controls.Add(Me.grb_SifreDegistir)
        Me.Controls.Add(Me.btn_Iptal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_SifreDegistirme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Şifre Değiştir"
        Me.grb_SifreDegistir.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
