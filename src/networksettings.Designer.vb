<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class networksettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.text_network = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'text_network
        '
        Me.text_network.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_network.ForeColor = System.Drawing.Color.SlateGray
        Me.text_network.Location = New System.Drawing.Point(0, 0)
        Me.text_network.Name = "text_network"
        Me.text_network.Padding = New System.Windows.Forms.Padding(6)
        Me.text_network.Size = New System.Drawing.Size(292, 70)
        Me.text_network.TabIndex = 0
        '
        'networksettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 70)
        Me.Controls.Add(Me.text_network)
        Me.Name = "networksettings"
        Me.Text = "Network Settings"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents text_network As System.Windows.Forms.Label
End Class
