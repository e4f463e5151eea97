<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Rapor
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

    Friend WithEvents rpv_Rapor As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Rapor))
        Me.rpv_Rapor = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'rpv_Rapor
        '
        Me.rpv_Rapor.ActiveViewIndex = -1
        Me.rpv_Rapor.BackColor = System.Drawing.SystemColors.Control
        Me.rpv_Rapor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rpv_Rapor.Location = New System.Drawing.Point(0, 0)
        Me.rpv_Rapor.Name = "rpv_Rapor"
        Me.rpv_Rapor.ReportSource = Nothing
        Me.rpv_Rapor.Size = New System.Drawing.Size(772, 523)
        Me.rpv_Rapor.TabIndex = 0
        '
        'frm_Rapor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(772, 523)
        Me.Controls.Add(Me.rpv_Rapor)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 350)
        Me.Name = "frm_Rapor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Rapor Önizleme"
        Me.ResumeLayout(False)

    End Sub

End Class
