<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class notes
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
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.btn_load1 = New System.Windows.Forms.Button
        Me.text_1_name = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.tab_3 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.text_name_3 = New System.Windows.Forms.TextBox
        Me.btn_save_3 = New System.Windows.Forms.Button
        Me.btn_load_3 = New System.Windows.Forms.Button
        Me.text_3 = New System.Windows.Forms.RichTextBox
        Me.tab_2 = New System.Windows.Forms.TabPage
        Me.text_2 = New System.Windows.Forms.RichTextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.btn_save_2 = New System.Windows.Forms.Button
        Me.text_name_2 = New System.Windows.Forms.TextBox
        Me.btn_load_2 = New System.Windows.Forms.Button
        Me.tab_1 = New System.Windows.Forms.TabPage
        Me.text_1 = New System.Windows.Forms.RichTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.btn_save_1 = New System.Windows.Forms.Button
        Me.text_name_1 = New System.Windows.Forms.TextBox
        Me.btn_load_1 = New System.Windows.Forms.Button
        Me.tab_0 = New System.Windows.Forms.TabControl
        Me.tab_3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tab_2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tab_1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tab_0.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(96, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 19)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btn_load1
        '
        Me.btn_load1.Location = New System.Drawing.Point(0, 2)
        Me.btn_load1.Name = "btn_load1"
        Me.btn_load1.Size = New System.Drawing.Size(90, 19)
        Me.btn_load1.TabIndex = 0
        Me.btn_load1.Text = "Load"
        Me.btn_load1.UseVisualStyleBackColor = True
        '
        'text_1_name
        '
        Me.text_1_name.BackColor = System.Drawing.SystemColors.Control
        Me.text_1_name.Location = New System.Drawing.Point(192, 3)
        Me.text_1_name.Name = "text_1_name"
        Me.text_1_name.Size = New System.Drawing.Size(245, 20)
        Me.text_1_name.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(251, 5)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(800, 13)
        Me.TextBox4.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(0, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 19)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Load"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(192, 5)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(53, 13)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "File Path:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(96, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 19)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'tab_3
        '
        Me.tab_3.Controls.Add(Me.text_3)
        Me.tab_3.Controls.Add(Me.Panel3)
        Me.tab_3.Location = New System.Drawing.Point(4, 22)
        Me.tab_3.Name = "tab_3"
        Me.tab_3.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_3.Size = New System.Drawing.Size(364, 310)
        Me.tab_3.TabIndex = 2
        Me.tab_3.Text = "Page 3"
        Me.tab_3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.text_name_3)
        Me.Panel3.Controls.Add(Me.btn_save_3)
        Me.Panel3.Controls.Add(Me.btn_load_3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 285)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(358, 22)
        Me.Panel3.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(192, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(53, 13)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "File Path:"
        '
        'text_name_3
        '
        Me.text_name_3.BackColor = System.Drawing.SystemColors.Control
        Me.text_name_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.text_name_3.Location = New System.Drawing.Point(251, 5)
        Me.text_name_3.Name = "text_name_3"
        Me.text_name_3.Size = New System.Drawing.Size(800, 13)
        Me.text_name_3.TabIndex = 2
        '
        'btn_save_3
        '
        Me.btn_save_3.Location = New System.Drawing.Point(96, 2)
        Me.btn_save_3.Name = "btn_save_3"
        Me.btn_save_3.Size = New System.Drawing.Size(90, 19)
        Me.btn_save_3.TabIndex = 1
        Me.btn_save_3.Text = "Save"
        Me.btn_save_3.UseVisualStyleBackColor = True
        '
        'btn_load_3
        '
        Me.btn_load_3.Location = New System.Drawing.Point(0, 2)
        Me.btn_load_3.Name = "btn_load_3"
        Me.btn_load_3.Size = New System.Drawing.Size(90, 19)
        Me.btn_load_3.TabIndex = 0
        Me.btn_load_3.Text = "Load"
        Me.btn_load_3.UseVisualStyleBackColor = True
        '
        'text_3
        '
        Me.text_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_3.ForeColor = System.Drawing.Color.SlateGray
        Me.text_3.Location = New System.Drawing.Point(3, 3)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(358, 304)
        Me.text_3.TabIndex = 9
        Me.text_3.Text = ""
        '
        'tab_2
        '
        Me.tab_2.Controls.Add(Me.text_2)
        Me.tab_2.Controls.Add(Me.Panel2)
        Me.tab_2.Location = New System.Drawing.Point(4, 22)
        Me.tab_2.Name = "tab_2"
        Me.tab_2.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_2.Size = New System.Drawing.Size(364, 310)
        Me.tab_2.TabIndex = 1
        Me.tab_2.Text = "Page 2"
        Me.tab_2.UseVisualStyleBackColor = True
        '
        'text_2
        '
        Me.text_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_2.ForeColor = System.Drawing.Color.SlateGray
        Me.text_2.Location = New System.Drawing.Point(3, 3)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(358, 282)
        Me.text_2.TabIndex = 9
        Me.text_2.Text = ""
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.btn_save_2)
        Me.Panel2.Controls.Add(Me.text_name_2)
        Me.Panel2.Controls.Add(Me.btn_load_2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 285)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 22)
        Me.Panel2.TabIndex = 11
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(192, 5)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(53, 13)
        Me.TextBox3.TabIndex = 12
        Me.TextBox3.Text = "File Path:"
        '
        'btn_save_2
        '
        Me.btn_save_2.Location = New System.Drawing.Point(96, 2)
        Me.btn_save_2.Name = "btn_save_2"
        Me.btn_save_2.Size = New System.Drawing.Size(90, 19)
        Me.btn_save_2.TabIndex = 1
        Me.btn_save_2.Text = "Save"
        Me.btn_save_2.UseVisualStyleBackColor = True
        '
        'text_name_2
        '
        Me.text_name_2.BackColor = System.Drawing.SystemColors.Control
        Me.text_name_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.text_name_2.Location = New System.Drawing.Point(251, 5)
        Me.text_name_2.Name = "text_name_2"
        Me.text_name_2.Size = New System.Drawing.Size(500, 13)
        Me.text_name_2.TabIndex = 2
        '
        'btn_load_2
        '
        Me.btn_load_2.Location = New System.Drawing.Point(0, 2)
        Me.btn_load_2.Name = "btn_load_2"
        Me.btn_load_2.Size = New System.Drawing.Size(90, 19)
        Me.btn_load_2.TabIndex = 0
        Me.btn_load_2.Text = "Load"
        Me.btn_load_2.UseVisualStyleBackColor = True
        '
        'tab_1
        '
        Me.tab_1.Controls.Add(Me.text_1)
        Me.tab_1.Controls.Add(Me.Panel1)
        Me.tab_1.Location = New System.Drawing.Point(4, 22)
        Me.tab_1.Name = "tab_1"
        Me.tab_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_1.Size = New System.Drawing.Size(422, 310)
        Me.tab_1.TabIndex = 0
        Me.tab_1.Text = "Page 1"
        Me.tab_1.UseVisualStyleBackColor = True
        '
        'text_1
        '
        Me.text_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_1.ForeColor = System.Drawing.Color.SlateGray
        Me.text_1.Location = New System.Drawing.Point(3, 3)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(416, 282)
        Me.text_1.TabIndex = 9
        Me.text_1.Text = ""
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.btn_save_1)
        Me.Panel1.Controls.Add(Me.text_name_1)
        Me.Panel1.Controls.Add(Me.btn_load_1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 285)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 22)
        Me.Panel1.TabIndex = 10
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(192, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(53, 13)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = "File Path:"
        '
        'btn_save_1
        '
        Me.btn_save_1.Location = New System.Drawing.Point(96, 2)
        Me.btn_save_1.Name = "btn_save_1"
        Me.btn_save_1.Size = New System.Drawing.Size(90, 19)
        Me.btn_save_1.TabIndex = 1
        Me.btn_save_1.Text = "Save"
        Me.btn_save_1.UseVisualStyleBackColor = True
        '
        'text_name_1
        '
        Me.text_name_1.BackColor = System.Drawing.SystemColors.Control
        Me.text_name_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.text_name_1.Location = New System.Drawing.Point(251, 5)
        Me.text_name_1.Name = "text_name_1"
        Me.text_name_1.Size = New System.Drawing.Size(500, 13)
        Me.text_name_1.TabIndex = 2
        '
        'btn_load_1
        '
        Me.btn_load_1.Location = New System.Drawing.Point(0, 2)
        Me.btn_load_1.Name = "btn_load_1"
        Me.btn_load_1.Size = New System.Drawing.Size(90, 19)
        Me.btn_load_1.TabIndex = 0
        Me.btn_load_1.Text = "Load"
        Me.btn_load_1.UseVisualStyleBackColor = True
        '
        'tab_0
        '
        Me.tab_0.Controls.Add(Me.tab_1)
        Me.tab_0.Controls.Add(Me.tab_2)
        Me.tab_0.Controls.Add(Me.tab_3)
        Me.tab_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab_0.HotTrack = True
        Me.tab_0.Location = New System.Drawing.Point(0, 0)
        Me.tab_0.Name = "tab_0"
        Me.tab_0.SelectedIndex = 0
        Me.tab_0.Size = New System.Drawing.Size(430, 336)
        Me.tab_0.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tab_0.TabIndex = 7
        '
        'notes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 336)
        Me.Controls.Add(Me.tab_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "notes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Notes:"
        Me.tab_3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.tab_2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tab_1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tab_0.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn_load1 As System.Windows.Forms.Button
    Friend WithEvents text_1_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tab_3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents text_name_3 As System.Windows.Forms.TextBox
    Friend WithEvents btn_save_3 As System.Windows.Forms.Button
    Friend WithEvents btn_load_3 As System.Windows.Forms.Button
    Friend WithEvents text_3 As System.Windows.Forms.RichTextBox
    Friend WithEvents tab_2 As System.Windows.Forms.TabPage
    Friend WithEvents text_2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents btn_save_2 As System.Windows.Forms.Button
    Friend WithEvents text_name_2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_load_2 As System.Windows.Forms.Button
    Friend WithEvents tab_1 As System.Windows.Forms.TabPage
    Friend WithEvents text_1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_save_1 As System.Windows.Forms.Button
    Friend WithEvents text_name_1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_load_1 As System.Windows.Forms.Button
    Friend WithEvents tab_0 As System.Windows.Forms.TabControl
End Class
