Partial Class frm_Edit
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
    Friend WithEvents btn_Kaydet As System.Windows.Forms.Button
    Friend WithEvents lbl_OperatorIsmi As System.Windows.Forms.Label
    Friend WithEvents grb_OperatorBilgileri As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_OperatorTanimi As System.Windows.Forms.Label
    Friend WithEvents txt_OperatorTanimi As System.Windows.Forms.TextBox
    Friend WithEvents btn_Iptal As System.Windows.Forms.Button
    Friend WithEvents txt_OperatorIsmi As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Edit))
        Me.btn_Iptal = New System.Windows.Forms.Button
        Me.lbl_OperatorIsmi = New System.Windows.Forms.Label
        Me.grb_OperatorBilgileri = New System.Windows.Forms.GroupBox
        Me.txt_OperatorTanimi = New System.Windows.Forms.TextBox
        Me.lbl_OperatorTanimi = New System.Windows.Forms.Label
        Me.txt_OperatorIsmi = New System.Windows.Forms.TextBox
        Me.btn_Kaydet = New System.Windows.Forms.Button
        Me.grb_OperatorBilgileri.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Iptal
        '
        Me.btn_Iptal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Iptal.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Iptal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Iptal.ForeColor = System.Drawing.Color.White
        Me.btn_Iptal.Location = New System.Drawing.Point(332, 124)
        Me.btn_Iptal.Name = "btn_Iptal"
        Me.btn_Iptal.Size = New System.Drawing.Size(80, 24)
        Me.btn_Iptal.TabIndex = 3
        Me.btn_Iptal.Text = "İptal"
        '
        'lbl_OperatorIsmi
        '
        Me.lbl_OperatorIsmi.Location = New System.Drawing.Point(12, 24)
        Me.lbl_OperatorIsmi.Name = "lbl_OperatorIsmi"
        Me.lbl_OperatorIsmi.Size = New System.Drawing.Size(128, 16)
        Me.lbl_OperatorIsmi.TabIndex = 3
        Me.lbl_OperatorIsmi.Text = "İsmi : "
        Me.lbl_OperatorIsmi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grb_OperatorBilgileri
        '
        Me.grb_OperatorBilgileri.Controls.Add(Me.txt_OperatorTanimi)
        Me.grb_OperatorBilgileri.Controls.Add(Me.lbl_OperatorTanimi)
        Me.grb_OperatorBilgileri.Controls.Add(Me.txt_OperatorIsmi)
        Me.grb_OperatorBilgileri.Controls.Add(Me.btn_Kaydet)
        Me.grb_OperatorBilgileri.Controls.Add(Me.lbl_OperatorIsmi)
        Me.grb_OperatorBilgileri.Location = New System.Drawing.Point(8, 4)
        Me.grb_OperatorBilgileri.Name = "grb_OperatorBilgileri"
        Me.grb_OperatorBilgileri.Size = New System.Drawing.Size(404, 116)
        Me.grb_OperatorBilgileri.TabIndex = 4
        Me.grb_OperatorBilgileri.TabStop = False
        '
        'txt_OperatorTanimi
        '
        Me.txt_OperatorTanimi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_OperatorTanimi.Location = New System.Drawing.Point(140, 48)
        Me.txt_OperatorTanimi.MaxLength = 80
        Me.txt_OperatorTanimi.Name = "txt_OperatorTanimi"
        Me.txt_OperatorTanimi.Size = New System.Drawing.Size(252, 20)
        Me.txt_OperatorTanimi.TabIndex = 1
        Me.txt_OperatorTanimi.Text = ""
        '
        'lbl_OperatorTanimi
        '
        Me.lbl_OperatorTanimi.Location = New System.Drawing.Point(12, 52)
        Me.lbl_OperatorTanimi.Name = "lbl_OperatorTanimi"
        Me.lbl_OperatorTanimi.Size = New System.Drawing.Size(128, 16)
        Me.lbl_OperatorTanimi.TabIndex = 8
        Me.lbl_OperatorTanimi.Text = "Tanım : "
        Me.lbl_OperatorTanimi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_OperatorIsmi
        '
        Me.txt_OperatorIsmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txt_OperatorIsmi.Location = New System.Drawing.Point(140, 20)
        Me.txt_OperatorIsmi.MaxLength = 50
        Me.txt_OperatorIsmi.Name = "txt_OperatorIsmi"
        Me.txt_OperatorIsmi.Size = New System.Drawing.Size(252, 20)
        Me.txt_OperatorIsmi.TabIndex = 0
        Me.txt_OperatorIsmi.Text = ""
        '
        'btn_Kaydet
        '
        Me.btn_Kaydet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kaydet.ForeColor = System.Drawing.Color.White
        Me.btn_Kaydet.Location = New System.Drawing.Point(312, 80)
        Me.btn_Kaydet.Name = "btn_Kaydet"
        Me.btn_Kaydet.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kaydet.TabIndex = 2
        Me.btn_Kaydet.Text = "Kaydet"
        '
        'frm_Edit
        '
        Me.AcceptButton = Me.btn_Kaydet
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Iptal
        Me.ClientSize = New System.Drawing.Size(418, 154)
        Me.Controls.Add(Me.grb_OperatorBilgileri)
        Me.Controls.Add(Me.btn_Iptal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.grb_OperatorBilgileri.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
