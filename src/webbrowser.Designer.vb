<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class webbrowser
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(webbrowser))
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.Browser = New System.Windows.Forms.WebBrowser
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ShowMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.SourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.MinimizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaximizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ComputerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HostNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NetInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BrowserFunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnableToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DisableToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.notesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.popupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.NotesTab1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotesTab2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotesTab3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.NotesAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.LoadToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.btn_go = New System.Windows.Forms.Button
        Me.PrimaryBrowser = New System.Windows.Forms.WebBrowser
        Me.SecondaryBrowser = New System.Windows.Forms.WebBrowser
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.btn_ba = New System.Windows.Forms.ToolStripButton
        Me.btn_re = New System.Windows.Forms.ToolStripButton
        Me.btn_for = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btn_st = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btn_goback = New System.Windows.Forms.ToolStripDropDownButton
        Me.LastViewedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.LastViewedEntry1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LastViewedEntry2 = New System.Windows.Forms.ToolStripMenuItem
        Me.LastViewedEntry3 = New System.Windows.Forms.ToolStripMenuItem
        Me.btn_refreshpage = New System.Windows.Forms.ToolStripDropDownButton
        Me.btn_goforward = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.btn_stoppage = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.Navbar = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.StatusLabel = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.EncryptionLevelLabel = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator
        Me.ProtocolLabel = New System.Windows.Forms.ToolStripLabel
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.NetworkSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tab1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tab2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tab3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.FullModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.FirstTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThirdTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.NoTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddressBox = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.AutoScroll = True
        Me.ContentPanel.Size = New System.Drawing.Size(619, 245)
        '
        'Browser
        '
        Me.Browser.AccessibleDescription = "Browser"
        Me.Browser.AccessibleName = "CcOnline"
        Me.Browser.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.Browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Browser.Location = New System.Drawing.Point(0, 25)
        Me.Browser.Margin = New System.Windows.Forms.Padding(0)
        Me.Browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser.Name = "Browser"
        Me.Browser.ScriptErrorsSuppressed = True
        Me.Browser.Size = New System.Drawing.Size(704, 330)
        Me.Browser.TabIndex = 0
        Me.Browser.Url = New System.Uri("", System.UriKind.Relative)
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(32, 19)
        Me.OptionsToolStripMenuItem1.Text = "&Options"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(6, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(32, 19)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip2.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.barlong
        Me.MenuStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolStripSeparator7, Me.ToolStripSeparator12, Me.notesToolStripMenuItem, Me.ToolStripSeparator20, Me.ToolStripTextBox1})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(704, 27)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ExitToolStripMenuItem, Me.ToolStripMenuItem4})
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 23)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(135, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.[End]), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(135, 6)
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator18, Me.ShowMenuToolStripMenuItem, Me.ToolStripMenuItem2, Me.ForwardToolStripMenuItem, Me.BackToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.StopToolStripMenuItem, Me.GoToolStripMenuItem, Me.ToolStripSeparator9, Me.SourceToolStripMenuItem, Me.ToolStripSeparator10, Me.MinimizeToolStripMenuItem, Me.NormalToolStripMenuItem, Me.MaximizeToolStripMenuItem, Me.ToolStripSeparator17})
        Me.ViewToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.ViewToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(45, 23)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(166, 6)
        '
        'ShowMenuToolStripMenuItem
        '
        Me.ShowMenuToolStripMenuItem.Checked = True
        Me.ShowMenuToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowMenuToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.ShowMenuToolStripMenuItem.Name = "ShowMenuToolStripMenuItem"
        Me.ShowMenuToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ShowMenuToolStripMenuItem.Text = "Show Browser Bar"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(166, 6)
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'GoToolStripMenuItem
        '
        Me.GoToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.GoToolStripMenuItem.Name = "GoToolStripMenuItem"
        Me.GoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.GoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.GoToolStripMenuItem.Text = "Go"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(166, 6)
        '
        'SourceToolStripMenuItem
        '
        Me.SourceToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.SourceToolStripMenuItem.Name = "SourceToolStripMenuItem"
        Me.SourceToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SourceToolStripMenuItem.Text = "Html Source"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(166, 6)
        '
        'MinimizeToolStripMenuItem
        '
        Me.MinimizeToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.MinimizeToolStripMenuItem.Name = "MinimizeToolStripMenuItem"
        Me.MinimizeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.MinimizeToolStripMenuItem.Text = "Minimize"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'MaximizeToolStripMenuItem
        '
        Me.MaximizeToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.MaximizeToolStripMenuItem.Name = "MaximizeToolStripMenuItem"
        Me.MaximizeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.MaximizeToolStripMenuItem.Text = "Maximize"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(166, 6)
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator34, Me.InfoToolStripMenuItem1, Me.ToolStripSeparator8, Me.ComputerInformationToolStripMenuItem, Me.HostNameToolStripMenuItem, Me.NetInformationToolStripMenuItem, Me.ToolStripSeparator16, Me.ToolStripMenuItem5, Me.ToolStripSeparator23})
        Me.ToolsToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.ToolsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(72, 23)
        Me.ToolsToolStripMenuItem.Text = "Tools / Info"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.ForeColor = System.Drawing.Color.SlateGray
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(161, 6)
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.ForeColor = System.Drawing.Color.SlateGray
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Size = New System.Drawing.Size(164, 22)
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(161, 6)
        '
        'ComputerInformationToolStripMenuItem
        '
        Me.ComputerInformationToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.ComputerInformationToolStripMenuItem.Name = "ComputerInformationToolStripMenuItem"
        Me.ComputerInformationToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ComputerInformationToolStripMenuItem.Text = "Operating System"
        '
        'HostNameToolStripMenuItem
        '
        Me.HostNameToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.HostNameToolStripMenuItem.Name = "HostNameToolStripMenuItem"
        Me.HostNameToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.HostNameToolStripMenuItem.Text = "Host Name"
        '
        'NetInformationToolStripMenuItem
        '
        Me.NetInformationToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.NetInformationToolStripMenuItem.Name = "NetInformationToolStripMenuItem"
        Me.NetInformationToolStripMenuItem.ShowShortcutKeys = False
        Me.NetInformationToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.NetInformationToolStripMenuItem.Text = "Network Ip Address"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(161, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.SlateGray
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem5.Text = "Network Settings"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(161, 6)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator35, Me.MenuSettingsToolStripMenuItem, Me.ToolStripSeparator13})
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OptionsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(58, 23)
        Me.OptionsToolStripMenuItem.Text = "Settings"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.ForeColor = System.Drawing.Color.SlateGray
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(139, 6)
        '
        'MenuSettingsToolStripMenuItem
        '
        Me.MenuSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BrowserFunctionsToolStripMenuItem, Me.QuickToolStripMenuItem})
        Me.MenuSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.MenuSettingsToolStripMenuItem.Name = "MenuSettingsToolStripMenuItem"
        Me.MenuSettingsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.MenuSettingsToolStripMenuItem.Text = "Menu Settings"
        '
        'BrowserFunctionsToolStripMenuItem
        '
        Me.BrowserFunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem, Me.DisableToolStripMenuItem})
        Me.BrowserFunctionsToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.BrowserFunctionsToolStripMenuItem.Name = "BrowserFunctionsToolStripMenuItem"
        Me.BrowserFunctionsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.BrowserFunctionsToolStripMenuItem.Text = "Browser Functions"
        '
        'EnableToolStripMenuItem
        '
        Me.EnableToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.EnableToolStripMenuItem.Name = "EnableToolStripMenuItem"
        Me.EnableToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.EnableToolStripMenuItem.Text = "Enable"
        '
        'DisableToolStripMenuItem
        '
        Me.DisableToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.DisableToolStripMenuItem.Name = "DisableToolStripMenuItem"
        Me.DisableToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.DisableToolStripMenuItem.Text = "Disable"
        '
        'QuickToolStripMenuItem
        '
        Me.QuickToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem1, Me.DisableToolStripMenuItem1})
        Me.QuickToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.QuickToolStripMenuItem.Name = "QuickToolStripMenuItem"
        Me.QuickToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.QuickToolStripMenuItem.Text = "Notes"
        '
        'EnableToolStripMenuItem1
        '
        Me.EnableToolStripMenuItem1.ForeColor = System.Drawing.Color.SlateGray
        Me.EnableToolStripMenuItem1.Name = "EnableToolStripMenuItem1"
        Me.EnableToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.EnableToolStripMenuItem1.Text = "Enable"
        '
        'DisableToolStripMenuItem1
        '
        Me.DisableToolStripMenuItem1.ForeColor = System.Drawing.Color.SlateGray
        Me.DisableToolStripMenuItem1.Name = "DisableToolStripMenuItem1"
        Me.DisableToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.DisableToolStripMenuItem1.Text = "Disable"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(139, 6)
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.SlateGray
        Me.ToolStripTextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.ShortcutsEnabled = False
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(340, 23)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(340, 0)
        '
        'notesToolStripMenuItem
        '
        Me.notesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator15, Me.popupToolStripMenuItem, Me.LoadToolStripMenuItem1, Me.SaveToolStripMenuItem1, Me.ToolStripSeparator14})
        Me.notesToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.notesToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.notesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.notesToolStripMenuItem.Name = "notesToolStripMenuItem"
        Me.notesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.notesToolStripMenuItem.Size = New System.Drawing.Size(50, 23)
        Me.notesToolStripMenuItem.Text = "Notes:"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(151, 6)
        '
        'popupToolStripMenuItem
        '
        Me.popupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoneToolStripMenuItem, Me.ToolStripSeparator21, Me.NotesTab1ToolStripMenuItem, Me.NotesTab2ToolStripMenuItem, Me.NotesTab3ToolStripMenuItem, Me.ToolStripSeparator19, Me.NotesAllToolStripMenuItem, Me.ToolStripSeparator22})
        Me.popupToolStripMenuItem.ForeColor = System.Drawing.Color.SlateGray
        Me.popupToolStripMenuItem.Name = "popupToolStripMenuItem"
        Me.popupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.popupToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.popupToolStripMenuItem.Text = "Full Mode"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.NoneToolStripMenuItem.Text = "None"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(98, 6)
        '
        'NotesTab1ToolStripMenuItem
        '
        Me.NotesTab1ToolStripMenuItem.Name = "NotesTab1ToolStripMenuItem"
        Me.NotesTab1ToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.NotesTab1ToolStripMenuItem.Text = "Tab 1"
        '
        'NotesTab2ToolStripMenuItem
        '
        Me.NotesTab2ToolStripMenuItem.Name = "NotesTab2ToolStripMenuItem"
        Me.NotesTab2ToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.NotesTab2ToolStripMenuItem.Text = "Tab 2"
        '
        'NotesTab3ToolStripMenuItem
        '
        Me.NotesTab3ToolStripMenuItem.Name = "NotesTab3ToolStripMenuItem"
        Me.NotesTab3ToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.NotesTab3ToolStripMenuItem.Text = "Tab 3"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(98, 6)
        '
        'NotesAllToolStripMenuItem
        '
        Me.NotesAllToolStripMenuItem.Name = "NotesAllToolStripMenuItem"
        Me.NotesAllToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.NotesAllToolStripMenuItem.Text = "All"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(98, 6)
        '
        'LoadToolStripMenuItem1
        '
        Me.LoadToolStripMenuItem1.ForeColor = System.Drawing.Color.SlateGray
        Me.LoadToolStripMenuItem1.Name = "LoadToolStripMenuItem1"
        Me.LoadToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.LoadToolStripMenuItem1.Text = "Load"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.ForeColor = System.Drawing.Color.SlateGray
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(151, 6)
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 23)
        '
        'btn_go
        '
        Me.btn_go.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.barlong
        Me.btn_go.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_go.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_go.ForeColor = System.Drawing.SystemColors.Control
        Me.btn_go.ImageKey = "(none)"
        Me.btn_go.Location = New System.Drawing.Point(406, 27)
        Me.btn_go.Margin = New System.Windows.Forms.Padding(0)
        Me.btn_go.Name = "btn_go"
        Me.btn_go.Size = New System.Drawing.Size(35, 25)
        Me.btn_go.TabIndex = 6
        Me.btn_go.Text = "GO"
        Me.btn_go.UseVisualStyleBackColor = True
        '
        'PrimaryBrowser
        '
        Me.PrimaryBrowser.AccessibleDescription = "Browser"
        Me.PrimaryBrowser.AccessibleName = "CcOnline"
        Me.PrimaryBrowser.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.PrimaryBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrimaryBrowser.Location = New System.Drawing.Point(0, 25)
        Me.PrimaryBrowser.Margin = New System.Windows.Forms.Padding(0)
        Me.PrimaryBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.PrimaryBrowser.Name = "PrimaryBrowser"
        Me.PrimaryBrowser.ScriptErrorsSuppressed = True
        Me.PrimaryBrowser.Size = New System.Drawing.Size(704, 357)
        Me.PrimaryBrowser.TabIndex = 13
        Me.PrimaryBrowser.Url = New System.Uri("", System.UriKind.Relative)
        Me.PrimaryBrowser.Visible = False
        '
        'SecondaryBrowser
        '
        Me.SecondaryBrowser.AccessibleDescription = "Browser"
        Me.SecondaryBrowser.AccessibleName = "CcOnline"
        Me.SecondaryBrowser.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.SecondaryBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondaryBrowser.Location = New System.Drawing.Point(0, 25)
        Me.SecondaryBrowser.Margin = New System.Windows.Forms.Padding(0)
        Me.SecondaryBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.SecondaryBrowser.Name = "SecondaryBrowser"
        Me.SecondaryBrowser.ScriptErrorsSuppressed = True
        Me.SecondaryBrowser.Size = New System.Drawing.Size(704, 357)
        Me.SecondaryBrowser.TabIndex = 15
        Me.SecondaryBrowser.Url = New System.Uri("", System.UriKind.Relative)
        Me.SecondaryBrowser.Visible = False
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(0, 22)
        '
        'btn_ba
        '
        Me.btn_ba.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_ba.Image = Global.WindowsApplication1.My.Resources.Resources.backoff
        Me.btn_ba.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ba.Name = "btn_ba"
        Me.btn_ba.Size = New System.Drawing.Size(23, 22)
        Me.btn_ba.Text = "Back"
        '
        'btn_re
        '
        Me.btn_re.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_re.Image = Global.WindowsApplication1.My.Resources.Resources.gooff
        Me.btn_re.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_re.Name = "btn_re"
        Me.btn_re.Size = New System.Drawing.Size(23, 22)
        Me.btn_re.Text = "Refresh"
        '
        'btn_for
        '
        Me.btn_for.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_for.Image = Global.WindowsApplication1.My.Resources.Resources.forwardoff
        Me.btn_for.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_for.Name = "btn_for"
        Me.btn_for.Size = New System.Drawing.Size(23, 22)
        Me.btn_for.Text = "Forward"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btn_st
        '
        Me.btn_st.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_st.Image = Global.WindowsApplication1.My.Resources.Resources.stopoff
        Me.btn_st.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_st.Name = "btn_st"
        Me.btn_st.Size = New System.Drawing.Size(23, 22)
        Me.btn_st.Text = "ToolStripButton1"
        Me.btn_st.ToolTipText = "Stop"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripLabel1.Text = "Address:"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ToolStripTextBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.ToolStripTextBox2.AutoToolTip = True
        Me.ToolStripTextBox2.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox2.ForeColor = System.Drawing.Color.SlateGray
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(250, 25)
        Me.ToolStripTextBox2.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox2.ToolTipText = "Enter your destination of travel."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.barlong
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_goback, Me.btn_refreshpage, Me.btn_goforward, Me.ToolStripSeparator24, Me.btn_stoppage, Me.ToolStripSeparator25, Me.ToolStripLabel3, Me.Navbar, Me.ToolStripLabel4, Me.ToolStripLabel5, Me.StatusLabel, Me.ToolStripSeparator31, Me.EncryptionLevelLabel, Me.ToolStripSeparator32, Me.ProtocolLabel, Me.ToolStripSeparator33})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(704, 25)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.TabStop = True
        '
        'btn_goback
        '
        Me.btn_goback.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_goback.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LastViewedToolStripMenuItem, Me.ToolStripSeparator26, Me.LastViewedEntry1, Me.LastViewedEntry2, Me.LastViewedEntry3})
        Me.btn_goback.Image = Global.WindowsApplication1.My.Resources.Resources.backoff
        Me.btn_goback.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_goback.Name = "btn_goback"
        Me.btn_goback.ShowDropDownArrow = False
        Me.btn_goback.Size = New System.Drawing.Size(20, 22)
        Me.btn_goback.Text = "Back"
        '
        'LastViewedToolStripMenuItem
        '
        Me.LastViewedToolStripMenuItem.Name = "LastViewedToolStripMenuItem"
        Me.LastViewedToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.LastViewedToolStripMenuItem.Text = "Last Viewed"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(128, 6)
        '
        'LastViewedEntry1
        '
        Me.LastViewedEntry1.Name = "LastViewedEntry1"
        Me.LastViewedEntry1.Size = New System.Drawing.Size(131, 22)
        Me.LastViewedEntry1.Text = "1: N/A"
        '
        'LastViewedEntry2
        '
        Me.LastViewedEntry2.Name = "LastViewedEntry2"
        Me.LastViewedEntry2.Size = New System.Drawing.Size(131, 22)
        Me.LastViewedEntry2.Text = "2: N/A"
        '
        'LastViewedEntry3
        '
        Me.LastViewedEntry3.Name = "LastViewedEntry3"
        Me.LastViewedEntry3.Size = New System.Drawing.Size(131, 22)
        Me.LastViewedEntry3.Text = "3: N/A"
        '
        'btn_refreshpage
        '
        Me.btn_refreshpage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_refreshpage.Image = Global.WindowsApplication1.My.Resources.Resources.gooff
        Me.btn_refreshpage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_refreshpage.Name = "btn_refreshpage"
        Me.btn_refreshpage.ShowDropDownArrow = False
        Me.btn_refreshpage.Size = New System.Drawing.Size(20, 22)
        Me.btn_refreshpage.Text = "Refresh"
        '
        'btn_goforward
        '
        Me.btn_goforward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_goforward.Image = Global.WindowsApplication1.My.Resources.Resources.forwardoff
        Me.btn_goforward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_goforward.Name = "btn_goforward"
        Me.btn_goforward.ShowDropDownArrow = False
        Me.btn_goforward.Size = New System.Drawing.Size(20, 22)
        Me.btn_goforward.Text = "Forwards"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'btn_stoppage
        '
        Me.btn_stoppage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stoppage.Image = Global.WindowsApplication1.My.Resources.Resources.stopoff
        Me.btn_stoppage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stoppage.Name = "btn_stoppage"
        Me.btn_stoppage.ShowDropDownArrow = False
        Me.btn_stoppage.Size = New System.Drawing.Size(20, 22)
        Me.btn_stoppage.Text = "Stop"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel3.Text = "Address:"
        '
        'Navbar
        '
        Me.Navbar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Navbar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.Navbar.Name = "Navbar"
        Me.Navbar.Size = New System.Drawing.Size(260, 25)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(0, 22)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.ForeColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(41, 22)
        Me.ToolStripLabel5.Text = "ToolStr"
        '
        'StatusLabel
        '
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(42, 22)
        Me.StatusLabel.Text = "Status:"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 25)
        '
        'EncryptionLevelLabel
        '
        Me.EncryptionLevelLabel.ForeColor = System.Drawing.Color.White
        Me.EncryptionLevelLabel.Name = "EncryptionLevelLabel"
        Me.EncryptionLevelLabel.Size = New System.Drawing.Size(90, 22)
        Me.EncryptionLevelLabel.Text = "Encryption Level:"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(6, 25)
        '
        'ProtocolLabel
        '
        Me.ProtocolLabel.ForeColor = System.Drawing.Color.White
        Me.ProtocolLabel.Name = "ProtocolLabel"
        Me.ProtocolLabel.Size = New System.Drawing.Size(53, 22)
        Me.ProtocolLabel.Text = "Protocal: "
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowItemReorder = True
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.barlong
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator29, Me.ToolStripMenuItem6, Me.AddressBox})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 355)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(704, 27)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.TabStop = True
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem2, Me.ToolStripSeparator30, Me.InfoToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(35, 23)
        Me.ToolStripMenuItem7.Text = "File"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(149, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NetworkSettingsToolStripMenuItem, Me.ViewSourceToolStripMenuItem, Me.OtherToolStripMenuItem})
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(56, 23)
        Me.ToolStripMenuItem8.Text = "Options"
        '
        'NetworkSettingsToolStripMenuItem
        '
        Me.NetworkSettingsToolStripMenuItem.Name = "NetworkSettingsToolStripMenuItem"
        Me.NetworkSettingsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.NetworkSettingsToolStripMenuItem.Text = "Network Settings"
        '
        'ViewSourceToolStripMenuItem
        '
        Me.ViewSourceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tab1ToolStripMenuItem, Me.Tab2ToolStripMenuItem, Me.Tab3ToolStripMenuItem})
        Me.ViewSourceToolStripMenuItem.Name = "ViewSourceToolStripMenuItem"
        Me.ViewSourceToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ViewSourceToolStripMenuItem.Text = "View Source"
        '
        'Tab1ToolStripMenuItem
        '
        Me.Tab1ToolStripMenuItem.Name = "Tab1ToolStripMenuItem"
        Me.Tab1ToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.Tab1ToolStripMenuItem.Text = "Tab 1"
        '
        'Tab2ToolStripMenuItem
        '
        Me.Tab2ToolStripMenuItem.Name = "Tab2ToolStripMenuItem"
        Me.Tab2ToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.Tab2ToolStripMenuItem.Text = "Tab 2"
        '
        'Tab3ToolStripMenuItem
        '
        Me.Tab3ToolStripMenuItem.Name = "Tab3ToolStripMenuItem"
        Me.Tab3ToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.Tab3ToolStripMenuItem.Text = "Tab 3"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.OtherToolStripMenuItem.Text = "Other"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullModeToolStripMenuItem})
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(51, 23)
        Me.ToolStripMenuItem6.Text = "Notes:"
        '
        'FullModeToolStripMenuItem
        '
        Me.FullModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllTabsToolStripMenuItem, Me.ToolStripSeparator27, Me.FirstTabToolStripMenuItem, Me.SecondTabToolStripMenuItem, Me.ThirdTabToolStripMenuItem, Me.ToolStripSeparator28, Me.NoTabToolStripMenuItem})
        Me.FullModeToolStripMenuItem.Name = "FullModeToolStripMenuItem"
        Me.FullModeToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.FullModeToolStripMenuItem.Text = "Full Mode"
        '
        'AllTabsToolStripMenuItem
        '
        Me.AllTabsToolStripMenuItem.Name = "AllTabsToolStripMenuItem"
        Me.AllTabsToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.AllTabsToolStripMenuItem.Text = "All Tabs"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(108, 6)
        '
        'FirstTabToolStripMenuItem
        '
        Me.FirstTabToolStripMenuItem.Name = "FirstTabToolStripMenuItem"
        Me.FirstTabToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.FirstTabToolStripMenuItem.Text = "Tab 1"
        '
        'SecondTabToolStripMenuItem
        '
        Me.SecondTabToolStripMenuItem.Name = "SecondTabToolStripMenuItem"
        Me.SecondTabToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SecondTabToolStripMenuItem.Text = "Tab 2"
        '
        'ThirdTabToolStripMenuItem
        '
        Me.ThirdTabToolStripMenuItem.Name = "ThirdTabToolStripMenuItem"
        Me.ThirdTabToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.ThirdTabToolStripMenuItem.Text = "Tab 3"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(108, 6)
        '
        'NoTabToolStripMenuItem
        '
        Me.NoTabToolStripMenuItem.Name = "NoTabToolStripMenuItem"
        Me.NoTabToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.NoTabToolStripMenuItem.Text = "None"
        '
        'AddressBox
        '
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(500, 23)
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(6, 25)
        '
        'webbrowser
        '
        Me.AcceptButton = Me.btn_go
        Me.AccessibleDescription = "CcOnlineBrowser"
        Me.AccessibleName = "CcOnline"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(704, 382)
        Me.Controls.Add(Me.btn_go)
        Me.Controls.Add(Me.Browser)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PrimaryBrowser)
        Me.Controls.Add(Me.SecondaryBrowser)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.SlateGray
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "webbrowser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CcOnline:"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaximizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_go As System.Windows.Forms.Button
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowserFunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents notesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComputerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HostNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_ba As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_re As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_for As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_st As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NotesTab1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotesTab2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotesTab3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NotesAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_goback As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btn_refreshpage As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btn_goforward As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_stoppage As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Navbar As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LastViewedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LastViewedEntry1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastViewedEntry2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastViewedEntry3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FullModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllTabsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncryptionLevelLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProtocolLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Protected WithEvents Browser As System.Windows.Forms.WebBrowser
    Protected WithEvents PrimaryBrowser As System.Windows.Forms.WebBrowser
    Protected WithEvents SecondaryBrowser As System.Windows.Forms.WebBrowser
End Class
