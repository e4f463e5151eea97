Partial Class MultiChart
    Inherits System.Windows.Forms.Panel

    'MultiChart overrides dispose to clean up the component list.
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
    Friend WithEvents ttp_Info As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ttp_Info = New System.Windows.Forms.ToolTip(Me.components)
        '
        'ttp_Info
        '
        Me.ttp_Info.AutoPopDelay = 5000
        Me.ttp_Info.InitialDelay = 100
        Me.ttp_Info.ReshowDelay = 100

    End Sub

End Class
