Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Functions and subroutines"

#Region "File"

    'File Menu
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            ' Every tab command assumes the browser is the first control on the selected tab. The
            ' Try swallows the exception raised when no tab is selected or that control is not a
            ' WebBrowser.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPrintDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' End skips the shutdown that saves the settings, so they are saved here.
        My.Settings.Save()
        End
    End Sub

#End Region

#Region "Edit"

    'Edit Menu
    Private Sub OpenNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenNewWindowToolStripMenuItem.Click
        Try
            ' A separate Form1 instance with its own tabs and state; closing it does not close
            ' this one.
            Dim frm As Form1 = New Form1 'create new instance of Form1
            're-size, re-position
            frm.Height = Me.Height
            frm.Width = Me.Width
            ' Offset by 20 pixels so the copy does not sit exactly on top of this window. A window
            ' at Left 100 opens its copy at Left 120.
            frm.StartPosition = FormStartPosition.Manual
            frm.Left = Me.Left + 20
            frm.Top = Me.Top
            frm.Show() 'show it
        Catch ex As Exception
        End Try
    End Sub

    'Edit Menu
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Try
            ' Document is Nothing before any page has loaded, and that case lands in the Catch.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("Cut", False, vbNull) 'cut selected content
        Catch ex As Exception 'no active document
        End Try
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Try
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("Copy", False, vbNull) 'copy selected content
        Catch ex As Exception 'no active document
        End Try
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Try
            ' Has an effect only where the page has a focused, editable element to receive the
            ' clipboard content.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("Paste", False, vbNull) 'paste copied/cut contents
        Catch ex As Exception 'no active document
        End Try


    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            ' True lets the browser show its own UI for the command. A selection now exists, so Copy
            ' is enabled.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("SelectAll", True, vbNull) 'selects all the contents
            CopyToolStripMenuItem.Enabled = True
        Catch ex As Exception 'no active document
        End Try


    End Sub

#End Region

#Region "View"

    'View Menu
    Private Sub AddressToolbarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressToolbarToolStripMenuItem.Click
        Try
            ' Checked is the only record of the toolbar's state, and each toggle can be reached
            ' from two menu items. Both handlers set both items so that either one reads the same
            ' value next time.
            If AddressToolbarToolStripMenuItem.Checked = False Then
                AddressBar_Pnl.Visible = True
                AddressToolbarToolStripMenuItem.Checked = True
                AddressToolbarToolStripMenuItem1.Checked = True
            Else
                AddressBar_Pnl.Visible = False
                AddressToolbarToolStripMenuItem.Checked = False
                AddressToolbarToolStripMenuItem1.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try
    End Sub
    Private Sub MenuToolbarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolbarToolStripMenuItem.Click
        Try
            If MenuToolbarToolStripMenuItem.Checked = False Then
                MenuStrip1.Visible = True
                MenuToolbarToolStripMenuItem.Checked = True
                MenuToolbarToolStripMenuItem1.Checked = True
            Else
                MenuStrip1.Visible = False
                MenuToolbarToolStripMenuItem.Checked = False
                MenuToolbarToolStripMenuItem1.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try
    End Sub
    Private Sub StatusToolbarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusToolbarToolStripMenuItem.Click
        Try
            If StatusToolbarToolStripMenuItem.Checked = False Then
                StatusStrip1.Visible = True
                StatusToolbarToolStripMenuItem.Checked = True
                StatusStripToolStripMenuItem.Checked = True
            Else
                StatusStrip1.Visible = False
                StatusToolbarToolStripMenuItem.Checked = False
                StatusStripToolStripMenuItem.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try
    End Sub
    Private Sub NavigationToolbarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigationToolbarToolStripMenuItem.Click
        Try
            If NavigationToolbarToolStripMenuItem.Checked = False Then
                ToolStrip1.Visible = True
                NavigationToolbarToolStripMenuItem.Checked = True
                NavigationToolbarToolStripMenuItem1.Checked = True
            Else
                ToolStrip1.Visible = False
                NavigationToolbarToolStripMenuItem.Checked = False
                NavigationToolbarToolStripMenuItem1.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try
    End Sub

#Region "History module"
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Refresh()


    End Sub
    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Stop()


    End Sub
    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        ' GoBack and GoForward return False and do nothing when history has no page in that
        ' direction; the result is ignored.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoBack()


    End Sub
    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoForward()


    End Sub
    Private Sub GoHomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoHomeToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoHome()


    End Sub

