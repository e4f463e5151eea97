<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_YedeklemeAraci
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
    Friend WithEvents btn_Kapat As System.Windows.Forms.Button
    Friend WithEvents lbl_StatusBar As System.Windows.Forms.Label
    Friend WithEvents epr_Backup As RensaNix.EasyProgress
    Friend WithEvents grb_CallRecords As System.Windows.Forms.GroupBox
    Friend WithEvents grb_OtherTables As System.Windows.Forms.GroupBox
    Friend WithEvents grb_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_GorusmeYedekle As System.Windows.Forms.Button
    Friend WithEvents clb_DigerTablolar As System.Windows.Forms.CheckedListBox
    Friend WithEvents btn_DigerYedekle As System.Windows.Forms.Button
    Friend WithEvents sfd_BackupFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btn_YedektenGeriYukle As System.Windows.Forms.Button
    Friend WithEvents ofd_BackupFile As System.Windows.Forms.OpenFileDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_YedeklemeAraci))
        Me.btn_Kapat = New System.Windows.Forms.Button
        Me.grb_CallRecords = New System.Windows.Forms.GroupBox
        Me.btn_GorusmeYedekle = New System.Windows.Forms.Button
        Me.grb_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.grb_OtherTables = New System.Windows.Forms.GroupBox
        Me.btn_DigerYedekle = New System.Windows.Forms.Button
        Me.clb_DigerTablolar = New System.Windows.Forms.CheckedListBox
        Me.lbl_StatusBar = New System.Windows.Forms.Label
        Me.epr_Backup = New RensaNix.EasyProgress
        Me.sfd_BackupFile = New System.Windows.Forms.SaveFileDialog
        Me.btn_YedektenGeriYukle = New System.Windows.Forms.Button
        Me.ofd_BackupFile = New System.Windows.Forms.OpenFileDialog
        Me.grb_CallRecords.SuspendLayout()
        Me.grb_TarihAraligi.SuspendLayout()
        Me.grb_OtherTables.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Kapat
        '
        Me.btn_Kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kapat.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Kapat.ForeColor = System.Drawing.Color.White
        Me.btn_Kapat.Location = New System.Drawing.Point(368, 188)
        Me.btn_Kapat.Name = "btn_Kapat"
        Me.btn_Kapat.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kapat.TabIndex = 1
        Me.btn_Kapat.Text = "Kapat"
        '
        'grb_CallRecords
        '
        Me.grb_CallRecords.Controls.Add(Me.btn_GorusmeYedekle)
        Me.grb_CallRecords.Controls.Add(Me.grb_TarihAraligi)
        Me.grb_CallRecords.Location = New System.Drawing.Point(8, 4)
        Me.grb_CallRecords.Name = "grb_CallRecords"
        Me.grb_CallRecords.Size = New System.Drawing.Size(216, 152)
        Me.grb_CallRecords.TabIndex = 2
        Me.grb_CallRecords.TabStop = False
        Me.grb_CallRecords.Text = "Görüşme Kayıtları"
        '
        'btn_GorusmeYedekle
        '
        Me.btn_GorusmeYedekle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_GorusmeYedekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_GorusmeYedekle.ForeColor = System.Drawing.Color.White
        Me.btn_GorusmeYedekle.Location = New System.Drawing.Point(128, 120)
        Me.btn_GorusmeYedekle.Name = "btn_GorusmeYedekle"
        Me.btn_GorusmeYedekle.Size = New System.Drawing.Size(80, 24)
        Me.btn_GorusmeYedekle.TabIndex = 3
        Me.btn_GorusmeYedekle.Text = "Yedekle"
        '
        'grb_TarihAraligi
        '
        Me.grb_TarihAraligi.Controls.Add(Me.dtp_Tarih2)
        Me.grb_TarihAraligi.Controls.Add(Me.dtp_Tarih1)
        Me.grb_TarihAraligi.Location = New System.Drawing.Point(8, 36)
        Me.grb_TarihAraligi.Name = "grb_TarihAraligi"
        Me.grb_TarihAraligi.Size = New System.Drawing.Size(200, 70)
        Me.grb_TarihAraligi.TabIndex = 2
        Me.grb_TarihAraligi.TabStop = False
        Me.grb_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Tarih2
        '
        Me.dtp_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Tarih2.Location = New System.Drawing.Point(8, 40)
        Me.dtp_Tarih2.Name = "dtp_Tarih2"
        Me.dtp_Tarih2.Size = New System.Drawing.Size(184, 20)
        Me.dtp_Tarih2.TabIndex = 1
        '
        'dtp_Tarih1
        '
        Me.dtp_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Tarih1.Location = New System.Drawing.Point(8, 16)
        Me.dtp_Tarih1.Name = "dtp_Tarih1"
        Me.dtp_Tarih1.Size = New System.Drawing.Size(184, 20)
        Me.dtp_Tarih1.TabIndex = 0
        '
        'grb_OtherTables
        '
        Me.grb_OtherTables.Controls.Add(Me.btn_DigerYedekle)
        Me.grb_OtherTables.Controls.Add(Me.clb_DigerTablolar)
        Me.grb_OtherTables.Location = New System.Drawing.Point(232, 4)
        Me.grb_OtherTables.Name = "grb_OtherTables"
        Me.grb_OtherTables.Size = New System.Drawing.Size(216, 152)
        Me.grb_OtherTables.TabIndex = 3
        Me.grb_OtherTables.TabStop = False
        Me.grb_OtherTables.Text = "Diğer Tablolar"
        '
        'btn_DigerYedekle
        '
        Me.btn_DigerYedekle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_DigerYedekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_DigerYedekle.ForeColor = System.Drawing.Color.White
        Me.btn_DigerYedekle.Location = New System.Drawing.Point(128, 120)
        Me.btn_DigerYedekle.Name = "btn_DigerYedekle"
        Me.btn_DigerYedekle.Size = New System.Drawing.Size(80, 24)
        Me.btn_DigerYedekle.TabIndex = 4
        Me.btn_DigerYedekle.Text = "Yedekle"
        '
        'clb_DigerTablolar
        '
        Me.clb_DigerTablolar.CheckOnClick = True
        Me.clb_DigerTablolar.Location = New System.Drawing.Point(8, 20)
        Me.clb_DigerTablolar.Name = "clb_DigerTablolar"
        Me.clb_DigerTablolar.Size = New System.Drawing.Size(200, 94)
        Me.clb_DigerTablolar.TabIndex = 0
        '
        'lbl_StatusBar
        '
        Me.lbl_StatusBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.lbl_StatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbl_StatusBar.Location = New System.Drawing.Point(0, 222)
        Me.lbl_StatusBar.Name = "lbl_StatusBar"
        Me.lbl_StatusBar.Size = New System.Drawing.Size(454, 16)
        Me.lbl_StatusBar.TabIndex = 4
        '
        'epr_Backup
        '
        Me.epr_Backup.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.epr_Backup.BarColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.epr_Backup.Location = New System.Drawing.Point(8, 164)
        Me.epr_Backup.Maximum = 100
        Me.epr_Backup.Minimum = 0
        Me.epr_Backup.Name = "epr_Backup"
        Me.epr_Backup.Size = New System.Drawing.Size(440, 16)
        Me.epr_Backup.TabIndex = 5
        Me.epr_Backup.Value = 0
        '
        'sfd_BackupFile
        '
        Me.sfd_BackupFile.Filter = "Zalsalio Easy Yedek Dosyası (*.ceb)|*.ceb"
        Me.sfd_BackupFile.Title = "Yedek Dosya İsmini Girin"
        '
        'btn_YedektenGeriYukle
        '
        Me.btn_YedektenGeriYukle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_YedektenGeriYukle.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_YedektenGeriYukle.ForeColor = System.Drawing.Color.White
        Me.btn_YedektenGeriYukle.Location = New System.Drawing.Point(228, 188)
        Me.btn_YedektenGeriYukle.Name = "btn_YedektenGeriYukle"
        Me.btn_YedektenGeriYukle.Size = New System.Drawing.Size(132, 24)
        Me.btn_YedektenGeriYukle.TabIndex = 6
        Me.btn_YedektenGeriYukle.Text = "Yedekten Geri Yükle"
        '
        'ofd_BackupFile
        '
        Me.ofd_BackupFile.Filter = "Zalsalio Easy Yedek Dosyası (*.ceb)|*.ceb"
        Me.ofd_BackupFile.Title = "Yedek Dosya İsmini Girin"
        '
        'frm_YedeklemeAraci
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(454, 238)
        Me.Controls.Add(Me.btn_YedektenGeriYukle)
        Me.Controls.Add(Me.epr_Backup)
        Me.Controls.Add(Me.lbl_StatusBar)
        Me.Controls.Add(Me.grb_OtherTables)
        Me.Controls.Add(Me.grb_CallRecords)
        Me.Controls.Add(Me.btn_Kapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_YedeklemeAraci"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Yedekleme Aracı"
        Me.grb_CallRecords.ResumeLayout(False)
        Me.grb_TarihAraligi.ResumeLayout(False)
        Me.grb_OtherTables.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
