<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SirketAyarlari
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
    Friend WithEvents btn_Kapat As System.Windows.Forms.Button
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents lbl_SirketIsmi As System.Windows.Forms.Label
    Friend WithEvents grb_SirketBilgileri As System.Windows.Forms.GroupBox
    Friend WithEvents txt_SirketIsmi As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Ulke As System.Windows.Forms.Label
    Friend WithEvents cmb_Ulke As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Sehir As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Sehir As System.Windows.Forms.Label
    Friend WithEvents lbl_MesaiBitis As System.Windows.Forms.Label
    Friend WithEvents lbl_MesaiBaslangic As System.Windows.Forms.Label
    Friend WithEvents dtp_MesaiBaslangic As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_MesaiBitis As System.Windows.Forms.DateTimePicker

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_SirketAyarlari))
        Me.btn_Kapat = New System.Windows.Forms.Button
        Me.lbl_SirketIsmi = New System.Windows.Forms.Label
        Me.grb_SirketBilgileri = New System.Windows.Forms.GroupBox
        Me.dtp_MesaiBitis = New System.Windows.Forms.DateTimePicker
        Me.dtp_MesaiBaslangic = New System.Windows.Forms.DateTimePicker
        Me.lbl_MesaiBitis = New System.Windows.Forms.Label
        Me.lbl_MesaiBaslangic = New System.Windows.Forms.Label
        Me.cmb_Sehir = New System.Windows.Forms.ComboBox
        Me.lbl_Sehir = New System.Windows.Forms.Label
        Me.cmb_Ulke = New System.Windows.Forms.ComboBox
        Me.lbl_Ulke = New System.Windows.Forms.Label
        Me.txt_SirketIsmi = New System.Windows.Forms.TextBox
        Me.btn_Kaydet = New System.Windows.Forms.Button
        Me.grb_SirketBilgileri.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Kapat
        '
        Me.btn_Kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kapat.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Kapat.ForeColor = System.Drawing.Color.White
        Me.btn_Kapat.Location = New System.Drawing.Point(332, 176)
        Me.btn_Kapat.Name = "btn_Kapat"
        Me.btn_Kapat.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kapat.TabIndex = 2
        Me.btn_Kapat.Text = "Kapat"
        '
        'lbl_SirketIsmi
        '
        Me.lbl_SirketIsmi.Location = New System.Drawing.Point(12, 24)
        Me.lbl_SirketIsmi.Name = "lbl_SirketIsmi"
        Me.lbl_SirketIsmi.Size = New System.Drawing.Size(128, 16)
        Me.lbl_SirketIsmi.TabIndex = 3
        Me.lbl_SirketIsmi.Text = "Şirket İsmi : "
        Me.lbl_SirketIsmi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grb_SirketBilgileri
        '
        Me.grb_SirketBilgileri.Controls.Add(Me.dtp_MesaiBitis)
        Me.grb_SirketBilgileri.Controls.Add(Me.dtp_MesaiBaslangic)
        Me.grb_SirketBilgileri.Controls.Add(Me.lbl_MesaiBitis)
        Me.grb_SirketBilgileri.Controls.Add(Me.lbl_MesaiBaslangic)
        Me.grb_SirketBilgileri.Controls.Add(Me.cmb_Sehir)
        Me.grb_SirketBilgileri.Controls.Add(Me.lbl_Sehir)
        Me.grb_SirketBilgileri.Controls.Add(Me.cmb_Ulke)
        Me.grb_SirketBilgileri.Controls.Add(Me.lbl_Ulke)
        Me.grb_SirketBilgileri.Controls.Add(Me.txt_SirketIsmi)
        Me.grb_SirketBilgileri.Controls.Add(Me.btn_Kaydet)
        Me.grb_SirketBilgileri.Controls.Add(Me.lbl_SirketIsmi)
        Me.grb_SirketBilgileri.Location = New System.Drawing.Point(8, 4)
        Me.grb_SirketBilgileri.Name = "grb_SirketBilgileri"
        Me.grb_SirketBilgileri.Size = New System.Drawing.Size(404, 168)
        Me.grb_SirketBilgileri.TabIndex = 4
        Me.grb_SirketBilgileri.TabStop = False
        Me.grb_SirketBilgileri.Text = "Şirket Bilgileri"
        '
        'dtp_MesaiBitis
        '
        Me.dtp_MesaiBitis.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_MesaiBitis.Location = New System.Drawing.Point(140, 132)
        Me.dtp_MesaiBitis.Name = "dtp_MesaiBitis"
        Me.dtp_MesaiBitis.ShowUpDown = True
        Me.dtp_MesaiBitis.Size = New System.Drawing.Size(72, 20)
        Me.dtp_MesaiBitis.TabIndex = 15
        Me.dtp_MesaiBitis.Value = New Date(2005, 4, 5, 23, 59, 59, 0)
        '
        'dtp_MesaiBaslangic
        '
        Me.dtp_MesaiBaslangic.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_MesaiBaslangic.Location = New System.Drawing.Point(140, 104)
        Me.dtp_MesaiBaslangic.Name = "dtp_MesaiBaslangic"
        Me.dtp_MesaiBaslangic.ShowUpDown = True
        Me.dtp_MesaiBaslangic.Size = New System.Drawing.Size(72, 20)
        Me.dtp_MesaiBaslangic.TabIndex = 14
        Me.dtp_MesaiBaslangic.Value = New Date(2005, 4, 5, 0, 0, 0, 0)
        '
        'lbl_MesaiBitis
        '
        Me.lbl_MesaiBitis.Location = New System.Drawing.Point(8, 136)
        Me.lbl_MesaiBitis.Name = "lbl_MesaiBitis"
        Me.lbl_MesaiBitis.Size = New System.Drawing.Size(128, 16)
        Me.lbl_MesaiBitis.TabIndex = 13
        Me.lbl_MesaiBitis.Text = "Mesai Bitiş : "
        Me.lbl_MesaiBitis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MesaiBaslangic
        '
        Me.lbl_MesaiBaslangic.Location = New System.Drawing.Point(8, 108)
        Me.lbl_MesaiBaslangic.Name = "lbl_MesaiBaslangic"
        Me.lbl_MesaiBaslangic.Size = New System.Drawing.Size(128, 16)
        Me.lbl_MesaiBaslangic.TabIndex = 12
        Me.lbl_MesaiBaslangic.Text = "Mesai Başlangıç : "
        Me.lbl_MesaiBaslangic.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Sehir
        '
        Me.cmb_Sehir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Sehir.Location = New System.Drawing.Point(140, 76)
        Me.cmb_Sehir.Name = "cmb_Sehir"
        Me.cmb_Sehir.Size = New System.Drawing.Size(252, 21)
        Me.cmb_Sehir.TabIndex = 11
        '
        'lbl_Sehir
        '
        Me.lbl_Sehir.Location = New System.Drawing.Point(12, 80)
        Me.lbl_Sehir.Name = "lbl_Sehir"
        Me.lbl_Sehir.Size = New System.Drawing.Size(128, 16)
        Me.lbl_Sehir.TabIndex = 10
        Me.lbl_Sehir.Text = "Şehir : "
        Me.lbl_Sehir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Ulke
        '
        Me.cmb_Ulke.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Ulke.Location = New System.Drawing.Point(140, 48)
        Me.cmb_Ulke.Name = "cmb_Ulke"
        Me.cmb_Ulke.Size = New System.Drawing.Size(252, 21)
        Me.cmb_Ulke.TabIndex = 9
        '
        'lbl_Ulke
        '
        Me.lbl_Ulke.Location = New System.Drawing.Point(12, 52)
        Me.lbl_Ulke.Name = "lbl_Ulke"
        Me.lbl_Ulke.Size = New System.Drawing.Size(128, 16)
        Me.lbl_Ulke.TabIndex = 8
        Me.lbl_Ulke.Text = "Ülke : "
        Me.lbl_Ulke.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_SirketIsmi
        '
        Me.txt_SirketIsmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_SirketIsmi.Location = New System.Drawing.Point(140, 20)
        Me.txt_SirketIsmi.MaxLength = 40
        Me.txt_SirketIsmi.Name = "txt_SirketIsmi"
        Me.txt_SirketIsmi.Size = New System.Drawing.Size(252, 20)
        Me.txt_SirketIsmi.TabIndex = 7
        Me.txt_SirketIsmi.Text = ""
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kaydet.ForeColor = System.Drawing.Color.White
        Me.btn_Kaydet.Location = New System.Drawing.Point(312, 132)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kaydet.TabIndex = 6
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'frm_SirketAyarlari
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Kapat
        Me.ClientSize = New System.Drawing.Size(418, 206)
        Me.Controls.Add(Me.grb_SirketBilgileri)
        Me.Controls.Add(Me.btn_Kapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_SirketAyarlari"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Şirket Ayarları"
        Me.grb_SirketBilgileri.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
