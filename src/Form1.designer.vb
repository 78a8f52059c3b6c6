Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddressToolbarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuToolbarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStripToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigationToolbarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenNewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseCurrenTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavigationToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.FullScreenExitFullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebsitePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.BookmarkManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FennolioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FennolioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.VelmevikBankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.AZUPressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.BibliotecaGardavexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.BlueBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.BookJugglingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.DiccionarioGardavexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.DigitalBooksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ElDiarioDeNewYorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ElImpericalDiarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.IDBMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoslibrosDigitalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.NDNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.NoticisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.PagosEfectivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        Me.TheNewYorkPressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.AddressBar_Pnl = New System.Windows.Forms.Panel()
        Me.Picture = New System.Windows.Forms.PictureBox()
        Me.GoGoogle_Btn = New System.Windows.Forms.Button()
        Me.Stop_Btn = New System.Windows.Forms.Button()
        Me.Go_Btn = New System.Windows.Forms.Button()
        Me.combobox1 = New System.Windows.Forms.ComboBox()
        Me.GoogleSearch_Txt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Address_AdrsPnlLbl = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.OpenNewWindowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenNewTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewSourceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.AddressBar_Pnl.SuspendLayout()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.BookmarkToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.FennolioToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(728, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddressToolbarToolStripMenuItem1, Me.ToolStripSeparator32, Me.MenuToolbarToolStripMenuItem1, Me.ToolStripSeparator33, Me.StatusStripToolStripMenuItem, Me.ToolStripSeparator34, Me.NavigationToolbarToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(176, 110)
        '
        'AddressToolbarToolStripMenuItem1
        '
        Me.AddressToolbarToolStripMenuItem1.Checked = True
        Me.AddressToolbarToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AddressToolbarToolStripMenuItem1.Name = "AddressToolbarToolStripMenuItem1"
        Me.AddressToolbarToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.AddressToolbarToolStripMenuItem1.Text = "Address Toolbar"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(172, 6)
        '
        'MenuToolbarToolStripMenuItem1
        '
        Me.MenuToolbarToolStripMenuItem1.Checked = True
        Me.MenuToolbarToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuToolbarToolStripMenuItem1.Name = "MenuToolbarToolStripMenuItem1"
        Me.MenuToolbarToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.MenuToolbarToolStripMenuItem1.Text = "Menu Toolbar"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(172, 6)
        '
        'StatusStripToolStripMenuItem
        '
        Me.StatusStripToolStripMenuItem.Checked = True
        Me.StatusStripToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusStripToolStripMenuItem.Name = "StatusStripToolStripMenuItem"
        Me.StatusStripToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.StatusStripToolStripMenuItem.Text = "Status Toolbar"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(172, 6)
        '
        'NavigationToolbarToolStripMenuItem1
        '
        Me.NavigationToolbarToolStripMenuItem1.Checked = True
        Me.NavigationToolbarToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NavigationToolbarToolStripMenuItem1.Name = "NavigationToolbarToolStripMenuItem1"
        Me.NavigationToolbarToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.NavigationToolbarToolStripMenuItem1.Text = "Navigation Toolbar"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenNewWindowToolStripMenuItem, Me.OpenNewTabToolStripMenuItem, Me.CloseCurrenTabToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator2, Me.PageSetupToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ToolStripSeparator3, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenNewWindowToolStripMenuItem
        '
        Me.OpenNewWindowToolStripMenuItem.Image = CType(resources.GetObject("OpenNewWindowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenNewWindowToolStripMenuItem.Name = "OpenNewWindowToolStripMenuItem"
        Me.OpenNewWindowToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.OpenNewWindowToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.OpenNewWindowToolStripMenuItem.Text = "Open New Window"
        '
        'OpenNewTabToolStripMenuItem
        '
        Me.OpenNewTabToolStripMenuItem.Image = CType(resources.GetObject("OpenNewTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenNewTabToolStripMenuItem.Name = "OpenNewTabToolStripMenuItem"
        Me.OpenNewTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.OpenNewTabToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.OpenNewTabToolStripMenuItem.Text = "Open New Tab"
        '
        'CloseCurrenTabToolStripMenuItem
        '
        Me.CloseCurrenTabToolStripMenuItem.Name = "CloseCurrenTabToolStripMenuItem"
        Me.CloseCurrenTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.CloseCurrenTabToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.CloseCurrenTabToolStripMenuItem.Text = "Close Curren Tab"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(212, 6)
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Image = CType(resources.GetObject("SaveAsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(212, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(212, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(164, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarToolStripMenuItem, Me.ToolStripSeparator8, Me.RefreshToolStripMenuItem, Me.StopToolStripMenuItem, Me.ToolStripSeparator9, Me.GoToToolStripMenuItem, Me.ToolStripSeparator10, Me.ViewSourceToolStripMenuItem, Me.ToolStripSeparator11, Me.ZoomToolStripMenuItem, Me.ToolStripSeparator12, Me.FullScreenExitFullScreenToolStripMenuItem, Me.ToolStripSeparator13, Me.WebsitePropertiesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ToolbarToolStripMenuItem
        '
        Me.ToolbarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddressToolbarToolStripMenuItem, Me.ToolStripSeparator5, Me.MenuToolbarToolStripMenuItem, Me.ToolStripSeparator6, Me.StatusToolbarToolStripMenuItem, Me.ToolStripSeparator7, Me.NavigationToolbarToolStripMenuItem})
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        Me.ToolbarToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ToolbarToolStripMenuItem.Text = "Toolbar"
        '
        'AddressToolbarToolStripMenuItem
        '
        Me.AddressToolbarToolStripMenuItem.Checked = True
        Me.AddressToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AddressToolbarToolStripMenuItem.Name = "AddressToolbarToolStripMenuItem"
        Me.AddressToolbarToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AddressToolbarToolStripMenuItem.Text = "Address Toolbar"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(172, 6)
        '
        'MenuToolbarToolStripMenuItem
        '
        Me.MenuToolbarToolStripMenuItem.Checked = True
        Me.MenuToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuToolbarToolStripMenuItem.Name = "MenuToolbarToolStripMenuItem"
        Me.MenuToolbarToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.MenuToolbarToolStripMenuItem.Text = "Menu Toolbar"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(172, 6)
        '
        'StatusToolbarToolStripMenuItem
        '
        Me.StatusToolbarToolStripMenuItem.Checked = True
        Me.StatusToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusToolbarToolStripMenuItem.Name = "StatusToolbarToolStripMenuItem"
        Me.StatusToolbarToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.StatusToolbarToolStripMenuItem.Text = "Status Toolbar"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(172, 6)
        '
        'NavigationToolbarToolStripMenuItem
        '
        Me.NavigationToolbarToolStripMenuItem.Checked = True
        Me.NavigationToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NavigationToolbarToolStripMenuItem.Name = "NavigationToolbarToolStripMenuItem"
        Me.NavigationToolbarToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.NavigationToolbarToolStripMenuItem.Text = "Navigation Toolbar"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(242, 6)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(242, 6)
        '
        'GoToToolStripMenuItem
        '
        Me.GoToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackToolStripMenuItem, Me.ForwardToolStripMenuItem, Me.GoHomeToolStripMenuItem})
        Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
        Me.GoToToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.GoToToolStripMenuItem.Text = "Go To"
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.BackToolStripMenuItem.Text = "Back"
        '
        'ForwardToolStripMenuItem
        '
        Me.ForwardToolStripMenuItem.Name = "ForwardToolStripMenuItem"
        Me.ForwardToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ForwardToolStripMenuItem.Text = "Forward"
        '
        'GoHomeToolStripMenuItem
        '
        Me.GoHomeToolStripMenuItem.Name = "GoHomeToolStripMenuItem"
        Me.GoHomeToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.GoHomeToolStripMenuItem.Text = "Go Home"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(242, 6)
        '
        'ViewSourceToolStripMenuItem
        '
        Me.ViewSourceToolStripMenuItem.Name = "ViewSourceToolStripMenuItem"
        Me.ViewSourceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.ViewSourceToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ViewSourceToolStripMenuItem.Text = "View Source"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(242, 6)
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem2.Text = "75 %"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem3.Text = "100 %"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem4.Text = "125 %"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem5.Text = "150 %"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(242, 6)
        '
        'FullScreenExitFullScreenToolStripMenuItem
        '
        Me.FullScreenExitFullScreenToolStripMenuItem.Name = "FullScreenExitFullScreenToolStripMenuItem"
        Me.FullScreenExitFullScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenExitFullScreenToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.FullScreenExitFullScreenToolStripMenuItem.Text = "Full Screen / Exit Full Screen"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(242, 6)
        '
        'WebsitePropertiesToolStripMenuItem
        '
        Me.WebsitePropertiesToolStripMenuItem.Name = "WebsitePropertiesToolStripMenuItem"
        Me.WebsitePropertiesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.WebsitePropertiesToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.WebsitePropertiesToolStripMenuItem.Text = "Website Properties"
        '
        'BookmarkToolStripMenuItem
        '
        Me.BookmarkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToBookmarkToolStripMenuItem, Me.ToolStripSeparator14, Me.BookmarkManagerToolStripMenuItem})
        Me.BookmarkToolStripMenuItem.Name = "BookmarkToolStripMenuItem"
        Me.BookmarkToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.BookmarkToolStripMenuItem.Text = "Bookmark"
        '
        'AddToBookmarkToolStripMenuItem
        '
        Me.AddToBookmarkToolStripMenuItem.Name = "AddToBookmarkToolStripMenuItem"
        Me.AddToBookmarkToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AddToBookmarkToolStripMenuItem.Text = "Add to Bookmark"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(173, 6)
        '
        'BookmarkManagerToolStripMenuItem
        '
        Me.BookmarkManagerToolStripMenuItem.Name = "BookmarkManagerToolStripMenuItem"
        Me.BookmarkManagerToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.BookmarkManagerToolStripMenuItem.Text = "Bookmark Manager"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewHistoryToolStripMenuItem})
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.HistoryToolStripMenuItem.Text = "History"
        '
        'ViewHistoryToolStripMenuItem
        '
        Me.ViewHistoryToolStripMenuItem.Name = "ViewHistoryToolStripMenuItem"
        Me.ViewHistoryToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ViewHistoryToolStripMenuItem.Text = "View History"
        '
        'FennolioToolStripMenuItem
        '
        Me.FennolioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FennolioToolStripMenuItem1, Me.ToolStripSeparator15, Me.VelmevikBankToolStripMenuItem, Me.ToolStripSeparator16, Me.AZUPressToolStripMenuItem, Me.ToolStripSeparator17, Me.BibliotecaGardavexToolStripMenuItem, Me.ToolStripSeparator18, Me.BlueBrowserToolStripMenuItem, Me.ToolStripSeparator19, Me.BookJugglingToolStripMenuItem, Me.ToolStripSeparator20, Me.DiccionarioGardavexToolStripMenuItem, Me.ToolStripSeparator21, Me.DigitalBooksToolStripMenuItem, Me.ToolStripSeparator22, Me.ElDiarioDeNewYorkToolStripMenuItem, Me.ToolStripSeparator23, Me.ElImpericalDiarioToolStripMenuItem, Me.ToolStripSeparator24, Me.IDBMSToolStripMenuItem, Me.ToolStripSeparator25, Me.LoslibrosDigitalsToolStripMenuItem, Me.ToolStripSeparator26, Me.NDNToolStripMenuItem, Me.ToolStripSeparator27, Me.NoticisToolStripMenuItem, Me.ToolStripSeparator39, Me.PagosEfectivoToolStripMenuItem, Me.ToolStripSeparator40, Me.TheNewYorkPressToolStripMenuItem})
        Me.FennolioToolStripMenuItem.Name = "FennolioToolStripMenuItem"
        Me.FennolioToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.FennolioToolStripMenuItem.Text = "Fennolio"
        '
        'FennolioToolStripMenuItem1
        '
        Me.FennolioToolStripMenuItem1.Image = CType(resources.GetObject("FennolioToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FennolioToolStripMenuItem1.Name = "FennolioToolStripMenuItem1"
        Me.FennolioToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.FennolioToolStripMenuItem1.Text = "Fennolio"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(186, 6)
        '
        'VelmevikBankToolStripMenuItem
        '
        Me.VelmevikBankToolStripMenuItem.Image = CType(resources.GetObject("VelmevikBankToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VelmevikBankToolStripMenuItem.Name = "VelmevikBankToolStripMenuItem"
        Me.VelmevikBankToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.VelmevikBankToolStripMenuItem.Text = "Velmevik Pay"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(186, 6)
        '
        'AZUPressToolStripMenuItem
        '
        Me.AZUPressToolStripMenuItem.Image = CType(resources.GetObject("AZUPressToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AZUPressToolStripMenuItem.Name = "AZUPressToolStripMenuItem"
        Me.AZUPressToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AZUPressToolStripMenuItem.Text = "AZU Press Digital"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(186, 6)
        '
        'BibliotecaGardavexToolStripMenuItem
        '
        Me.BibliotecaGardavexToolStripMenuItem.Image = CType(resources.GetObject("BibliotecaGardavexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BibliotecaGardavexToolStripMenuItem.Name = "BibliotecaGardavexToolStripMenuItem"
        Me.BibliotecaGardavexToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.BibliotecaGardavexToolStripMenuItem.Text = "Biblioteca Gardavex"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(186, 6)
        '
        'BlueBrowserToolStripMenuItem
        '
        Me.BlueBrowserToolStripMenuItem.Image = CType(resources.GetObject("BlueBrowserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BlueBrowserToolStripMenuItem.Name = "BlueBrowserToolStripMenuItem"
        Me.BlueBrowserToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.BlueBrowserToolStripMenuItem.Text = "Blue - Browser"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(186, 6)
        '
        'BookJugglingToolStripMenuItem
        '
        Me.BookJugglingToolStripMenuItem.Name = "BookJugglingToolStripMenuItem"
        Me.BookJugglingToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.BookJugglingToolStripMenuItem.Text = "Book Juggling"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(186, 6)
        '
        'DiccionarioGardavexToolStripMenuItem
        '
        Me.DiccionarioGardavexToolStripMenuItem.Image = CType(resources.GetObject("DiccionarioGardavexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiccionarioGardavexToolStripMenuItem.Name = "DiccionarioGardavexToolStripMenuItem"
        Me.DiccionarioGardavexToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.DiccionarioGardavexToolStripMenuItem.Text = "Diccionario Gardavex"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(186, 6)
        '
        'DigitalBooksToolStripMenuItem
        '
        Me.DigitalBooksToolStripMenuItem.Image = CType(resources.GetObject("DigitalBooksToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DigitalBooksToolStripMenuItem.Name = "DigitalBooksToolStripMenuItem"
        Me.DigitalBooksToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.DigitalBooksToolStripMenuItem.Text = "Digital Books"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(186, 6)
        '
        'ElDiarioDeNewYorkToolStripMenuItem
        '
        Me.ElDiarioDeNewYorkToolStripMenuItem.Image = CType(resources.GetObject("ElDiarioDeNewYorkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ElDiarioDeNewYorkToolStripMenuItem.Name = "ElDiarioDeNewYorkToolStripMenuItem"
        Me.ElDiarioDeNewYorkToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ElDiarioDeNewYorkToolStripMenuItem.Text = " El Diario de New York"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(186, 6)
        '
        'ElImpericalDiarioToolStripMenuItem
        '
        Me.ElImpericalDiarioToolStripMenuItem.Image = CType(resources.GetObject("ElImpericalDiarioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ElImpericalDiarioToolStripMenuItem.Name = "ElImpericalDiarioToolStripMenuItem"
        Me.ElImpericalDiarioToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ElImpericalDiarioToolStripMenuItem.Text = "El Imperical - Diario"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(186, 6)
        '
        'IDBMSToolStripMenuItem
        '
        Me.IDBMSToolStripMenuItem.Image = CType(resources.GetObject("IDBMSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IDBMSToolStripMenuItem.Name = "IDBMSToolStripMenuItem"
        Me.IDBMSToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.IDBMSToolStripMenuItem.Text = "IDBMS"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(186, 6)
        '
        'LoslibrosDigitalsToolStripMenuItem
        '
        Me.LoslibrosDigitalsToolStripMenuItem.Image = CType(resources.GetObject("LoslibrosDigitalsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoslibrosDigitalsToolStripMenuItem.Name = "LoslibrosDigitalsToolStripMenuItem"
        Me.LoslibrosDigitalsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LoslibrosDigitalsToolStripMenuItem.Text = "Los Libros Digitales"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(186, 6)
        '
        'NDNToolStripMenuItem
        '
        Me.NDNToolStripMenuItem.Name = "NDNToolStripMenuItem"
        Me.NDNToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.NDNToolStripMenuItem.Text = "Net Digital News"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(186, 6)
        '
        'NoticisToolStripMenuItem
        '
        Me.NoticisToolStripMenuItem.Image = CType(resources.GetObject("NoticisToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NoticisToolStripMenuItem.Name = "NoticisToolStripMenuItem"
        Me.NoticisToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.NoticisToolStripMenuItem.Text = "Noticias Literarias"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(186, 6)
        '
        'PagosEfectivoToolStripMenuItem
        '
        Me.PagosEfectivoToolStripMenuItem.Name = "PagosEfectivoToolStripMenuItem"
        Me.PagosEfectivoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.PagosEfectivoToolStripMenuItem.Text = "Pagos Efectivo"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(186, 6)
        '
        'TheNewYorkPressToolStripMenuItem
        '
        Me.TheNewYorkPressToolStripMenuItem.Name = "TheNewYorkPressToolStripMenuItem"
        Me.TheNewYorkPressToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.TheNewYorkPressToolStripMenuItem.Text = "The New York Press"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator28, Me.ToolStripButton2, Me.ToolStripSeparator29, Me.ToolStripButton3, Me.ToolStripSeparator30, Me.ToolStripButton4, Me.ToolStripSeparator31, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(728, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton1.Text = "Back"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButton2.Text = "Forward"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripButton3.Text = "Refresh"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripButton4.Text = "Home"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripButton5.Text = "Print"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 475)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(728, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'AddressBar_Pnl
        '
        Me.AddressBar_Pnl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AddressBar_Pnl.Controls.Add(Me.Picture)
        Me.AddressBar_Pnl.Controls.Add(Me.GoGoogle_Btn)
        Me.AddressBar_Pnl.Controls.Add(Me.Stop_Btn)
        Me.AddressBar_Pnl.Controls.Add(Me.Go_Btn)
        Me.AddressBar_Pnl.Controls.Add(Me.combobox1)
        Me.AddressBar_Pnl.Controls.Add(Me.GoogleSearch_Txt)
        Me.AddressBar_Pnl.Controls.Add(Me.Label1)
        Me.AddressBar_Pnl.Controls.Add(Me.Address_AdrsPnlLbl)
        Me.AddressBar_Pnl.Dock = System.Windows.Forms.DockStyle.Top
        Me.AddressBar_Pnl.Location = New System.Drawing.Point(0, 49)
        Me.AddressBar_Pnl.Name = "AddressBar_Pnl"
        Me.AddressBar_Pnl.Size = New System.Drawing.Size(728, 34)
        Me.AddressBar_Pnl.TabIndex = 24
        '
        'Picture
        '
        Me.Picture.Location = New System.Drawing.Point(63, 6)
        Me.Picture.Name = "Picture"
        Me.Picture.Size = New System.Drawing.Size(21, 25)
        Me.Picture.TabIndex = 33
        Me.Picture.TabStop = False
        '
        'GoGoogle_Btn
        '
        Me.GoGoogle_Btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GoGoogle_Btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GoGoogle_Btn.FlatAppearance.BorderSize = 0
        Me.GoGoogle_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.GoGoogle_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoGoogle_Btn.Image = CType(resources.GetObject("GoGoogle_Btn.Image"), System.Drawing.Image)
        Me.GoGoogle_Btn.Location = New System.Drawing.Point(699, 3)
        Me.GoGoogle_Btn.Margin = New System.Windows.Forms.Padding(2)
        Me.GoGoogle_Btn.Name = "GoGoogle_Btn"
        Me.GoGoogle_Btn.Size = New System.Drawing.Size(26, 28)
        Me.GoGoogle_Btn.TabIndex = 32
        Me.GoGoogle_Btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GoGoogle_Btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GoGoogle_Btn.UseVisualStyleBackColor = True
        '
        'Stop_Btn
        '
        Me.Stop_Btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Stop_Btn.FlatAppearance.BorderSize = 0
        Me.Stop_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.Stop_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Stop_Btn.Image = CType(resources.GetObject("Stop_Btn.Image"), System.Drawing.Image)
        Me.Stop_Btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Stop_Btn.Location = New System.Drawing.Point(476, 0)
        Me.Stop_Btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Stop_Btn.Name = "Stop_Btn"
        Me.Stop_Btn.Size = New System.Drawing.Size(63, 34)
        Me.Stop_Btn.TabIndex = 31
        Me.Stop_Btn.Text = "Stop"
        Me.Stop_Btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stop_Btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Stop_Btn.UseVisualStyleBackColor = True
        '
        'Go_Btn
        '
        Me.Go_Btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Go_Btn.FlatAppearance.BorderSize = 0
        Me.Go_Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.Go_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go_Btn.Image = CType(resources.GetObject("Go_Btn.Image"), System.Drawing.Image)
        Me.Go_Btn.Location = New System.Drawing.Point(422, 0)
        Me.Go_Btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Go_Btn.Name = "Go_Btn"
        Me.Go_Btn.Size = New System.Drawing.Size(62, 34)
        Me.Go_Btn.TabIndex = 30
        Me.Go_Btn.Text = "Go"
        Me.Go_Btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Go_Btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Go_Btn.UseVisualStyleBackColor = True
        '
        'combobox1
        '
        Me.combobox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.combobox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combobox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.combobox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox1.FormattingEnabled = True
        Me.combobox1.ItemHeight = 13
        Me.combobox1.Location = New System.Drawing.Point(83, 6)
        Me.combobox1.MaxDropDownItems = 10
        Me.combobox1.Name = "combobox1"
        Me.combobox1.Size = New System.Drawing.Size(334, 21)
        Me.combobox1.TabIndex = 30
        '
        'GoogleSearch_Txt
        '
        Me.GoogleSearch_Txt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GoogleSearch_Txt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoogleSearch_Txt.ForeColor = System.Drawing.Color.DarkGray
        Me.GoogleSearch_Txt.Location = New System.Drawing.Point(545, 7)
        Me.GoogleSearch_Txt.Name = "GoogleSearch_Txt"
        Me.GoogleSearch_Txt.Size = New System.Drawing.Size(152, 21)
        Me.GoogleSearch_Txt.TabIndex = 21
        Me.GoogleSearch_Txt.TabStop = False
        Me.GoogleSearch_Txt.Text = "Google Search"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(530, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(9, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "|"
        '
        'Address_AdrsPnlLbl
        '
        Me.Address_AdrsPnlLbl.AutoSize = True
        Me.Address_AdrsPnlLbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address_AdrsPnlLbl.Location = New System.Drawing.Point(6, 10)
        Me.Address_AdrsPnlLbl.Name = "Address_AdrsPnlLbl"
        Me.Address_AdrsPnlLbl.Size = New System.Drawing.Size(46, 13)
        Me.Address_AdrsPnlLbl.TabIndex = 24
        Me.Address_AdrsPnlLbl.Text = "Address"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 83)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(728, 392)
        Me.TabControl1.TabIndex = 25
        '
        'OpenNewWindowToolStripMenuItem1
        '
        Me.OpenNewWindowToolStripMenuItem1.Name = "OpenNewWindowToolStripMenuItem1"
        Me.OpenNewWindowToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.OpenNewWindowToolStripMenuItem1.Text = "Open New Window"
        '
        'OpenNewTabToolStripMenuItem1
        '
        Me.OpenNewTabToolStripMenuItem1.Name = "OpenNewTabToolStripMenuItem1"
        Me.OpenNewTabToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.OpenNewTabToolStripMenuItem1.Text = "Open New Tab"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(173, 6)
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(173, 6)
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.SaveAsToolStripMenuItem1.Text = "Save As"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(173, 6)
        '
        'ViewSourceToolStripMenuItem1
        '
        Me.ViewSourceToolStripMenuItem1.Name = "ViewSourceToolStripMenuItem1"
        Me.ViewSourceToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.ViewSourceToolStripMenuItem1.Text = "View Source"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenNewWindowToolStripMenuItem1, Me.OpenNewTabToolStripMenuItem1, Me.ToolStripSeparator35, Me.CopyToolStripMenuItem1, Me.SelectAllToolStripMenuItem1, Me.ToolStripSeparator36, Me.SaveAsToolStripMenuItem1, Me.PrintToolStripMenuItem1, Me.ToolStripSeparator37, Me.ViewSourceToolStripMenuItem1, Me.ToolStripSeparator38, Me.ReloadToolStripMenuItem, Me.BackToolStripMenuItem1, Me.ToolStripSeparator41, Me.OpenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(177, 254)
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(173, 6)
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ReloadToolStripMenuItem.Text = "Reload"
        '
        'BackToolStripMenuItem1
        '
        Me.BackToolStripMenuItem1.Name = "BackToolStripMenuItem1"
        Me.BackToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.BackToolStripMenuItem1.Text = "Back"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(173, 6)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 497)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.AddressBar_Pnl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Text = "Blue Browser"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.AddressBar_Pnl.ResumeLayout(False)
        Me.AddressBar_Pnl.PerformLayout()
        CType(Me.Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
