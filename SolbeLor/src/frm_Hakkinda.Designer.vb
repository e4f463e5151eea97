Partial Class frm_Hakkinda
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
    Friend WithEvents pic_AboutPicture As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_LegalNotice As System.Windows.Forms.Label
    Friend WithEvents lbl_Copyright As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Hakkinda))
        Me.btn_Kapat = New System.Windows.Forms.Button
        Me.pic_AboutPicture = New System.Windows.Forms.PictureBox
        Me.lbl_LegalNotice = New System.Windows.Forms.Label
        Me.lbl_Copyright = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btn_Kapat
        '
        Me.btn_Kapat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Kapat.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Kapat.ForeColor = System.Drawing.Color.White
        Me.btn_Kapat.Location = New System.Drawing.Point(274, 354)
        Me.btn_Kapat.Name = "btn_Kapat"
        Me.btn_Kapat.Size = New System.Drawing.Size(80, 24)
        Me.btn_Kapat.TabIndex = 1
        Me.btn_Kapat.Text = "Kapat"
        '
        'pic_AboutPicture
        '
        Me.pic_AboutPicture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_AboutPicture.Image = CType(resources.GetObject("pic_AboutPicture.Image"), System.Drawing.Image)
        Me.pic_AboutPicture.Location = New System.Drawing.Point(4, 4)
        Me.pic_AboutPicture.Name = "pic_AboutPicture"
        Me.pic_AboutPicture.Size = New System.Drawing.Size(350, 273)
        Me.pic_AboutPicture.TabIndex = 2
        Me.pic_AboutPicture.TabStop = False
        '
        'lbl_LegalNotice
        '
        Me.lbl_LegalNotice.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LegalNotice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_LegalNotice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LegalNotice.Location = New System.Drawing.Point(4, 284)
        Me.lbl_LegalNotice.Name = "lbl_LegalNotice"
        Me.lbl_LegalNotice.Size = New System.Drawing.Size(350, 64)
        Me.lbl_LegalNotice.TabIndex = 3
        Me.lbl_LegalNotice.Text = "Programın tüm hakları Örnekkent Yazılım A.Ş.'ye aittir. İzinsiz olarak kullanılması ya da kopyalanması yasaktır. Prog" & _
            "ramı izinsiz kullanan veya kopyalayanlar hakkında yasal yollara başvurulacaktır."
        Me.lbl_LegalNotice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Copyright
        '
        Me.lbl_Copyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Copyright.Location = New System.Drawing.Point(8, 358)
        Me.lbl_Copyright.Name = "lbl_Copyright"
        Me.lbl_Copyright.Size = New System.Drawing.Size(256, 16)
        Me.lbl_Copyright.TabIndex = 4
        Me.lbl_Copyright.Text = "(C) 2002-2010 Örnekkent Yazılım"
        '
        'frm_Hakkinda
        '
        Me.AcceptButton = Me.btn_Kapat
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.CancelButton = Me.btn_Kapat
        Me.ClientSize = New System.Drawing.Size(358, 383)
        Me.Controls.Add(Me.lbl_Copyright)
        Me.Controls.Add(Me.lbl_LegalNotice)
        Me.Controls.Add(Me.pic_AboutPicture)
        Me.Controls.Add(Me.btn_Kapat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Hakkinda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SolbeLor V2.2 Hakkında"
        Me.ResumeLayout(False)

    End Sub

End Class
