<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class html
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
        Me.text_path_s = New System.Windows.Forms.TextBox
        Me.text_s = New System.Windows.Forms.RichTextBox
        Me.text_name_s = New System.Windows.Forms.TextBox
        Me.btn_load_s = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btn_save_s = New System.Windows.Forms.Button
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'text_path_s
        '
        Me.text_path_s.BackColor = System.Drawing.SystemColors.Control
        Me.text_path_s.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.text_path_s.Location = New System.Drawing.Point(192, 5)
        Me.text_path_s.Name = "text_path_s"
        Me.text_path_s.Size = New System.Drawing.Size(53, 13)
        Me.text_path_s.TabIndex = 3
        Me.text_path_s.Text = "File Path:"
        '
        'text_s
        '
        Me.text_s.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_s.ForeColor = System.Drawing.Color.SlateGray
        Me.text_s.Location = New System.Drawing.Point(0, 0)
        Me.text_s.Name = "text_s"
        Me.text_s.Size = New System.Drawing.Size(292, 246)
        Me.text_s.TabIndex = 13
        Me.text_s.Text = ""
        '
        'text_name_s
        '
        Me.text_name_s.BackColor = System.Drawing.SystemColors.Control
        Me.text_name_s.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.text_name_s.Location = New System.Drawing.Point(251, 5)
        Me.text_name_s.Name = "text_name_s"
        Me.text_name_s.Size = New System.Drawing.Size(800, 13)
        Me.text_name_s.TabIndex = 2
        '
        'btn_load_s
        '
        Me.btn_load_s.Location = New System.Drawing.Point(0, 2)
        Me.btn_load_s.Name = "btn_load_s"
        Me.btn_load_s.Size = New System.Drawing.Size(90, 19)
        Me.btn_load_s.TabIndex = 0
        Me.btn_load_s.Text = "Load"
        Me.btn_load_s.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.text_path_s)
        Me.Panel4.Controls.Add(Me.text_name_s)
        Me.Panel4.Controls.Add(Me.btn_save_s)
        Me.Panel4.Controls.Add(Me.btn_load_s)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 246)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(292, 22)
        Me.Panel4.TabIndex = 14
        '
        'btn_save_s
        '
        Me.btn_save_s.Location = New System.Drawing.Point(96, 2)
        Me.btn_save_s.Name = "btn_save_s"
        Me.btn_save_s.Size = New System.Drawing.Size(90, 19)
        Me.btn_save_s.TabIndex = 1
        Me.btn_save_s.Text = "Save"
        Me.btn_save_s.UseVisualStyleBackColor = True
        '
        'html
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 268)
        Me.Controls.Add(Me.text_s)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "html"
        Me.Text = "Html Source"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents text_path_s As System.Windows.Forms.TextBox
    Friend WithEvents text_s As System.Windows.Forms.RichTextBox
    Friend WithEvents text_name_s As System.Windows.Forms.TextBox
    Friend WithEvents btn_load_s As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btn_save_s As System.Windows.Forms.Button
End Class