#End Region

    Private Sub ViewSourceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewSourceToolStripMenuItem.Click
        ' Read once, before the window is built, so the dialog shows a snapshot that does not
        ' follow later navigation in the tab.
        Dim sourceCode As String = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).DocumentText 'get page source
        Dim viewSource As New Form 'set up form
        Dim displaySource As New TextBox 'set up textbox

        'form properties
        With viewSource
            .Size = New Size(600, 425)
            .StartPosition = FormStartPosition.CenterScreen
            .ShowIcon = False
            .ShowInTaskbar = False
            .Text = "Page Source"
            .Controls.Add(displaySource)
        End With

        'textbox
        With displaySource
            .Multiline = True
            .ReadOnly = True
            .Dock = DockStyle.Fill
            .Text = sourceCode
        End With

        ' ShowDialog blocks this form until the source window closes, so only one source window
        ' can be open from it at a time. A closed dialog is not disposed by itself.
        viewSource.ShowDialog() 'show form
        viewSource.Dispose()
   



    End Sub

#Region "Zoom"

    'Zoom
    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        ' Any failure, such as no selected tab, no ActiveX instance or no document yet, silently
        ' skips the remaining lines. A zoom request can then have no effect and show no message.
        On Error Resume Next

        ' Declared without a type, so ExecWB is resolved by late binding at run time, which
        ' compiles only with Option Strict Off.
        Dim OLEobj
        OLEobj = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ActiveXInstance 'underlying ActiveX object
        ' The third argument is the zoom percentage: 75 shows the page at three quarters of normal
        ' size. DONTPROMPTUSER applies it without a dialog.
        OLEobj.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 75, DBNull.Value) 'zoom level = 75


    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem3.Click
        On Error Resume Next
        Dim OLEobj
        OLEobj = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ActiveXInstance 'underlying ActiveX object
        OLEobj.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 100, DBNull.Value) 'zoom level = 100


    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem4.Click
        On Error Resume Next

        Dim OLEobj
        OLEobj = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ActiveXInstance 'underlying ActiveX object
        OLEobj.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 125, DBNull.Value) 'zoom level = 125


    End Sub
    Private Sub ToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem5.Click
        On Error Resume Next

        Dim OLEobj
        OLEobj = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ActiveXInstance 'underlying ActiveX object
        OLEobj.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_DONTPROMPTUSER, 150, DBNull.Value) 'zoom level = 150


    End Sub

