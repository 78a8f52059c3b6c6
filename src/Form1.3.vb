' Runs a tabbed web browser window in which each tab page holds one WebBrowser docked to fill it,
' and the commands reach the selected tab's browser by casting that page's first child control to
' WebBrowser. Form1_Load, the new-tab command and the site menu items each add a tab, select it
' through the nextTab counter, attach the shared loading and Done handlers and start a navigation,
' so nextTab has to stay one above the tab count as tabs are added and closed. Addresses from the
' site menu items and the address box are appended to My.Settings.vbhistory, which Form1_Load
' creates when it is missing, before any handler can add to it. Switching tabs copies the
' browser's address and title into the address box and window caption and fetches the host's
' favicon into Picture, which most navigation commands clear first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' With no explicit values the members take 0 through 3 in declaration order, so reordering
    ''' them changes the number each option passes as.
    ''' </summary>
    Private Enum ExecOpt
        OLECMDEXECOPT_DODEFAULT
        OLECMDEXECOPT_PROMPTUSER
        OLECMDEXECOPT_DONTPROMPTUSER
        OLECMDEXECOPT_SHOWHELP
    End Enum

    ''' <summary>
    ''' The one member is fixed at 63; a member declared after it without a value would take 64.
    ''' </summary>
    Private Enum Exec
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum

    ''' <summary>
    ''' Clears the favicon, builds a browser in a new tab wired to the shared progress and
    ''' completion handlers, and loads one fixed site, listing it in the address box and the saved
    ''' history. Unlike OpenNewTabToolStripMenuItem1_Click it attaches no NewWindow handler, so a
    ''' link from this tab that asks for a new window is not turned into a tab.
    ''' </summary>
    Private Sub DiccionarioGardavexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiccionarioGardavexToolStripMenuItem.Click
        ' The favicon shown belongs to the tab being left, and the new tab fetches none here.
        Picture.Image = Nothing

        Dim m As New WebBrowser

        ' The Integer 1 fills the string key parameter, so every tab gets the key "1", and the
        ' caption stays "New Page" until Done sets the page title.
        TabControl1.TabPages.Add(1, "New Page")
        ' The new page lands at index Count - 1, so this selects it only while nextTab equals the
        ' tab count after Add. Example: with 2 tabs, Add makes 3 and the new tab is index 2, so
        ' nextTab must be 3 here and becomes 4. An index past the last tab throws.
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        ' The browser must be the page's first child, because every command, Done and Timer1 read
        ' it with Controls.Item(0). SelectTab above already changed the tab before this Add, so
        ' the lookup in TabControl1_SelectedIndexChanged finds no control, throws inside its Try,
        ' and no favicon is loaded for the new tab.
        TabControl1.SelectedTab.Controls.Add(m)


        ' All browsers share the one progress bar, so a background tab still loading also moves
        ' it.
        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        ' Keeps nextTab one above the tab count for the next new tab. Removing a tab without
        ' lowering it shifts every later SelectTab.
        nextTab += 1

        combobox1.Text = "http://www.lexicon-site.example/"
        ' Turning off the built-in menu lets right-click show ContextMenuStrip1, whose Open item
        ' reads this browser's StatusText.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.lexicon-site.example/")

        Dim url As String = "http://www.lexicon-site.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        ' Items.Add does not check for repeats, so opening the same site twice lists it twice.
        combobox1.Items.Add(url)

        ' vbhistory must already exist, which Form1_Load ensures; the call throws if it is
        ' Nothing.
        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub DigitalBooksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalBooksToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://www.reading-shop.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.reading-shop.example/")

        Dim url As String = "http://www.reading-shop.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub ElDiarioDeNewYorkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElDiarioDeNewYorkToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://morning-paper.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://morning-paper.example/")

        Dim url As String = "http://morning-paper.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub ElImpericalDiarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElImpericalDiarioToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://www.evening-paper.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.evening-paper.example/")

        Dim url As String = "http://www.evening-paper.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub IDBMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDBMSToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://www.institute-org.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.institute-org.example/")

        Dim url As String = "http://www.institute-org.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub LoslibrosDigitalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoslibrosDigitalsToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://www.ereader-shelf.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.ereader-shelf.example/")

        Dim url As String = "http://www.ereader-shelf.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub NDNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NDNToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://www.headline-portal.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.headline-portal.example/")

        Dim url As String = "http://www.headline-portal.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Same steps as DiccionarioGardavexToolStripMenuItem_Click, with this handler's address.
    ''' </summary>
    Private Sub NoticisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoticisToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser

        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        nextTab += 1

        combobox1.Text = "http://www.letters-weekly.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.letters-weekly.example/")

        Dim url As String = "http://www.letters-weekly.example/"

        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
        combobox1.Text = url
        combobox1.Items.Add(url)

        My.Settings.vbhistory.Add(url)

    End Sub

    ''' <summary>
    ''' Loads whatever is typed in the address box into the selected tab; the typed address itself
    ''' is added to neither the drop-down list nor the history here.
    ''' </summary>
    Private Sub Go_Btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Go_Btn.Click
        Picture.Image = Nothing
        ' This is read before Navigate, so history records the page being left, when there is one.
        If CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Url IsNot Nothing Then
            My.Settings.vbhistory.Add(CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Url.ToString)
        End If
        ' The text goes to Navigate as typed, with no scheme added, unlike the Ctrl+Enter path in
        ' combobox1_KeyDown.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(Me.combobox1.Text)

    End Sub

    Private Sub Stop_Btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stop_Btn.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Stop()
    End Sub

    Private Sub combobox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles combobox1.KeyDown
        Dim url As String = combobox1.Text
        ' Plain Enter has no empty-text check, so an empty box is still passed to Navigate and
        ' added to both lists.
        If e.KeyCode = Keys.Enter And Not e.Control Then
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url)
            Me.combobox1.Items.Add(combobox1.Text)
            ' Navigate returns before the page loads, so history records the address navigated to.
            My.Settings.vbhistory.Add(url)
            Picture.Image = Nothing
        ElseIf e.KeyCode = Keys.Enter And e.Control Then
            If Not combobox1.Text = "" Then
                Dim url2 As String = "http://www." & combobox1.Text & ".com"
                combobox1.Text = url2
                CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(url2)
                Me.combobox1.Items.Add(url2)
                My.Settings.vbhistory.Add(url2)
                Picture.Image = Nothing
            End If
        End If
    End Sub

    Private Sub GoGoogle_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoGoogle_Btn.Click
        ' EscapeDataString percent-encodes the box text so spaces and separators stay inside the q
        ' value, for example "a b&c" becomes "a%20b%26c". The search is recorded in neither the
        ' list nor the history.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.google.com.pk/search?rlz=1C1SKPL_enPK448PK448&aq=f&gcx=c&sourceid=chrome&ie=UTF-8&q=" & Uri.EscapeDataString(Me.combobox1.Text))
    End Sub

    ''' <summary>
    ''' Opens a second Form1 of the same size, 20 pixels to the right of this one; its own
    ''' Form1_Load builds its first tab. Any failure is swallowed and no window appears.
    ''' </summary>
    Private Sub OpenNewWindowToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenNewWindowToolStripMenuItem1.Click
        Try
            Dim form As New Form1
            form.Height = Me.Height
            form.Width = Me.Width
            ' Manual start position is required, or the Left and Top set next would be ignored
            ' when the form is shown.
            form.StartPosition = FormStartPosition.Manual
            form.Left = Me.Left + 20
            form.Top = Me.Top
            form.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves both new-tab menu items and me_NewWindow; it ignores sender, so me_NewWindow can pass
    ''' the old browser. It does not add the start page to the history.
    ''' </summary>
    Private Sub OpenNewTabToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenNewTabToolStripMenuItem1.Click, OpenNewTabToolStripMenuItem.Click
        Picture.Image = Nothing

        Dim m As New WebBrowser
        TabControl1.TabPages.Add(1, "New Page")
        TabControl1.SelectTab(nextTab - 1)
        m.Name = "Blue Browser"
        m.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(m)


        AddHandler m.ProgressChanged, AddressOf loading
        AddHandler m.DocumentCompleted, AddressOf Done
        ' Only tabs made here and by Form1_Load redirect new-window requests, so links in those
        ' tabs keep opening further tabs through me_NewWindow.
        AddHandler m.NewWindow, AddressOf me_NewWindow
        nextTab += 1

        combobox1.Text = "http://www.start-portal.example/"
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).IsWebBrowserContextMenuEnabled = False
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ContextMenuStrip = Me.ContextMenuStrip1
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.start-portal.example/")
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        Try
            ' Document is Nothing before any page loads; the exception that follows is swallowed,
            ' so Copy then does nothing.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("Copy", False, vbNull)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        Try
            ' Because the enable step follows inside the Try, CopyToolStripMenuItem stays
            ' unchanged whenever the selection command throws.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Document.ExecCommand("SelectAll", True, vbNull)
            CopyToolStripMenuItem.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Serves two menu items; any failure of the dialog is swallowed.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem1.Click, SaveAsToolStripMenuItem.Click
        Try
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowSaveAsDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        Try
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPrintDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the current page's HTML in a modal read-only text window. Unlike the print and save
    ''' commands it has no Try, so a failure while reading the browser or building the window
    ''' propagates.
    ''' </summary>
    Private Sub ViewSourceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewSourceToolStripMenuItem1.Click
        ' DocumentText is read once up front; the window shows this copy and does not update if
        ' the page changes.
        Dim src As String = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).DocumentText
        Dim srcViewer As New Form, srcBox As New TextBox
        With srcViewer
            .Size = New Size(600, 425)
            .StartPosition = FormStartPosition.CenterScreen
            .ShowIcon = False
            .ShowInTaskbar = False
            .Text = "Page Source"
            .Controls.Add(srcBox)
        End With
        With srcBox
            .Multiline = True
            .ReadOnly = True
            .Dock = DockStyle.Fill
            .Text = src
        End With
        ' ShowDialog blocks until the window closes, and a form shown modally is not disposed on
        ' closing, hence the explicit Dispose afterwards.
        srcViewer.ShowDialog()
        srcViewer.Dispose()
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        ' Refresh reloads the selected tab only; other tabs are untouched.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Refresh()
    End Sub

    Private Sub BackToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem1.Click
        ' GoBack returns False and does nothing when the tab has no earlier page.
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoBack()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' On each tick the status bar copies the selected tab's status text, so switching tabs
        ' changes it at the next tick.
        Me.ToolStripStatusLabel1.Text = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).StatusText
    End Sub

    ''' <summary>
    ''' Back button: clears the favicon, then steps the selected tab back, with the same no-history
    ''' behavior as the menu item.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Picture.Image = Nothing
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoBack()
    End Sub

    ''' <summary>
    ''' Forward button; GoForward returns False without moving when there is no later page.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Picture.Image = Nothing
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).GoForward()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Refresh()
    End Sub

    ''' <summary>
    ''' Home button: loads the start page in the current tab without recording it in the list or
    ''' history.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Picture.Image = Nothing
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate("http://www.start-portal.example")
    End Sub

    ''' <summary>
    ''' Print button; the favicon is cleared even though the page does not change.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Picture.Image = Nothing
        Try
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPrintDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever the selected tab changes, including during SelectTab in the new-tab handlers,
    ''' before their browser is added.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            Picture.Image = Nothing

            ' Url is Nothing until the browser's first navigation, so ToString throws and the
            ' Catch skips the title and favicon steps.
            combobox1.Text = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Url.ToString
            Me.Text = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).DocumentTitle & "- Blue Browser"

            Dim _url As Uri
            ' The Uri constructor throws on text with no scheme, such as a search word left in the
            ' box, which the Catch also absorbs.
            _url = New Uri(Me.combobox1.Text)
            If _url.HostNameType = UriHostNameType.Dns Then
                Dim fav_url As String = "http://" & _url.Host & "/favicon.ico"
                Dim imgrequest As System.Net.WebRequest = System.Net.WebRequest.Create(fav_url)
                ' GetResponse blocks, so the tab switch waits on the UI thread until the icon
                ' request finishes or fails.
                ' The response is closed, even on a failure, so the host's connection is freed.
                Using response As System.Net.HttpWebResponse = imgrequest.GetResponse()
                    ' The body is copied because Image.FromStream needs its stream for as long
                    ' as the image is used.
                    Dim stream As New System.IO.MemoryStream
                    response.GetResponseStream().CopyTo(stream)
                    Dim image As System.Drawing.Image = System.Drawing.Image.FromStream(stream)
                    ' Visible is set only here and nothing shown hides it again; a tab with no
                    ' icon just shows the box with no image, since Image was cleared above.
                    Picture.Image = image
                    Picture.Visible = True
                End Using
            End If

        Catch ex As Exception

        End Try
    End Sub

    ' The window opens with the browser field in a first tab, with the same steps as Open New Tab.
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both collections are created before any handler appends to them, since Add on Nothing
        ' would throw.
        If My.Settings.vbhistory Is Nothing Then My.Settings.vbhistory = New System.Collections.Specialized.StringCollection
        If My.Settings.bookmarks Is Nothing Then My.Settings.bookmarks = New System.Collections.Specialized.StringCollection
        TabControl1.TabPages.Add(1, "New Page")
        ' This first SelectTab uses nextTab as it stands at load, so the counter's starting value
        ' must equal the tab count after this Add.
        TabControl1.SelectTab(nextTab - 1)
        ' Unlike the other tab builders, the first tab uses the form-level browser field instead
        ' of a new local browser.
        browser.Name = "Blue Browser"
        browser.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(browser)
        AddHandler browser.ProgressChanged, AddressOf loading
        AddHandler browser.DocumentCompleted, AddressOf Done
        AddHandler browser.NewWindow, AddressOf me_NewWindow
        nextTab += 1

        combobox1.Text = "http://www.start-portal.example/"
        browser.IsWebBrowserContextMenuEnabled = False
        browser.ContextMenuStrip = Me.ContextMenuStrip1
        browser.Navigate("http://www.start-portal.example/")
    End Sub

    ' Progress of the loading page; CurrentProgress is -1 when done, so it is kept within the bar.
    Private Sub loading(ByVal sender As Object, ByVal e As WebBrowserProgressChangedEventArgs)
        ' Maximum is set before Value so the clamp uses the new limit; CInt throws if
        ' MaximumProgress exceeds the Integer range. Example: progress -1 of 100 gives Min(-1,
        ' 100) = -1, then Max(0, -1) = 0.
        ToolStripProgressBar1.Maximum = CInt(e.MaximumProgress)
        ToolStripProgressBar1.Value = Math.Max(0, Math.Min(CInt(e.CurrentProgress), ToolStripProgressBar1.Maximum))
    End Sub

    ' The tab takes the page title; the address bar and window title follow the selected tab only.
    Private Sub Done(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
        ' Parent is the TabPage, whose Text is the tab caption, so each tab shows its own title
        ' whether or not it is selected.
        CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle
        ' A reference comparison, so a background tab finishing never overwrites the address box
        ' of the tab in view.
        If sender Is TabControl1.SelectedTab.Controls.Item(0) Then
            combobox1.Text = e.Url.ToString
            Me.Text = CType(sender, WebBrowser).DocumentTitle & "- Blue Browser"
        End If
    End Sub

    ' A link that asks for a new window opens in a new tab of this window; StatusText holds it.
    Private Sub me_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Cancelling stops the browser opening its own separate window.
        e.Cancel = True
        ' nav is a form-level field shared with OpenToolStripMenuItem_Click; it is read before the
        ' new tab exists, while StatusText still belongs to the browser whose link was clicked.
        nav = CType(sender, WebBrowser).StatusText
        ' The new tab starts loading the start page; the Navigate below replaces that load with
        ' the link address.
        OpenNewTabToolStripMenuItem1_Click(sender, e)
        combobox1.Text = nav
        CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(nav)
    End Sub

    ' The last tab stays: every command and Timer1 read the selected tab.
    Private Sub CloseCurrenTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseCurrenTabToolStripMenuItem.Click
        If TabControl1.TabCount > 1 Then
            TabControl1.TabPages.Remove(TabControl1.SelectedTab)
            ' Lowering the counter keeps it one above the tab count, so the next SelectTab lands
            ' on the newly added tab.
            nextTab -= 1
        End If
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        Try
            ' Any failure of the dialog, for example before a page loads, is swallowed.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPageSetupDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Try
            ' Failures are swallowed as in the page setup command.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).ShowPrintPreviewDialog()
        Catch ex As Exception
        End Try
    End Sub

    ' Opens the link under the pointer, which the status text holds, in the current tab.
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        nav = CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).StatusText
        ' An empty status text means no link is under the pointer, and nothing happens.
        If nav <> "" Then
            combobox1.Text = nav
            ' The link replaces the page in the current tab and is added to neither the drop-down
            ' list nor the history.
            CType(TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(nav)
        End If
    End Sub

    ' Alt shows a hidden menu toolbar again, the only way back once it is hidden.
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys.Menu is the Alt key. Both menu items are checked as well so their state matches the
        ' visible menu.
        If e.KeyCode = Keys.Menu Then
            MenuStrip1.Visible = True
            MenuToolbarToolStripMenuItem.Checked = True
            MenuToolbarToolStripMenuItem1.Checked = True
        End If
    End Sub

End Class
