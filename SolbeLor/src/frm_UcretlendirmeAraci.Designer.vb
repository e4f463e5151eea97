<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
partial class frm_UcretlendirmeAraci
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

    Friend WithEvents btn_Kapat As System.Windows.Forms.Button
    Friend WithEvents grb_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Ayarlar As System.Windows.Forms.GroupBox
    Friend WithEvents grb_Hat As System.Windows.Forms.GroupBox
    Friend WithEvents cmb_Hatlar As System.Windows.Forms.ComboBox
    Friend WithEvents btn_YenidenUcretleriHesapla As System.Windows.Forms.Button
    Friend WithEvents grb_Toplam As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_ToplamAdetLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_ToplamUcretLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_ToplamUcret As System.Windows.Forms.Label
    Friend WithEvents lbl_ToplamAdet As System.Windows.Forms.Label
    Friend WithEvents grb_Secilen As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_SecilenUcret As System.Windows.Forms.Label
    Friend WithEvents lbl_SecilenAdet As System.Windows.Forms.Label
    Friend WithEvents lbl_SecilenUcretLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_SecilenAdetLabel As System.Windows.Forms.Label
    Friend WithEvents grb_Hesaplanan As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_HesaplananUcret As System.Windows.Forms.Label
    Friend WithEvents lbl_HesaplananAdet As System.Windows.Forms.Label
    Friend WithEvents lbl_HesaplananUcretLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_HesaplananAdetLabel As System.Windows.Forms.Label
    Friend WithEvents grb_AdetUcret As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_StatusBar As System.Windows.Forms.Label
    Friend WithEvents btn_Yenile As System.Windows.Forms.Button
    Friend WithEvents chk_TarihAraligiEtkin As System.Windows.Forms.CheckBox
    Friend WithEvents epr_Billing As RensaNix.EasyProgress
    Friend WithEvents grb_VarsayilanUcretlendirmeTablosu As System.Windows.Forms.GroupBox
    Friend WithEvents cmb_Ucretlendirme As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_UcretlendirmeAraci))
        Me.btn_Kapat = New System.Windows.Forms.Button
        Me.btn_YenidenUcretleriHesapla = New System.Windows.Forms.Button
        Me.epr_Billing = New RensaNix.EasyProgress
        Me.grb_AdetUcret = New System.Windows.Forms.GroupBox
        Me.grb_Hesaplanan = New System.Windows.Forms.GroupBox
        Me.lbl_HesaplananUcret = New System.Windows.Forms.Label
        Me.lbl_HesaplananAdet = New System.Windows.Forms.Label
        Me.lbl_HesaplananUcretLabel = New System.Windows.Forms.Label
        Me.lbl_HesaplananAdetLabel = New System.Windows.Forms.Label
        Me.grb_Secilen = New System.Windows.Forms.GroupBox
        Me.lbl_SecilenUcret = New System.Windows.Forms.Label
        Me.lbl_SecilenAdet = New System.Windows.Forms.Label
        Me.lbl_SecilenUcretLabel = New System.Windows.Forms.Label
        Me.lbl_SecilenAdetLabel = New System.Windows.Forms.Label
        Me.grb_Toplam = New System.Windows.Forms.GroupBox
        Me.lbl_ToplamUcret = New System.Windows.Forms.Label
        Me.lbl_ToplamAdet = New System.Windows.Forms.Label
        Me.lbl_ToplamUcretLabel = New System.Windows.Forms.Label
        Me.lbl_ToplamAdetLabel = New System.Windows.Forms.Label
        Me.grb_Ayarlar = New System.Windows.Forms.GroupBox
        Me.grb_VarsayilanUcretlendirmeTablosu = New System.Windows.Forms.GroupBox
        Me.cmb_Ucretlendirme = New System.Windows.Forms.ComboBox
        Me.grb_Hat = New System.Windows.Forms.GroupBox
        Me.cmb_Hatlar = New System.Windows.Forms.ComboBox
        Me.grb_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.chk_TarihAraligiEtkin = New System.Windows.Forms.CheckBox
        Me.dtp_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_StatusBar = New System.Windows.Forms.Label
        Me.btn_Yenile = New System.Windows.Forms.Button
        Me.grb_AdetUcret.SuspendLayout()
        Me.grb_Hesaplanan.SuspendLayout()
        Me.grb_Secilen.SuspendLayout()
        Me.grb_Toplam.SuspendLayout()
        Me.grb_Ayarlar.SuspendLayout()
        Me.grb_VarsayilanUcretlendirmeTablosu.SuspendLayout()
        Me.grb_Hat.SuspendLayout()
        Me.grb_TarihAraligi.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Kapat
        '
        Me.btn_Kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kapat.BackColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.btn_Kapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Kapat.ForeColor = System.Drawing.Color.White
        Me.btn_Kapat.Location = New System.Drawing.Point(368, 256)
        Me.btn_Kapat.Name = "btn_Kapat"
        Me.btn_Kapat.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kapat.TabIndex = 1
        Me.btn_Kapat.Text = "Kapat"
        '
        'btn_YenidenUcretleriHesapla
        '
        Me.btn_YenidenUcretleriHesapla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_YenidenUcretleriHesapla.BackColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.btn_YenidenUcretleriHesapla.ForeColor = System.Drawing.Color.White
        Me.btn_YenidenUcretleriHesapla.Location = New System.Drawing.Point(232, 256)
        Me.btn_YenidenUcretleriHesapla.Name = "btn_YenidenUcretleriHesapla"
        Me.btn_YenidenUcretleriHesapla.Size = New System.Drawing.Size(128, 24)
        Me.btn_YenidenUcretleriHesapla.TabIndex = 10
        Me.btn_YenidenUcretleriHesapla.Text = "Yeniden Ücretlendir"
        '
        'epr_Billing
        '
        Me.epr_Billing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.epr_Billing.BackColor = System.Drawing.Color.FromArgb(220, 230, 245)
        Me.epr_Billing.BarColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.epr_Billing.Location = New System.Drawing.Point(8, 232)
        Me.epr_Billing.Maximum = 100
        Me.epr_Billing.Minimum = 0
        Me.epr_Billing.Name = "epr_Billing"
        Me.epr_Billing.Size = New System.Drawing.Size(440, 16)
        Me.epr_Billing.TabIndex = 9
        Me.epr_Billing.Value = 0
        '
        'grb_AdetUcret
        '
        Me.grb_AdetUcret.Controls.Add(Me.grb_Hesaplanan)
        Me.grb_AdetUcret.Controls.Add(Me.grb_Secilen)
        Me.grb_AdetUcret.Controls.Add(Me.grb_Toplam)
        Me.grb_AdetUcret.Location = New System.Drawing.Point(232, 4)
        Me.grb_AdetUcret.Name = "grb_AdetUcret"
        Me.grb_AdetUcret.Size = New System.Drawing.Size(216, 224)
        Me.grb_AdetUcret.TabIndex = 8
        Me.grb_AdetUcret.TabStop = False
        Me.grb_AdetUcret.Text = "Adetler ve Ücretler"
        '
        'grb_Hesaplanan
        '
        Me.grb_Hesaplanan.Controls.Add(Me.lbl_HesaplananUcret)
        Me.grb_Hesaplanan.Controls.Add(Me.lbl_HesaplananAdet)
        Me.grb_Hesaplanan.Controls.Add(Me.lbl_HesaplananUcretLabel)
        Me.grb_Hesaplanan.Controls.Add(Me.lbl_HesaplananAdetLabel)
        Me.grb_Hesaplanan.Location = New System.Drawing.Point(8, 152)
        Me.grb_Hesaplanan.Name = "grb_Hesaplanan"
        Me.grb_Hesaplanan.Size = New System.Drawing.Size(200, 64)
        Me.grb_Hesaplanan.TabIndex = 2
        Me.grb_Hesaplanan.TabStop = False
        Me.grb_Hesaplanan.Text = "Hesaplanan"
        '
        'lbl_HesaplananUcret
        '
        Me.lbl_HesaplananUcret.Location = New System.Drawing.Point(64, 40)
        Me.lbl_HesaplananUcret.Name = "lbl_HesaplananUcret"
        Me.lbl_HesaplananUcret.Size = New System.Drawing.Size(128, 12)
        Me.lbl_HesaplananUcret.TabIndex = 3
        Me.lbl_HesaplananUcret.Text = "0"
        Me.lbl_HesaplananUcret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_HesaplananAdet
        '
        Me.lbl_HesaplananAdet.Location = New System.Drawing.Point(64, 20)
        Me.lbl_HesaplananAdet.Name = "lbl_HesaplananAdet"
        Me.lbl_HesaplananAdet.Size = New System.Drawing.Size(128, 12)
        Me.lbl_HesaplananAdet.TabIndex = 2
        Me.lbl_HesaplananAdet.Text = "0"
        Me.lbl_HesaplananAdet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_HesaplananUcretLabel
        '
        Me.lbl_HesaplananUcretLabel.Location = New System.Drawing.Point(8, 40)
        Me.lbl_HesaplananUcretLabel.Name = "lbl_HesaplananUcretLabel"
        Me.lbl_HesaplananUcretLabel.Size = New System.Drawing.Size(52, 12)
        Me.lbl_HesaplananUcretLabel.TabIndex = 1
        Me.lbl_HesaplananUcretLabel.Text = "Ücret:"
        Me.lbl_HesaplananUcretLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_HesaplananAdetLabel
        '
        Me.lbl_HesaplananAdetLabel.Location = New System.Drawing.Point(8, 20)
        Me.lbl_HesaplananAdetLabel.Name = "lbl_HesaplananAdetLabel"
        Me.lbl_HesaplananAdetLabel.Size = New System.Drawing.Size(52, 12)
        Me.lbl_HesaplananAdetLabel.TabIndex = 0
        Me.lbl_HesaplananAdetLabel.Text = "Adet:"
        Me.lbl_HesaplananAdetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grb_Secilen
        '
        Me.grb_Secilen.Controls.Add(Me.lbl_SecilenUcret)
        Me.grb_Secilen.Controls.Add(Me.lbl_SecilenAdet)
        Me.grb_Secilen.Controls.Add(Me.lbl_SecilenUcretLabel)
        Me.grb_Secilen.Controls.Add(Me.lbl_SecilenAdetLabel)
        Me.grb_Secilen.Location = New System.Drawing.Point(8, 84)
        Me.grb_Secilen.Name = "grb_Secilen"
        Me.grb_Secilen.Size = New System.Drawing.Size(200, 64)
        Me.grb_Secilen.TabIndex = 1
        Me.grb_Secilen.TabStop = False
        Me.grb_Secilen.Text = "Seçilen"
        '
        'lbl_SecilenUcret
        '
        Me.lbl_SecilenUcret.Location = New System.Drawing.Point(64, 40)
        Me.lbl_SecilenUcret.Name = "lbl_SecilenUcret"
        Me.lbl_SecilenUcret.Size = New System.Drawing.Size(128, 12)
        Me.lbl_SecilenUcret.TabIndex = 3
        Me.lbl_SecilenUcret.Text = "0"
        Me.lbl_SecilenUcret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SecilenAdet
        '
        Me.lbl_SecilenAdet.Location = New System.Drawing.Point(64, 20)
        Me.lbl_SecilenAdet.Name = "lbl_SecilenAdet"
        Me.lbl_SecilenAdet.Size = New System.Drawing.Size(128, 12)
        Me.lbl_SecilenAdet.TabIndex = 2
        Me.lbl_SecilenAdet.Text = "0"
        Me.lbl_SecilenAdet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SecilenUcretLabel
        '
        Me.lbl_SecilenUcretLabel.Location = New System.Drawing.Point(8, 40)
        Me.lbl_SecilenUcretLabel.Name = "lbl_SecilenUcretLabel"
        Me.lbl_SecilenUcretLabel.Size = New System.Drawing.Size(52, 12)
        Me.lbl_SecilenUcretLabel.TabIndex = 1
        Me.lbl_SecilenUcretLabel.Text = "Ücret:"
        Me.lbl_SecilenUcretLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SecilenAdetLabel
        '
        Me.lbl_SecilenAdetLabel.Location = New System.Drawing.Point(8, 20)
        Me.lbl_SecilenAdetLabel.Name = "lbl_SecilenAdetLabel"
        Me.lbl_SecilenAdetLabel.Size = New System.Drawing.Size(52, 12)
        Me.lbl_SecilenAdetLabel.TabIndex = 0
        Me.lbl_SecilenAdetLabel.Text = "Adet:"
        Me.lbl_SecilenAdetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grb_Toplam
        '
        Me.grb_Toplam.Controls.Add(Me.lbl_ToplamUcret)
        Me.grb_Toplam.Controls.Add(Me.lbl_ToplamAdet)
        Me.grb_Toplam.Controls.Add(Me.lbl_ToplamUcretLabel)
        Me.grb_Toplam.Controls.Add(Me.lbl_ToplamAdetLabel)
        Me.grb_Toplam.Location = New System.Drawing.Point(8, 16)
        Me.grb_Toplam.Name = "grb_Toplam"
        Me.grb_Toplam.Size = New System.Drawing.Size(200, 64)
        Me.grb_Toplam.TabIndex = 0
        Me.grb_Toplam.TabStop = False
        Me.grb_Toplam.Text = "Toplam"
        '
        'lbl_ToplamUcret
        '
        Me.lbl_ToplamUcret.Location = New System.Drawing.Point(64, 40)
        Me.lbl_ToplamUcret.Name = "lbl_ToplamUcret"
        Me.lbl_ToplamUcret.Size = New System.Drawing.Size(128, 12)
        Me.lbl_ToplamUcret.TabIndex = 3
        Me.lbl_ToplamUcret.Text = "0"
        Me.lbl_ToplamUcret.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ToplamAdet
        '
        Me.lbl_ToplamAdet.Location = New System.Drawing.Point(64, 20)
        Me.lbl_ToplamAdet.Name = "lbl_ToplamAdet"
        Me.lbl_ToplamAdet.Size = New System.Drawing.Size(128, 12)
        Me.lbl_ToplamAdet.TabIndex = 2
        Me.lbl_ToplamAdet.Text = "0"
        Me.lbl_ToplamAdet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ToplamUcretLabel
        '
        Me.lbl_ToplamUcretLabel.Location = New System.Drawing.Point(8, 40)
        Me.lbl_ToplamUcretLabel.Name = "lbl_ToplamUcretLabel"
        Me.lbl_ToplamUcretLabel.Size = New System.Drawing.Size(52, 12)
        Me.lbl_ToplamUcretLabel.TabIndex = 1
        Me.lbl_ToplamUcretLabel.Text = "Ücret:"
        Me.lbl_ToplamUcretLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ToplamAdetLabel
        '
        Me.lbl_ToplamAdetLabel.Location = New System.Drawing.Point(8, 20)
        Me.lbl_ToplamAdetLabel.Name = "lbl_ToplamAdetLabel"
        Me.lbl_ToplamAdetLabel.Size = New System.Drawing.Size(52, 12)
        Me.lbl_ToplamAdetLabel.TabIndex = 0
        Me.lbl_ToplamAdetLabel.Text = "Adet:"
        Me.lbl_ToplamAdetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grb_Ayarlar
        '
        Me.grb_Ayarlar.Controls.Add(Me.grb_VarsayilanUcretlendirmeTablosu)
        Me.grb_Ayarlar.Controls.Add(Me.grb_Hat)
        Me.grb_Ayarlar.Controls.Add(Me.grb_TarihAraligi)
        Me.grb_Ayarlar.Location = New System.Drawing.Point(8, 4)
        Me.grb_Ayarlar.Name = "grb_Ayarlar"
        Me.grb_Ayarlar.Size = New System.Drawing.Size(216, 224)
        Me.grb_Ayarlar.TabIndex = 7
        Me.grb_Ayarlar.TabStop = False
        Me.grb_Ayarlar.Text = "Ayarlar"
        '
        'grb_VarsayilanUcretlendirmeTablosu
        '
        Me.grb_VarsayilanUcretlendirmeTablosu.Controls.Add(Me.cmb_Ucretlendirme)
        Me.grb_VarsayilanUcretlendirmeTablosu.Location = New System.Drawing.Point(8, 168)
        Me.grb_VarsayilanUcretlendirmeTablosu.Name = "grb_VarsayilanUcretlendirmeTablosu"
        Me.grb_VarsayilanUcretlendirmeTablosu.Size = New System.Drawing.Size(200, 48)
        Me.grb_VarsayilanUcretlendirmeTablosu.TabIndex = 4
        Me.grb_VarsayilanUcretlendirmeTablosu.TabStop = False
        Me.grb_VarsayilanUcretlendirmeTablosu.Text = "Varsayılan Ücretlendirme Tablosu"
        '
        'cmb_Ucretlendirme
        '
        Me.cmb_Ucretlendirme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Ucretlendirme.Location = New System.Drawing.Point(8, 16)
        Me.cmb_Ucretlendirme.Name = "cmb_Ucretlendirme"
        Me.cmb_Ucretlendirme.Size = New System.Drawing.Size(184, 21)
        Me.cmb_Ucretlendirme.TabIndex = 1
        '
        'grb_Hat
        '
        Me.grb_Hat.Controls.Add(Me.cmb_Hatlar)
        Me.grb_Hat.Location = New System.Drawing.Point(8, 116)
        Me.grb_Hat.Name = "grb_Hat"
        Me.grb_Hat.Size = New System.Drawing.Size(200, 48)
        Me.grb_Hat.TabIndex = 3
        Me.grb_Hat.TabStop = False
        Me.grb_Hat.Text = "Hatlar"
        '
        'cmb_Hatlar
        '
        Me.cmb_Hatlar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Hatlar.Location = New System.Drawing.Point(8, 16)
        Me.cmb_Hatlar.Name = "cmb_Hatlar"
        Me.cmb_Hatlar.Size = New System.Drawing.Size(184, 21)
        Me.cmb_Hatlar.TabIndex = 0
        '
        'grb_TarihAraligi
        '
        Me.grb_TarihAraligi.Controls.Add(Me.chk_TarihAraligiEtkin)
        Me.grb_TarihAraligi.Controls.Add(Me.dtp_Tarih2)
        Me.grb_TarihAraligi.Controls.Add(Me.dtp_Tarih1)
        Me.grb_TarihAraligi.Location = New System.Drawing.Point(8, 16)
        Me.grb_TarihAraligi.Name = "grb_TarihAraligi"
        Me.grb_TarihAraligi.Size = New System.Drawing.Size(200, 96)
        Me.grb_TarihAraligi.TabIndex = 2
        Me.grb_TarihAraligi.TabStop = False
        Me.grb_TarihAraligi.Text = "Tarih Aralığı"
        '
        'chk_TarihAraligiEtkin
        '
        Me.chk_TarihAraligiEtkin.Location = New System.Drawing.Point(8, 16)
        Me.chk_TarihAraligiEtkin.Name = "chk_TarihAraligiEtkin"
        Me.chk_TarihAraligiEtkin.Size = New System.Drawing.Size(176, 16)
        Me.chk_TarihAraligiEtkin.TabIndex = 2
        Me.chk_TarihAraligiEtkin.Text = "Tarih Aralığı Etkin"
        '
        'dtp_Tarih2
        '
        Me.dtp_Tarih2.Enabled = False
        Me.dtp_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtp_Tarih2.Location = New System.Drawing.Point(8, 64)
        Me.dtp_Tarih2.Name = "dtp_Tarih2"
        Me.dtp_Tarih2.Size = New System.Drawing.Size(184, 20)
        Me.dtp_Tarih2.TabIndex = 1
        '
        'dtp_Tarih1
        '
        Me.dtp_Tarih1.Enabled = False
        Me.dtp_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtp_Tarih1.Location = New System.Drawing.Point(8, 36)
        Me.dtp_Tarih1.Name = "dtp_Tarih1"
        Me.dtp_Tarih1.Size = New System.Drawing.Size(184, 20)
        Me.dtp_Tarih1.TabIndex = 0
        '
        'lbl_StatusBar
        '
        Me.lbl_StatusBar.BackColor = System.Drawing.Color.FromArgb(210, 220, 235)
        Me.lbl_StatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_StatusBar.Location = New System.Drawing.Point(0, 286)
        Me.lbl_StatusBar.Name = "lbl_StatusBar"
        Me.lbl_StatusBar.Size = New System.Drawing.Size(454, 16)
        Me.lbl_StatusBar.TabIndex = 11
        '
        'btn_Yenile
        '
        Me.btn_Yenile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Yenile.BackColor = System.Drawing.Color.FromArgb(138, 147, 178)
        Me.btn_Yenile.ForeColor = System.Drawing.Color.White
        Me.btn_Yenile.Location = New System.Drawing.Point(168, 256)
        Me.btn_Yenile.Name = "btn_Yenile"
        Me.btn_Yenile.Size = New System.Drawing.Size(56, 24)
        Me.btn_Yenile.TabIndex = 12
        Me.btn_Yenile.Text = "Yenile"
        '
        'frm_UcretlendirmeAraci
        '
        Me.AcceptButton = Me.btn_YenidenUcretleriHesapla
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(190, 200, 215)
        Me.ClientSize = New System.Drawing.Size(454, 302)
        Me.Controls.Add(Me.btn_Yenile)
        Me.Controls.Add(Me.lbl_StatusBar)
        Me.Controls.Add(Me.btn_YenidenUcretleriHesapla)
        Me.Controls.Add(Me.epr_Billing)
        Me.Controls.Add(Me.grb_AdetUcret)
        Me.Controls.Add(Me.grb_Ayarlar)
        Me.Controls.Add(Me.btn_Kapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_UcretlendirmeAraci"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ücretlendirme Aracı"
        Me.grb_AdetUcret.ResumeLayout(False)
        Me.grb_Hesaplanan.ResumeLayout(False)
        Me.grb_Secilen.ResumeLayout(False)
        Me.grb_Toplam.ResumeLayout(False)
        Me.grb_Ayarlar.ResumeLayout(False)
        Me.grb_VarsayilanUcretlendirmeTablosu.ResumeLayout(False)
        Me.grb_Hat.ResumeLayout(False)
        Me.grb_TarihAraligi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
