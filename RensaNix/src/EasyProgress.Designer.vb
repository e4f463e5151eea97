Partial Public Class EasyProgress
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnl_Progress As System.Windows.Forms.Panel
    Friend WithEvents pic_Bar As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnl_Progress = New System.Windows.Forms.Panel
        Me.pic_Bar = New System.Windows.Forms.PictureBox
        Me.pnl_Progress.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Progress
        '
        Me.pnl_Progress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_Progress.Controls.Add(Me.pic_Bar)
        Me.pnl_Progress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Progress.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Progress.Name = "pnl_Progress"
        Me.pnl_Progress.Size = New System.Drawing.Size(384, 16)
        Me.pnl_Progress.TabIndex = 0
        '
        'pic_Bar
        '
        Me.pic_Bar.BackColor = System.Drawing.Color.FromArgb(CType(138, Byte), CType(147, Byte), CType(178, Byte))
        Me.pic_Bar.Dock = System.Windows.Forms.DockStyle.Left
        Me.pic_Bar.Location = New System.Drawing.Point(0, 0)
        Me.pic_Bar.Name = "pic_Bar"
        Me.pic_Bar.Size = New System.Drawing.Size(0, 14)
        Me.pic_Bar.TabIndex = 0
        Me.pic_Bar.TabStop = False
        '
        'EasyProgress
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(220, Byte), CType(230, Byte), CType(245, Byte))
        Me.Controls.Add(Me.pnl_Progress)
        Me.Name = "EasyProgress"
        Me.Size = New System.Drawing.Size(384, 16)
        Me.pnl_Progress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