#End Region

    Private Sub FullScreenExitFullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenExitFullScreenToolStripMenuItem.Click
        'switching to full screen
        If Not (Me.FormBorderStyle = FormBorderStyle.None And Me.WindowState = FormWindowState.Maximized) Then
            Me.FormBorderStyle = FormBorderStyle.None
            Me.WindowState = FormWindowState.Maximized
            ' TopMost keeps the borderless window above other windows while in full screen.
            Me.TopMost = True
            ToolStrip1.Visible = False
            'exiting full screen
        Else
            ' Restores the window state before the border, reversing the entry steps. ToolStrip1
            ' is always shown on exit, whatever its state was before full screen.
            Me.WindowState = FormWindowState.Normal
            Me.FormBorderStyle = FormBorderStyle.Sizable
            Me.TopMost = False
            ToolStrip1.Visible = True
        End If


    End Sub

    'Properties
    Private Sub WebsitePropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsitePropertiesToolStripMenuItem.Click
        Try
            ' Shows the browser's own properties dialog for the current page; any failure is
            ' ignored.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPropertiesDialog()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#End Region

    Private Sub AddressToolbarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressToolbarToolStripMenuItem1.Click
        Try
            If AddressToolbarToolStripMenuItem1.Checked = False Then
                AddressBar_Pnl.Visible = True
                AddressToolbarToolStripMenuItem.Checked = True
                AddressToolbarToolStripMenuItem1.Checked = True
            Else
                AddressBar_Pnl.Visible = False
                AddressToolbarToolStripMenuItem.Checked = False
                AddressToolbarToolStripMenuItem1.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try
    End Sub
    Private Sub MenuToolbarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolbarToolStripMenuItem1.Click
        Try
            If MenuToolbarToolStripMenuItem1.Checked = False Then
                MenuStrip1.Visible = True
                MenuToolbarToolStripMenuItem.Checked = True
                MenuToolbarToolStripMenuItem1.Checked = True
            Else
                MenuStrip1.Visible = False
                MenuToolbarToolStripMenuItem.Checked = False
                MenuToolbarToolStripMenuItem1.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try

    End Sub
    Private Sub StatusStripToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusStripToolStripMenuItem.Click
        Try
            ' Both status handlers read StatusToolbarToolStripMenuItem, not the item that was
            ' clicked. This works only while both items are kept in step, as every branch here
            ' does.
            If StatusToolbarToolStripMenuItem.Checked = False Then
                StatusStrip1.Visible = True
                StatusToolbarToolStripMenuItem.Checked = True
                StatusStripToolStripMenuItem.Checked = True
            Else
                StatusStrip1.Visible = False
                StatusToolbarToolStripMenuItem.Checked = False
                StatusStripToolStripMenuItem.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try

    End Sub
    Private Sub NavigationToolbarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigationToolbarToolStripMenuItem1.Click
        Try
            If NavigationToolbarToolStripMenuItem1.Checked = False Then
                ToolStrip1.Visible = True
                NavigationToolbarToolStripMenuItem.Checked = True
                NavigationToolbarToolStripMenuItem1.Checked = True
            Else
                ToolStrip1.Visible = False
                NavigationToolbarToolStripMenuItem.Checked = False
                NavigationToolbarToolStripMenuItem1.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & "error")
        End Try

    End Sub
    Private Sub AddToBookmarkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToBookmarkToolStripMenuItem.Click
        ' url here is the class-level field, not a local, and carries the address bar text at the
        ' moment the dialog opens.
        url = combobox1.Text
        ' Form5 and Form3 open as modal default instances, so this window waits until they close.
        Form5.ShowDialog()
    End Sub
    Private Sub BookmarkManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookmarkManagerToolStripMenuItem.Click
        Form3.ShowDialog()
    End Sub
    Private Sub ViewHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHistoryToolStripMenuItem.Click
        ' Modeless default instance: choosing this again while it is open reuses the same window
        ' instead of opening a second one.
        Form6.Show()
    End Sub
    ''' <summary>
    ''' Opens a preset site in a new tab: add a page, attach a fresh browser, point the address bar
    ''' at the site, then record it in history. The handlers below repeat these steps with other
    ''' addresses.
    ''' </summary>
    Private Sub PagosEfectivoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagosEfectivoToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        ' The Integer 1 is converted to the string key "1", so every page added this way shares
        ' the same key. The caption the user sees is "New Page".
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        ' The new page is always appended last, so this selects it only while nextTab is one more
        ' than the tab count before the add. With 2 tabs open, nextTab must be 3: the new tab gets
        ' index 2, and nextTab then becomes 4.
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        ' Every browser created this way gets the same Name, so looking a control up by name
        ' cannot tell tabs apart.
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        ' Handlers are attached after the browser is on the page. Every tab's browser reports to
        ' the same loading and Done methods, with the raising browser as sender.
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        ' Keeps nextTab one ahead of the tab count for the next new tab. Any code that adds or
        ' removes tab pages has to move nextTab in step, or SelectTab lands on the wrong page or an
        ' index out of range.
        nextTab = nextTab + 1


        'open home page

        Dim url As String = "http://www.payportal.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        ' Replaces the built-in browser menu, switched off just above, with the form's own
        ' ContextMenuStrip1, which all tabs share.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.payportal.example/") 'open home page
        Dim Address = "http://www.payportal.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        ' Each visit adds the address again, so repeated visits leave duplicate entries in both
        ' the drop-down and the saved vbhistory list.
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file

    End Sub


    ''' <summary>
    ''' Same sequence as the handler above with a different preset address. A change to tab or
    ''' history handling must be made in every copy.
    ''' </summary>
    Private Sub TheNewYorkPressToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheNewYorkPressToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.citynews.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.citynews.example/") 'open home page
        Dim Address = "http://www.citynews.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file

    End Sub

    Private Sub FennolioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FennolioToolStripMenuItem1.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.homesite.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.homesite.example/") 'open home page
        Dim Address = "http://www.homesite.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file
    End Sub

    Private Sub VelmevikBankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VelmevikBankToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.bankingsite.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.bankingsite.example/") 'open home page
        Dim Address = "http://www.bankingsite.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file
    End Sub

    Private Sub AZUPressToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AZUPressToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.publisher.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.publisher.example/") 'open home page
        Dim Address = "http://www.publisher.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file
    End Sub
    Private Sub BibliotecaGardavexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BibliotecaGardavexToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.library.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.library.example/") 'open home page
        Dim Address = "http://www.library.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file
    End Sub

    Private Sub BlueBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueBrowserToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.productsite.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.productsite.example/") 'open home page
        Dim Address = "http://www.productsite.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file
    End Sub

    Private Sub BookJugglingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookJugglingToolStripMenuItem.Click
        Picture.Image = Nothing
        Dim WebBrowser As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page") 'add new tab page
        TabControl1.SelectTab(nextTab - 1) 'go to new tab page
        WebBrowser.Name = "Blue Browser"
        WebBrowser.Dock = DockStyle.Fill 'dock new instance of WebBrowser on page
        ' dynamically create controls in collections!!!
        TabControl1.SelectedTab.Controls.Add(WebBrowser) 'add it to tab page
        AddHandler WebBrowser.ProgressChanged, AddressOf loading
        AddHandler WebBrowser.DocumentCompleted, AddressOf Done
        nextTab = nextTab + 1


        Dim url As String = "http://www.readingclub.example/"
        'togoto address textbox
        combobox1.Text = url
        'hide context menu
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.readingclub.example/") 'open home page
        Dim Address = "http://www.readingclub.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Address) 'Open link
        combobox1.Text = Address 'set Address bar URL
        combobox1.Items.Add(Address) 'add Address to saved History list
        My.Settings.vbhistory.Add(Address) 'add Address to saved History file
    End Sub
End Class
