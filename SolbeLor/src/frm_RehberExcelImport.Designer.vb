<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_RehberExcelImport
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

    Friend WithEvents lsb_SheetName As System.Windows.Forms.ListBox
    Friend WithEvents grb_SheetName As System.Windows.Forms.GroupBox
    Friend WithEvents lsv_ExcelSample As System.Windows.Forms.ListView
    Friend WithEvents grb_ExcelSample As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Iptal As System.Windows.Forms.Button
    Friend WithEvents btn_Onayla As System.Windows.Forms.Button
    Friend WithEvents grb_ExcelColumnMatching As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Isim As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Soyad As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Sirket As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Telefon As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_ColumnIsim As System.Windows.Forms.Label
    Friend WithEvents lbl_ColumnSoyad As System.Windows.Forms.Label
    Friend WithEvents lbl_ColumnSirket As System.Windows.Forms.Label
    Friend WithEvents lbl_ColumnTelefon As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_RehberExcelImport))
        Me.lsb_SheetName = New System.Windows.Forms.ListBox
        Me.grb_SheetName = New System.Windows.Forms.GroupBox
        Me.lsv_ExcelSample = New System.Windows.Forms.ListView
        Me.grb_ExcelSample = New System.Windows.Forms.GroupBox
        Me.btn_Iptal = New System.Windows.Forms.Button
        Me.btn_Onayla = New System.Windows.Forms.Button
        Me.grb_ExcelColumnMatching = New System.Windows.Forms.GroupBox
        Me.lbl_ColumnTelefon = New System.Windows.Forms.Label
        Me.lbl_ColumnSirket = New System.Windows.Forms.Label
        Me.lbl_ColumnSoyad = New System.Windows.Forms.Label
        Me.lbl_ColumnIsim = New System.Windows.Forms.Label
        Me.rad_Telefon = New System.Windows.Forms.RadioButton
        Me.rad_Sirket = New System.Windows.Forms.RadioButton
        Me.rad_Soyad = New System.Windows.Forms.RadioButton
        Me.rad_Isim = New System.Windows.Forms.RadioButton
        Me.grb_SheetName.SuspendLayout()
        Me.grb_ExcelSample.SuspendLayout()
        Me.grb_ExcelColumnMatching.SuspendLayout()
        Me.SuspendLayout()
        '
        'lsb_SheetName
        '
        Me.lsb_SheetName.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lsb_SheetName.ItemHeight = 14
        Me.lsb_SheetName.Location = New System.Drawing.Point(8, 16)
        Me.lsb_SheetName.Name = "lsb_SheetName"
        Me.lsb_SheetName.Size = New System.Drawing.Size(160, 186)
        Me.lsb_SheetName.TabIndex = 0
        '
        'grb_SheetName
        '
        Me.grb_SheetName.Controls.Add(Me.lsb_SheetName)
        Me.grb_SheetName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grb_SheetName.Location = New System.Drawing.Point(8, 4)
        Me.grb_SheetName.Name = "grb_SheetName"
        Me.grb_SheetName.Size = New System.Drawing.Size(176, 212)
        Me.grb_SheetName.TabIndex = 1
        Me.grb_SheetName.TabStop = False
        Me.grb_SheetName.Text = "Excel Sayfa Listesi"
        '
        'lsv_ExcelSample
        '
        Me.lsv_ExcelSample.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lsv_ExcelSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsv_ExcelSample.GridLines = True
        Me.lsv_ExcelSample.Location = New System.Drawing.Point(8, 16)
        Me.lsv_ExcelSample.Name = "lsv_ExcelSample"
        Me.lsv_ExcelSample.Size = New System.Drawing.Size(376, 188)
        Me.lsv_ExcelSample.TabIndex = 2
        Me.lsv_ExcelSample.View = System.Windows.Forms.View.Details
        '
        'grb_ExcelSample
        '
        Me.grb_ExcelSample.Controls.Add(Me.lsv_ExcelSample)
        Me.grb_ExcelSample.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grb_ExcelSample.Location = New System.Drawing.Point(192, 4)
        Me.grb_ExcelSample.Name = "grb_ExcelSample"
        Me.grb_ExcelSample.Size = New System.Drawing.Size(393, 212)
        Me.grb_ExcelSample.TabIndex = 3
        Me.grb_ExcelSample.TabStop = False
        Me.grb_ExcelSample.Text = "Excel Sayfasındaki İlk 10 Kayıt"
        '
        'btn_Iptal
        '
        Me.btn_Iptal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Iptal.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Iptal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Iptal.ForeColor = System.Drawing.Color.White
        Me.btn_Iptal.Location = New System.Drawing.Point(504, 296)
        Me.btn_Iptal.Name = "btn_Iptal"
        Me.btn_Iptal.Size = New System.Drawing.Size(80, 24)
        Me.btn_Iptal.TabIndex = 4
        Me.btn_Iptal.Text = "İptal"
        '
        'btn_Onayla
        '
        Me.btn_Onayla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Onayla.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Onayla.ForeColor = System.Drawing.Color.White
        Me.btn_Onayla.Location = New System.Drawing.Point(416, 296)
        Me.btn_Onayla.Name = "btn_Onayla"
        Me.btn_Onayla.Size = New System.Drawing.Size(80, 24)
        Me.btn_Onayla.TabIndex = 5
        Me.btn_Onayla.Text = "Onayla"
        '
        'grb_ExcelColumnMatching
        '
        Me.grb_ExcelColumnMatching.Controls.Add(Me.lbl_ColumnTelefon)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.lbl_ColumnSirket)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.lbl_ColumnSoyad)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.lbl_ColumnIsim)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.rad_Telefon)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.rad_Sirket)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.rad_Soyad)
        Me.grb_ExcelColumnMatching.Controls.Add(Me.rad_Isim)
        Me.grb_ExcelColumnMatching.Location = New System.Drawing.Point(8, 216)
        Me.grb_ExcelColumnMatching.Name = "grb_ExcelColumnMatching"
        Me.grb_ExcelColumnMatching.Size = New System.Drawing.Size(576, 76)
        Me.grb_ExcelColumnMatching.TabIndex = 6
        Me.grb_ExcelColumnMatching.TabStop = False
        Me.grb_ExcelColumnMatching.Text = "Excel Kolonu Eşleştirme"
        '
        'lbl_ColumnTelefon
        '
        Me.lbl_ColumnTelefon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ColumnTelefon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_ColumnTelefon.ForeColor = System.Drawing.Color.Black
        Me.lbl_ColumnTelefon.Location = New System.Drawing.Point(476, 48)
        Me.lbl_ColumnTelefon.Name = "lbl_ColumnTelefon"
        Me.lbl_ColumnTelefon.Size = New System.Drawing.Size(32, 20)
        Me.lbl_ColumnTelefon.TabIndex = 7
        Me.lbl_ColumnTelefon.Text = "D"
        Me.lbl_ColumnTelefon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ColumnSirket
        '
        Me.lbl_ColumnSirket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ColumnSirket.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_ColumnSirket.ForeColor = System.Drawing.Color.Black
        Me.lbl_ColumnSirket.Location = New System.Drawing.Point(344, 48)
        Me.lbl_ColumnSirket.Name = "lbl_ColumnSirket"
        Me.lbl_ColumnSirket.Size = New System.Drawing.Size(32, 20)
        Me.lbl_ColumnSirket.TabIndex = 6
        Me.lbl_ColumnSirket.Text = "C"
        Me.lbl_ColumnSirket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ColumnSoyad
        '
        Me.lbl_ColumnSoyad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ColumnSoyad.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_ColumnSoyad.ForeColor = System.Drawing.Color.Black
        Me.lbl_ColumnSoyad.Location = New System.Drawing.Point(212, 48)
        Me.lbl_ColumnSoyad.Name = "lbl_ColumnSoyad"
        Me.lbl_ColumnSoyad.Size = New System.Drawing.Size(32, 20)
        Me.lbl_ColumnSoyad.TabIndex = 5
        Me.lbl_ColumnSoyad.Text = "B"
        Me.lbl_ColumnSoyad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ColumnIsim
        '
        Me.lbl_ColumnIsim.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ColumnIsim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_ColumnIsim.ForeColor = System.Drawing.Color.Black
        Me.lbl_ColumnIsim.Location = New System.Drawing.Point(80, 48)
        Me.lbl_ColumnIsim.Name = "lbl_ColumnIsim"
        Me.lbl_ColumnIsim.Size = New System.Drawing.Size(32, 20)
        Me.lbl_ColumnIsim.TabIndex = 4
        Me.lbl_ColumnIsim.Text = "A"
        Me.lbl_ColumnIsim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Telefon
        '
        Me.rad_Telefon.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Telefon.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Telefon.ForeColor = System.Drawing.Color.White
        Me.rad_Telefon.Location = New System.Drawing.Point(456, 20)
        Me.rad_Telefon.Name = "rad_Telefon"
        Me.rad_Telefon.Size = New System.Drawing.Size(68, 24)
        Me.rad_Telefon.TabIndex = 3
        Me.rad_Telefon.Text = "Telefon"
        Me.rad_Telefon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Sirket
        '
        Me.rad_Sirket.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Sirket.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Sirket.ForeColor = System.Drawing.Color.White
        Me.rad_Sirket.Location = New System.Drawing.Point(324, 20)
        Me.rad_Sirket.Name = "rad_Sirket"
        Me.rad_Sirket.Size = New System.Drawing.Size(68, 24)
        Me.rad_Sirket.TabIndex = 2
        Me.rad_Sirket.Text = "Şirket"
        Me.rad_Sirket.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Soyad
        '
        Me.rad_Soyad.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Soyad.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Soyad.ForeColor = System.Drawing.Color.White
        Me.rad_Soyad.Location = New System.Drawing.Point(192, 20)
        Me.rad_Soyad.Name = "rad_Soyad"
        Me.rad_Soyad.Size = New System.Drawing.Size(68, 24)
        Me.rad_Soyad.TabIndex = 1
        Me.rad_Soyad.Text = "Soyad"
        Me.rad_Soyad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Isim
        '
        Me.rad_Isim.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Isim.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Isim.Checked = True
        Me.rad_Isim.ForeColor = System.Drawing.Color.White
        Me.rad_Isim.Location = New System.Drawing.Point(60, 20)
        Me.rad_Isim.Name = "rad_Isim"
        Me.rad_Isim.Size = New System.Drawing.Size(68, 24)
        Me.rad_Isim.TabIndex = 0
        Me.rad_Isim.TabStop = True
        Me.rad_Isim.Text = "İsim"
        Me.rad_Isim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_RehberExcelImport
        '
        Me.AcceptButton = Me.btn_Onayla
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Iptal
        Me.ClientSize = New System.Drawing.Size(590, 327)
        Me.Controls.Add(Me.grb_ExcelColumnMatching)
        Me.Controls.Add(Me.btn_Onayla)
        Me.Controls.Add(Me.btn_Iptal)
        Me.Controls.Add(Me.grb_ExcelSample)
        Me.Controls.Add(Me.grb_SheetName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_RehberExcelImport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Excel Tablosundan Veri Alma"
        Me.grb_SheetName.ResumeLayout(False)
        Me.grb_ExcelSample.ResumeLayout(False)
        Me.grb_ExcelColumnMatching.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
