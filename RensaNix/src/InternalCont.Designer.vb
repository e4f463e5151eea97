Partial Public Class InternalCont
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents pic_DahiliIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_DahiliNo As System.Windows.Forms.Label
    Friend WithEvents pic_Duzenle As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Sil As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Kullanici As System.Windows.Forms.Label
    Friend WithEvents lbl_YuzdeOran As System.Windows.Forms.Label
    Friend WithEvents lbl_YuzdeSembolu As System.Windows.Forms.Label
    Friend WithEvents pic_Bar As System.Windows.Forms.PictureBox
    Friend WithEvents pic_StatusIcon As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(InternalCont))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.pic_StatusIcon = New System.Windows.Forms.PictureBox
        Me.lbl_YuzdeSembolu = New System.Windows.Forms.Label
        Me.lbl_YuzdeOran = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.pic_Bar = New System.Windows.Forms.PictureBox
        Me.lbl_Kullanici = New System.Windows.Forms.Label
        Me.pic_Sil = New System.Windows.Forms.PictureBox
        Me.pic_Duzenle = New System.Windows.Forms.PictureBox
        Me.lbl_DahiliNo = New System.Windows.Forms.Label
        Me.pic_DahiliIcon = New System.Windows.Forms.PictureBox
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 2)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel10, Me.Panel8, Me.Panel7, Me.Panel6})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 70)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 21)
        Me.Panel2.TabIndex = 1
        '
        'Panel10
        '
        Me.Panel10.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_StatusIcon, Me.lbl_YuzdeSembolu, Me.lbl_YuzdeOran})
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(6, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(152, 17)
        Me.Panel10.TabIndex = 3
        '
        'pic_StatusIcon
        '
        Me.pic_StatusIcon.Image = CType(resources.GetObject("pic_StatusIcon.Image"), System.Drawing.Bitmap)
        Me.pic_StatusIcon.Location = New System.Drawing.Point(4, 2)
        Me.pic_StatusIcon.Name = "pic_StatusIcon"
        Me.pic_StatusIcon.Size = New System.Drawing.Size(15, 14)
        Me.pic_StatusIcon.TabIndex = 13
        Me.pic_StatusIcon.TabStop = False
        '
        'lbl_YuzdeSembolu
        '
        Me.lbl_YuzdeSembolu.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_YuzdeSembolu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_YuzdeSembolu.Location = New System.Drawing.Point(104, 0)
        Me.lbl_YuzdeSembolu.Name = "lbl_YuzdeSembolu"
        Me.lbl_YuzdeSembolu.Size = New System.Drawing.Size(16, 16)
        Me.lbl_YuzdeSembolu.TabIndex = 12
        Me.lbl_YuzdeSembolu.Text = "%"
        Me.lbl_YuzdeSembolu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_YuzdeOran
        '
        Me.lbl_YuzdeOran.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_YuzdeOran.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_YuzdeOran.Location = New System.Drawing.Point(120, 0)
        Me.lbl_YuzdeOran.Name = "lbl_YuzdeOran"
        Me.lbl_YuzdeOran.Size = New System.Drawing.Size(32, 16)
        Me.lbl_YuzdeOran.TabIndex = 11
        Me.lbl_YuzdeOran.Text = "0,00"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(6, 17)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(152, 4)
        Me.Panel8.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(158, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(2, 21)
        Me.Panel7.TabIndex = 1
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(6, 21)
        Me.Panel6.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 68)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(160, 2)
        Me.Panel3.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(2, 66)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Bitmap)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(158, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 66)
        Me.Panel5.TabIndex = 4
        '
        'Panel9
        '
        Me.Panel9.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_Bar, Me.lbl_Kullanici, Me.pic_Sil, Me.pic_Duzenle, Me.lbl_DahiliNo, Me.pic_DahiliIcon})
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(2, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(156, 66)
        Me.Panel9.TabIndex = 5
        '
        'pic_Bar
        '
        Me.pic_Bar.BackColor = System.Drawing.Color.White
        Me.pic_Bar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_Bar.Image = CType(resources.GetObject("pic_Bar.Image"), System.Drawing.Bitmap)
        Me.pic_Bar.Location = New System.Drawing.Point(52, 52)
        Me.pic_Bar.Name = "pic_Bar"
        Me.pic_Bar.Size = New System.Drawing.Size(100, 9)
        Me.pic_Bar.TabIndex = 11
        Me.pic_Bar.TabStop = False
        '
        'lbl_Kullanici
        '
        Me.lbl_Kullanici.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanici.Location = New System.Drawing.Point(52, 32)
        Me.lbl_Kullanici.Name = "lbl_Kullanici"
        Me.lbl_Kullanici.Size = New System.Drawing.Size(100, 16)
        Me.lbl_Kullanici.TabIndex = 10
        Me.lbl_Kullanici.Text = "-"
        '
        'pic_Sil
        '
        Me.pic_Sil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Sil.Image = CType(resources.GetObject("pic_Sil.Image"), System.Drawing.Bitmap)
        Me.pic_Sil.Location = New System.Drawing.Point(30, 44)
        Me.pic_Sil.Name = "pic_Sil"
        Me.pic_Sil.Size = New System.Drawing.Size(17, 17)
        Me.pic_Sil.TabIndex = 9
        Me.pic_Sil.TabStop = False
        '
        'pic_Duzenle
        '
        Me.pic_Duzenle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Duzenle.Image = CType(resources.GetObject("pic_Duzenle.Image"), System.Drawing.Bitmap)
        Me.pic_Duzenle.Location = New System.Drawing.Point(8, 44)
        Me.pic_Duzenle.Name = "pic_Duzenle"
        Me.pic_Duzenle.Size = New System.Drawing.Size(17, 17)
        Me.pic_Duzenle.TabIndex = 8
        Me.pic_Duzenle.TabStop = False
        '
        'lbl_DahiliNo
        '
        Me.lbl_DahiliNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!)
        Me.lbl_DahiliNo.Location = New System.Drawing.Point(52, 4)
        Me.lbl_DahiliNo.Name = "lbl_DahiliNo"
        Me.lbl_DahiliNo.Size = New System.Drawing.Size(100, 28)
        Me.lbl_DahiliNo.TabIndex = 7
        Me.lbl_DahiliNo.Text = "-"
        '
        'pic_DahiliIcon
        '
        Me.pic_DahiliIcon.Image = CType(resources.GetObject("pic_DahiliIcon.Image"), System.Drawing.Bitmap)
        Me.pic_DahiliIcon.Location = New System.Drawing.Point(4, 4)
        Me.pic_DahiliIcon.Name = "pic_DahiliIcon"
        Me.pic_DahiliIcon.Size = New System.Drawing.Size(48, 38)
        Me.pic_DahiliIcon.TabIndex = 6
        Me.pic_DahiliIcon.TabStop = False
        '
        'InternalCont
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel9, Me.Panel5, Me.Panel4, Me.Panel3, Me.Panel2, Me.Panel1})
        Me.Name = "InternalCont"
        Me.Size = New System.Drawing.Size(160, 91)
        Me.Panel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
