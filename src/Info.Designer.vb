<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Info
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
        Me.text_info = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'text_info
        '
        Me.text_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_info.ForeColor = System.Drawing.Color.SlateGray
        Me.text_info.Location = New System.Drawing.Point(0, 0)
        Me.text_info.Name = "text_info"
        Me.text_info.Padding = New System.Windows.Forms.Padding(6)
        Me.text_info.Size = New System.Drawing.Size(292, 90)
        Me.text_info.TabIndex = 0
        Me.text_info.Text = "Application: MitaTec (Example Software Browser)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version: 2.02.08" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Company: Example Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programmer(s): Jane Doe"
        '
        'Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 90)
        Me.Controls.Add(Me.text_info)
        Me.Name = "Info"
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents text_info As System.Windows.Forms.Label
End Class
