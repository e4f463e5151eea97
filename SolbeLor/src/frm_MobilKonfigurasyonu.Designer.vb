Partial Class frm_MobilKonfigurasyonu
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
    Friend WithEvents btn_Kapat As System.Windows.Forms.Button
    Friend WithEvents lbl_MobilNumaralar As System.Windows.Forms.Label
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents lst_MobilNumaralar As System.Windows.Forms.ListBox
    Friend WithEvents lbl_Kullanici As System.Windows.Forms.Label
    Friend WithEvents lbl_UcretTarifesi As System.Windows.Forms.Label
    Friend WithEvents grb_MobilKonfigurasyonu As System.Windows.Forms.GroupBox
    Friend WithEvents clb_UcretTarifesi As System.Windows.Forms.ComboBox
    Friend WithEvents clb_Kullanici As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_MobilKonfigurasyonu))
        Me.btn_Kapat = New System.Windows.Forms.Button()
        Me.grb_MobilKonfigurasyonu = New System.Windows.Forms.GroupBox()
        Me.clb_UcretTarifesi = New System.Windows.Forms.ComboBox()
        Me.lbl_UcretTarifesi = New System.Windows.Forms.Label()
        Me.clb_Kullanici = New System.Windows.Forms.ComboBox()
        Me.lst_MobilNumaralar = New System.Windows.Forms.ListBox()
        Me.lbl_Kullanici = New System.Windows.Forms.Label()
        Me.lbl_MobilNumaralar = New System.Windows.Forms.Label()
        Me.btn_Kaydet = New System.Windows.Forms.Button()
        Me.grb_MobilKonfigurasyonu.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Kapat
        '
        Me.btn_Kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kapat.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kapat.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_Kapat.ForeColor = System.Drawing.Color.White
        Me.btn_Kapat.Location = New System.Drawing.Point(324, 208)
        Me.btn_Kapat.Name = "btn_Kapat"
        Me.btn_Kapat.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kapat.TabIndex = 13
        Me.btn_Kapat.Text = "Kapat"
        '
        'grb_MobilKonfigurasyonu
        '
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.clb_UcretTarifesi)
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.lbl_UcretTarifesi)
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.clb_Kullanici)
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.lst_MobilNumaralar)
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.lbl_Kullanici)
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.lbl_MobilNumaralar)
        Me.grb_MobilKonfigurasyonu.Controls.Add(Me.btn_Kaydet)
        Me.grb_MobilKonfigurasyonu.Location = New System.Drawing.Point(8, 4)
        Me.grb_MobilKonfigurasyonu.Name = "grb_MobilKonfigurasyonu"
        Me.grb_MobilKonfigurasyonu.Size = New System.Drawing.Size(396, 196)
        Me.grb_MobilKonfigurasyonu.TabIndex = 14
        Me.grb_MobilKonfigurasyonu.TabStop = False
        Me.grb_MobilKonfigurasyonu.Text = "Mobil Konfigürasyonu"
        '
        'clb_UcretTarifesi
        '
        Me.clb_UcretTarifesi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.clb_UcretTarifesi.Location = New System.Drawing.Point(160, 124)
        Me.clb_UcretTarifesi.Name = "clb_UcretTarifesi"
        Me.clb_UcretTarifesi.Size = New System.Drawing.Size(224, 21)
        Me.clb_UcretTarifesi.TabIndex = 19
        '
        'lbl_UcretTarifesi
        '
        Me.lbl_UcretTarifesi.Location = New System.Drawing.Point(160, 108)
        Me.lbl_UcretTarifesi.Name = "lbl_UcretTarifesi"
        Me.lbl_UcretTarifesi.Size = New System.Drawing.Size(224, 16)
        Me.lbl_UcretTarifesi.TabIndex = 18
        Me.lbl_UcretTarifesi.Text = "Ücret Tarifesi"
        Me.lbl_UcretTarifesi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'clb_Kullanici
        '
        Me.clb_Kullanici.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.clb_Kullanici.Location = New System.Drawing.Point(160, 64)
        Me.clb_Kullanici.Name = "clb_Kullanici"
        Me.clb_Kullanici.Size = New System.Drawing.Size(224, 21)
        Me.clb_Kullanici.TabIndex = 17
        '
        'lst_MobilNumaralar
        '
        Me.lst_MobilNumaralar.Location = New System.Drawing.Point(8, 32)
        Me.lst_MobilNumaralar.Name = "lst_MobilNumaralar"
        Me.lst_MobilNumaralar.Size = New System.Drawing.Size(136, 147)
        Me.lst_MobilNumaralar.TabIndex = 16
        '
        'lbl_Kullanici
        '
        Me.lbl_Kullanici.Location = New System.Drawing.Point(160, 48)
        Me.lbl_Kullanici.Name = "lbl_Kullanici"
        Me.lbl_Kullanici.Size = New System.Drawing.Size(224, 16)
        Me.lbl_Kullanici.TabIndex = 2
        Me.lbl_Kullanici.Text = "Kullanıcı"
        Me.lbl_Kullanici.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_MobilNumaralar
        '
        Me.lbl_MobilNumaralar.Location = New System.Drawing.Point(8, 16)
        Me.lbl_MobilNumaralar.Name = "lbl_MobilNumaralar"
        Me.lbl_MobilNumaralar.Size = New System.Drawing.Size(136, 16)
        Me.lbl_MobilNumaralar.TabIndex = 0
        Me.lbl_MobilNumaralar.Text = "Mobil Numaralar"
        Me.lbl_MobilNumaralar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kaydet.ForeColor = System.Drawing.Color.White
        Me.btn_Kaydet.Location = New System.Drawing.Point(304, 160)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kaydet.TabIndex = 15
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'frm_MobilKonfigurasyonu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Kapat
        Me.ClientSize = New System.Drawing.Size(410, 238)
        Me.Controls.Add(Me.grb_MobilKonfigurasyonu)
        Me.Controls.Add(Me.btn_Kapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_MobilKonfigurasyonu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mobil Konfigürasyonu"
        Me.grb_MobilKonfigurasyonu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
