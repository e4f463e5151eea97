Partial Class frm_AramaYonuAyarlari
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents lsb_AramaTipleri As System.Windows.Forms.ListBox
    Friend WithEvents btn_Kapat As System.Windows.Forms.Button
    Friend WithEvents grb_AramaTipleri As System.Windows.Forms.GroupBox
    Friend WithEvents dtg_KabulEdilenDesenler As System.Windows.Forms.DataGrid
    Friend WithEvents dtg_KabulEdilmeyenDesenler As System.Windows.Forms.DataGrid
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents grb_KabulEdilenSablonlar As System.Windows.Forms.GroupBox
    Friend WithEvents grb_KabulEdilmeyenSablonlar As System.Windows.Forms.GroupBox
    Friend WithEvents grb_AramaKurallari As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_AramaYonuAyarlari))
        Me.btn_Kapat = New System.Windows.Forms.Button()
        Me.grb_AramaTipleri = New System.Windows.Forms.GroupBox()
        Me.lsb_AramaTipleri = New System.Windows.Forms.ListBox()
        Me.grb_KabulEdilenSablonlar = New System.Windows.Forms.GroupBox()
        Me.dtg_KabulEdilenDesenler = New System.Windows.Forms.DataGrid()
        Me.grb_KabulEdilmeyenSablonlar = New System.Windows.Forms.GroupBox()
        Me.dtg_KabulEdilmeyenDesenler = New System.Windows.Forms.DataGrid()
        Me.btn_Kaydet = New System.Windows.Forms.Button()
        Me.grb_AramaKurallari = New System.Windows.Forms.GroupBox()
        Me.grb_AramaTipleri.SuspendLayout()
        Me.grb_KabulEdilenSablonlar.SuspendLayout()
        CType(Me.dtg_KabulEdilenDesenler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grb_KabulEdilmeyenSablonlar.SuspendLayout()
        CType(Me.dtg_KabulEdilmeyenDesenler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grb_AramaKurallari.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Kapat
        '
        Me.btn_Kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kapat.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Kapat.ForeColor = System.Drawing.Color.White
        Me.btn_Kapat.Location = New System.Drawing.Point(556, 236)
        Me.btn_Kapat.Name = "btn_Kapat"
        Me.btn_Kapat.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kapat.TabIndex = 1
        Me.btn_Kapat.Text = "Kapat"
        '
        'grb_AramaTipleri
        '
        Me.grb_AramaTipleri.Controls.Add(Me.lsb_AramaTipleri)
        Me.grb_AramaTipleri.Location = New System.Drawing.Point(8, 4)
        Me.grb_AramaTipleri.Name = "grb_AramaTipleri"
        Me.grb_AramaTipleri.Size = New System.Drawing.Size(180, 228)
        Me.grb_AramaTipleri.TabIndex = 2
        Me.grb_AramaTipleri.TabStop = False
        Me.grb_AramaTipleri.Text = "Arama Tipleri"
        '
        'lsb_AramaTipleri
        '
        Me.lsb_AramaTipleri.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lsb_AramaTipleri.Items.AddRange(New Object() {"Şehiriçi", "Şehirlerarası", "Milletlerarası", "Cep Telefonu", "Ücretsiz Servisler", "ISP Servisleri", "Mesaj Servisleri", "Telekom Servisleri"})
        Me.lsb_AramaTipleri.Location = New System.Drawing.Point(12, 16)
        Me.lsb_AramaTipleri.Name = "lsb_AramaTipleri"
        Me.lsb_AramaTipleri.Size = New System.Drawing.Size(156, 199)
        Me.lsb_AramaTipleri.TabIndex = 0
        '
        'grb_KabulEdilenSablonlar
        '
        Me.grb_KabulEdilenSablonlar.Controls.Add(Me.dtg_KabulEdilenDesenler)
        Me.grb_KabulEdilenSablonlar.Location = New System.Drawing.Point(8, 16)
        Me.grb_KabulEdilenSablonlar.Name = "grb_KabulEdilenSablonlar"
        Me.grb_KabulEdilenSablonlar.Size = New System.Drawing.Size(208, 172)
        Me.grb_KabulEdilenSablonlar.TabIndex = 3
        Me.grb_KabulEdilenSablonlar.TabStop = False
        Me.grb_KabulEdilenSablonlar.Text = "Kabul Edilen Şablonlar"
        '
        'dtg_KabulEdilenDesenler
        '
        Me.dtg_KabulEdilenDesenler.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.dtg_KabulEdilenDesenler.CaptionVisible = False
        Me.dtg_KabulEdilenDesenler.DataMember = ""
        Me.dtg_KabulEdilenDesenler.Enabled = False
        Me.dtg_KabulEdilenDesenler.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dtg_KabulEdilenDesenler.LinkColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtg_KabulEdilenDesenler.Location = New System.Drawing.Point(8, 16)
        Me.dtg_KabulEdilenDesenler.Name = "dtg_KabulEdilenDesenler"
        Me.dtg_KabulEdilenDesenler.PreferredColumnWidth = 132
        Me.dtg_KabulEdilenDesenler.Size = New System.Drawing.Size(188, 144)
        Me.dtg_KabulEdilenDesenler.TabIndex = 2
        '
        'grb_KabulEdilmeyenSablonlar
        '
        Me.grb_KabulEdilmeyenSablonlar.Controls.Add(Me.dtg_KabulEdilmeyenDesenler)
        Me.grb_KabulEdilmeyenSablonlar.Location = New System.Drawing.Point(224, 16)
        Me.grb_KabulEdilmeyenSablonlar.Name = "grb_KabulEdilmeyenSablonlar"
        Me.grb_KabulEdilmeyenSablonlar.Size = New System.Drawing.Size(208, 172)
        Me.grb_KabulEdilmeyenSablonlar.TabIndex = 4
        Me.grb_KabulEdilmeyenSablonlar.TabStop = False
        Me.grb_KabulEdilmeyenSablonlar.Text = "Kabul Edilmeyen Şablonlar"
        '
        'dtg_KabulEdilmeyenDesenler
        '
        Me.dtg_KabulEdilmeyenDesenler.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.dtg_KabulEdilmeyenDesenler.CaptionVisible = False
        Me.dtg_KabulEdilmeyenDesenler.DataMember = ""
        Me.dtg_KabulEdilmeyenDesenler.Enabled = False
        Me.dtg_KabulEdilmeyenDesenler.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dtg_KabulEdilmeyenDesenler.LinkColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtg_KabulEdilmeyenDesenler.Location = New System.Drawing.Point(8, 16)
        Me.dtg_KabulEdilmeyenDesenler.Name = "dtg_KabulEdilmeyenDesenler"
        Me.dtg_KabulEdilmeyenDesenler.PreferredColumnWidth = 132
        Me.dtg_KabulEdilmeyenDesenler.Size = New System.Drawing.Size(188, 144)
        Me.dtg_KabulEdilmeyenDesenler.TabIndex = 3
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kaydet.Enabled = False
        Me.btn_Kaydet.ForeColor = System.Drawing.Color.White
        Me.btn_Kaydet.Location = New System.Drawing.Point(352, 192)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kaydet.TabIndex = 5
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'grb_AramaKurallari
        '
        Me.grb_AramaKurallari.Controls.Add(Me.grb_KabulEdilmeyenSablonlar)
        Me.grb_AramaKurallari.Controls.Add(Me.grb_KabulEdilenSablonlar)
        Me.grb_AramaKurallari.Controls.Add(Me.btn_Kaydet)
        Me.grb_AramaKurallari.Location = New System.Drawing.Point(192, 4)
        Me.grb_AramaKurallari.Name = "grb_AramaKurallari"
        Me.grb_AramaKurallari.Size = New System.Drawing.Size(444, 228)
        Me.grb_AramaKurallari.TabIndex = 6
        Me.grb_AramaKurallari.TabStop = False
        Me.grb_AramaKurallari.Text = "Arama Kuralları"
        '
        'frm_AramaYonuAyarlari
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Kapat
        Me.ClientSize = New System.Drawing.Size(642, 266)
        Me.Controls.Add(Me.grb_AramaKurallari)
        Me.Controls.Add(Me.grb_AramaTipleri)
        Me.Controls.Add(Me.btn_Kapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_AramaYonuAyarlari"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.grb_AramaTipleri.ResumeLayout(False)
        Me.grb_KabulEdilenSablonlar.ResumeLayout(False)
        CType(Me.dtg_KabulEdilenDesenler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grb_KabulEdilmeyenSablonlar.ResumeLayout(False)
        CType(Me.dtg_KabulEdilmeyenDesenler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grb_AramaKurallari.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
