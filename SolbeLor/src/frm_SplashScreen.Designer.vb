<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SplashScreen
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
    Friend WithEvents pic_SplashScreen As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Password As System.Windows.Forms.Label
    Friend WithEvents txt_Password As System.Windows.Forms.TextBox
    Friend WithEvents llb_Password As System.Windows.Forms.LinkLabel
    Friend WithEvents llb_Close As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_Random As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents hlp_Provider As System.Windows.Forms.HelpProvider
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_SplashScreen))
        Me.pic_SplashScreen = New System.Windows.Forms.PictureBox
        Me.lbl_Password = New System.Windows.Forms.Label
        Me.txt_Password = New System.Windows.Forms.TextBox
        Me.llb_Password = New System.Windows.Forms.LinkLabel
        Me.llb_Close = New System.Windows.Forms.LinkLabel
        Me.lbl_Random = New System.Windows.Forms.Label
        Me.hlp_Provider = New System.Windows.Forms.HelpProvider
        Me.SuspendLayout()
        '
        'pic_SplashScreen
        '
        Me.pic_SplashScreen.Image = CType(resources.GetObject("pic_SplashScreen.Image"), System.Drawing.Image)
        Me.pic_SplashScreen.Location = New System.Drawing.Point(0, 0)
        Me.pic_SplashScreen.Name = "pic_SplashScreen"
        Me.pic_SplashScreen.Size = New System.Drawing.Size(300, 285)
        Me.pic_SplashScreen.TabIndex = 0
        Me.pic_SplashScreen.TabStop = False
        '
        'lbl_Password
        '
        Me.lbl_Password.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Password.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Password.ForeColor = System.Drawing.Color.White
        Me.lbl_Password.Location = New System.Drawing.Point(56, 112)
        Me.lbl_Password.Name = "lbl_Password"
        Me.lbl_Password.Size = New System.Drawing.Size(190, 50)
        Me.lbl_Password.TabIndex = 2
        Me.lbl_Password.Text = "Şifre"
        Me.lbl_Password.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_Password
        '
        Me.txt_Password.AcceptsReturn = True
        Me.txt_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txt_Password.Location = New System.Drawing.Point(60, 132)
        Me.txt_Password.MaxLength = 20
        Me.txt_Password.Name = "txt_Password"
        Me.txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txt_Password.Size = New System.Drawing.Size(180, 22)
        Me.txt_Password.TabIndex = 3
        Me.txt_Password.Text = ""
        '
        'llb_Password
        '
        Me.llb_Password.Location = New System.Drawing.Point(204, 20)
        Me.llb_Password.Name = "llb_Password"
        Me.llb_Password.Size = New System.Drawing.Size(92, 16)
        Me.llb_Password.TabIndex = 4
        Me.llb_Password.TabStop = True
        Me.llb_Password.Text = "Şifre?"
        Me.llb_Password.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.llb_Password.Visible = False
        '
        'llb_Close
        '
        Me.llb_Close.Location = New System.Drawing.Point(208, 4)
        Me.llb_Close.Name = "llb_Close"
        Me.llb_Close.Size = New System.Drawing.Size(88, 16)
        Me.llb_Close.TabIndex = 5
        Me.llb_Close.TabStop = True
        Me.llb_Close.Text = "Kapat"
        Me.llb_Close.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Random
        '
        Me.lbl_Random.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Random.Location = New System.Drawing.Point(100, 8)
        Me.lbl_Random.Name = "lbl_Random"
        Me.lbl_Random.Size = New System.Drawing.Size(116, 12)
        Me.lbl_Random.TabIndex = 6
        Me.lbl_Random.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_SplashScreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(300, 285)
        Me.Controls.Add(Me.lbl_Random)
        Me.Controls.Add(Me.llb_Close)
        Me.Controls.Add(Me.llb_Password)
        Me.Controls.Add(Me.txt_Password)
        Me.Controls.Add(Me.lbl_Password)
        Me.Controls.Add(Me.pic_SplashScreen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frm_SplashScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SolbeLor"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
