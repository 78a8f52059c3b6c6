Imports System.ComponentModel
Imports System.Reflection

' The main window: its start, tabs, menus, toolbars and address bar.
Public Class BrowserTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own new Form1, so tab counts and toolbar states never carry over from
    ''' another test.
    ''' </summary>
    Private ReadOnly f As New Form1

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Address lists and history are appended in order, so the last item is the newest. The list
    ''' needs at least one item.
    ''' </summary>
    Private Function Last(ByVal list As IList) As Object
        Return list(list.Count - 1)
    End Function

    <Fact>
    Public Sub StartOpensOneTabWithTheBrowserOnTheStartPage()
        Assert.Equal(1, f.TabControl1.TabCount)
        ' The first tab's browser is the control at Controls.Item(0), the one that Form3 and Form6
        ' cast to WebBrowser.
        Assert.Same(f.browser, f.TabControl1.SelectedTab.Controls.Item(0))
        Assert.Equal("http://www.start-portal.example/", f.combobox1.Text)
    End Sub

    <Fact>
    Public Sub ProgressBarShowsLoadingWithinItsRange()
        Raise(f.browser, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(30, 100))
        Assert.Equal(100, f.ToolStripProgressBar1.Maximum)
        Assert.Equal(30, f.ToolStripProgressBar1.Value)
        ' The progress value is clamped to 0..Maximum: -1 becomes 0, and 500 against a maximum of
        ' 100 becomes 100.
        Raise(f.browser, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(-1, 100))
        Assert.Equal(0, f.ToolStripProgressBar1.Value)
        Raise(f.browser, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(500, 100))
        Assert.Equal(100, f.ToolStripProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub DoneNamesTheTabAndOnlyTheSelectedTabSetsAddressAndTitle()
        Raise(f.browser, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("http://www.loaded.example/")))
        Assert.Equal(f.browser.DocumentTitle, f.TabControl1.TabPages(0).Text)
        Assert.Equal("http://www.loaded.example/", f.combobox1.Text)
        ' The window title is the page title with "- Blue Browser" appended and no space before
        ' it.
        Assert.Equal(f.browser.DocumentTitle & "- Blue Browser", f.Text)
        f.OpenNewTabToolStripMenuItem.PerformClick()
        ' f.browser is still the first tab's browser, which is no longer selected. Its completion
        ' must leave the new tab's start page in the address bar.
        Raise(f.browser, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("http://www.other.example/")))
        Assert.Equal("http://www.start-portal.example/", f.combobox1.Text)
    End Sub

    <Fact>
    Public Sub NewWindowOpensInANewTabInstead()
        Dim e As New CancelEventArgs
        ' Cancel must be set so that the page opens no popup window; the page goes to a second
        ' tab, which becomes selected.
        Raise(f.browser, "OnNewWindow", e)
        Assert.True(e.Cancel)
        Assert.Equal(2, f.TabControl1.TabCount)
        Assert.Equal(1, f.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub NewTabFromFileAndPageMenus()
        f.OpenNewTabToolStripMenuItem.PerformClick()
        f.OpenNewTabToolStripMenuItem1.PerformClick()
        Assert.Equal(3, f.TabControl1.TabCount)
        Assert.Equal(2, f.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CloseCurrentTabKeepsTheNextNewTabSelectedAndTheLastTab()
        ' After open, close, open there are 2 tabs with the second selected. Closing twice more
        ' removes one tab, and the last close is refused, leaving 1.
        f.OpenNewTabToolStripMenuItem.PerformClick()
        f.CloseCurrenTabToolStripMenuItem.PerformClick()
        f.OpenNewTabToolStripMenuItem.PerformClick()
        Assert.Equal(2, f.TabControl1.TabCount)
        Assert.Equal(1, f.TabControl1.SelectedIndex)
        f.CloseCurrenTabToolStripMenuItem.PerformClick()
        f.CloseCurrenTabToolStripMenuItem.PerformClick()
        Assert.Equal(1, f.TabControl1.TabCount)
    End Sub

    <Fact>
    Public Sub OpenNewWindowShowsASecondWindowToTheRight()
        For Each item As ToolStripMenuItem In {f.OpenNewWindowToolStripMenuItem, f.OpenNewWindowToolStripMenuItem1}
            item.PerformClick()
            ' The newest open Form1 is the one just made; it is placed 20 pixels right of f and
            ' disposed, so no window outlives the loop.
            Dim w As Form1 = Application.OpenForms.OfType(Of Form1).Last
            Assert.NotSame(f, w)
            Assert.Equal(f.Left + 20, w.Left)
            w.Dispose()
        Next
    End Sub

    ' Hidden from the View menu, shown from the menu bar's context menu: both items stay in step.
    Private Sub AssertToggles(ByVal viewItem As ToolStripMenuItem, ByVal contextItem As ToolStripMenuItem, ByVal bar As Control)
        ' The View item hides the bar and the context item shows it again. Both items' Checked
        ' must follow the bar's visibility both times.
        viewItem.PerformClick()
        Assert.False(bar.Visible)
        Assert.False(viewItem.Checked Or contextItem.Checked)
        contextItem.PerformClick()
        Assert.True(bar.Visible)
        Assert.True(viewItem.Checked And contextItem.Checked)
    End Sub

    <Fact>
    Public Sub ToolbarTogglesFromViewMenuAndContextMenu()
        AssertToggles(f.AddressToolbarToolStripMenuItem, f.AddressToolbarToolStripMenuItem1, f.AddressBar_Pnl)
        AssertToggles(f.MenuToolbarToolStripMenuItem, f.MenuToolbarToolStripMenuItem1, f.MenuStrip1)
        AssertToggles(f.StatusToolbarToolStripMenuItem, f.StatusStripToolStripMenuItem, f.StatusStrip1)
        AssertToggles(f.NavigationToolbarToolStripMenuItem, f.NavigationToolbarToolStripMenuItem1, f.ToolStrip1)
    End Sub

    ' Leaving full screen is not tested: with no window manager, Xvfb never reports the window as
    ' maximized, so the second click takes the entering branch again.
    <Fact>
    Public Sub FullScreenHidesBorderAndNavigationBar()
        f.FullScreenExitFullScreenToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
        Assert.True(f.TopMost)
        Assert.False(f.ToolStrip1.Visible)
    End Sub

    <Fact>
    Public Sub ViewSourceOpensThePageSourceWindow()
        ' Both menu items open a modal window titled "Page Source", which ClickWith answers by
        ' reading the title and closing it.
        For Each item As ToolStripMenuItem In {f.ViewSourceToolStripMenuItem, f.ViewSourceToolStripMenuItem1}
            Dim title As String = Nothing
            ClickWith(Sub() item.PerformClick(), Sub(d)
                                                     title = d.Text
                                                     d.Close()
                                                 End Sub)
            Assert.Equal("Page Source", title)
        Next
    End Sub

    ' Before any page has loaded the tab has no document to paste into, select or print: the
    ' window must keep running.
    <Fact>
    Public Sub PasteSelectAllAndPrintOnATabWithNoPageKeepTheWindow()
        For Each item As ToolStripItem In {f.PasteToolStripMenuItem, f.SelectAllToolStripMenuItem, f.SelectAllToolStripMenuItem1, f.ToolStripButton5}
            ' Any exception from a handler would fail the test here. Passing means each command
            ' returned, and the single tab is still there.
            item.PerformClick()
        Next
        Assert.Equal(1, f.TabControl1.TabCount)
    End Sub

    ' A shortcut bound to two commands reaches only one: Ctrl+X must cut, not close the program.
    <Fact>
    Public Sub EachMenuShortcutRunsOneCommand()
        ' Only the items directly under each top menu are gathered. If two items shared, say,
        ' Ctrl+X, the list would hold 2 entries and the distinct set 1, and the check would fail.
        Dim shortcuts As List(Of Keys) = f.MenuStrip1.Items.OfType(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripMenuItem)).Select(Function(i) i.ShortcutKeys).Where(Function(k) k <> Keys.None).ToList
        Assert.Equal(shortcuts.Count, shortcuts.Distinct.Count)
    End Sub

    <Fact>
    Public Sub EveryFennolioItemOpensItsOwnSiteInANewTabAndRecordsIt()
        Dim seen As New List(Of String)
        For Each item As ToolStripMenuItem In f.FennolioToolStripMenuItem.DropDownItems.OfType(Of ToolStripMenuItem)
            Dim tabs As Integer = f.TabControl1.TabCount
            item.PerformClick()
            ' Each Fennolio item appends a tab at the end and selects it. Its address must be new
            ' among the items, and it is appended to both the address bar's list and vbhistory.
            ' There are 16 items.
            Assert.Equal(tabs + 1, f.TabControl1.TabCount)
            Assert.Equal(tabs, f.TabControl1.SelectedIndex)
            Assert.DoesNotContain(f.combobox1.Text, seen)
            Assert.Equal(f.combobox1.Text, Last(f.combobox1.Items))
            Assert.Equal(f.combobox1.Text, Last(Settings.vbhistory))
            seen.Add(f.combobox1.Text)
        Next
        Assert.Equal(16, seen.Count)
    End Sub

    <Fact>
    Public Sub GoOnATabWithNoPageRecordsNothing()
        Dim count As Integer = Settings.vbhistory.Count
        f.combobox1.Text = "http://www.go.example/"
        ' Go on a tab that has loaded no page adds nothing to the history.
        f.Go_Btn.PerformClick()
        Assert.Equal(count, Settings.vbhistory.Count)
    End Sub

    <Fact>
    Public Sub EnterAndCtrlEnterRecordTheAddressNavigatedTo()
        f.combobox1.Text = "http://www.typed.example/"
        Raise(f.combobox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("http://www.typed.example/", Last(f.combobox1.Items))
        Assert.Equal("http://www.typed.example/", Last(Settings.vbhistory))
        f.combobox1.Text = "NAME"
        Raise(f.combobox1, "OnKeyDown", New KeyEventArgs(Keys.Enter Or Keys.Control))
        Assert.Equal("http://www.NAME.com", f.combobox1.Text)
        Assert.Equal("http://www.NAME.com", Last(f.combobox1.Items))
        Assert.Equal("http://www.NAME.com", Last(Settings.vbhistory))
        Dim count As Integer = Settings.vbhistory.Count
        f.combobox1.Text = ""
        Raise(f.combobox1, "OnKeyDown", New KeyEventArgs(Keys.Enter Or Keys.Control))
        Assert.Equal("", f.combobox1.Text)
        Assert.Equal(count, Settings.vbhistory.Count)
    End Sub

    <Fact>
    Public Sub AltInTheAddressBarShowsTheHiddenMenuToolbar()
        ' The menu bar is hidden first, so the Alt key is what must bring it back.
        f.MenuToolbarToolStripMenuItem.PerformClick()
        Assert.False(f.MenuStrip1.Visible)
        ' WM_SYSKEYDOWN for the Alt key, previewed by the window before the address bar
        Dim m As Message = Message.Create(f.combobox1.Handle, &H104, New IntPtr(Keys.Menu), IntPtr.Zero)
        ' ProcessKeyMessage is protected, so it is called by reflection; it lets the parent window
        ' preview the key before the address bar handles it.
        GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.combobox1, New Object() {m})
        Assert.True(f.MenuStrip1.Visible)
        ' Showing the bar by Alt must also set both the View item and the context item as checked.
        Assert.True(f.MenuToolbarToolStripMenuItem.Checked And f.MenuToolbarToolStripMenuItem1.Checked)
    End Sub
End Class
