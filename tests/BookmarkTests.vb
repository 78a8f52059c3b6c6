' The bookmark and history windows, opened from the main window's menus. They read the main
' window as the default instance Form1, so these tests drive that instance.
Public Class BookmarkTests
    Implements IDisposable

    ''' <summary>
    ''' Form3, Form5 and Form6 read and write the default instance Form1 (its combobox1, url and
    ''' TabControl1), so the tests must drive that same object and not a New Form1.
    ''' </summary>
    Private ReadOnly f As Form1 = WindowsApplication1.My.MyProject.Forms.Form1

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the default instance lets the next access to My.MyProject.Forms.Form1 build a
        ' fresh window, so each test starts from a new main window.
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AddToBookmarkSavesTheAddressBarTextAndRefusesAnEmptyOne()
        ' The saved bookmarks are shared by every test in the run, so each check is made against
        ' the count taken here, not against a fixed number.
        Dim count As Integer = Settings.bookmarks.Count
        f.combobox1.Text = ""
        Dim refused, stayedOpen As Boolean
        ' With an empty address, Add only shows a message box and keeps the dialog open. refused
        ' holds only if the inner modal window is something other than the Form5 itself. Cancel
        ' then closes without adding.
        ClickWith(Sub() f.AddToBookmarkToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim add As Form5 = CType(d, Form5)
                      ClickWith(Sub() add.Button1.PerformClick(), Sub(box)
                                                                      refused = box IsNot add
                                                                      box.Close()
                                                                  End Sub)
                      stayedOpen = add.Visible
                      add.Button2.PerformClick()
                  End Sub)
        Assert.True(refused)
        Assert.True(stayedOpen)
        Assert.Equal(count, Settings.bookmarks.Count)

        f.combobox1.Text = "http://www.marked.example/"
        Dim shown As String = Nothing
        ClickWith(Sub() f.AddToBookmarkToolStripMenuItem.PerformClick(),
                  Sub(d)
                      shown = CType(d, Form5).TextBox1.Text
                      CType(d, Form5).Button1.PerformClick()
                  End Sub)
        Assert.Equal("http://www.marked.example/", shown)
        Assert.Equal(count + 1, Settings.bookmarks.Count)
        ' Add appends to the end, so the new bookmark sits at the old count.
        Assert.Equal("http://www.marked.example/", Settings.bookmarks(count))
    End Sub

    <Fact>
    Public Sub BookmarkManagerListsOpensAndDeletes()
        Dim address As String = "http://www.kept.example/"
        ' The bookmark is saved before the manager opens because Form3 fills its list only when it
        ' loads.
        Settings.bookmarks.Add(address)
        Dim count As Integer = Settings.bookmarks.Count
        Dim listed As Boolean
        ClickWith(Sub() f.BookmarkManagerToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim m As Form3 = CType(d, Form3)
                      listed = m.ListBox1.Items.Contains(address)
                      m.ListBox1.SelectedItem = address
                      ' Open navigates the selected tab and does not make a new one, so one tab
                      ' remains.
                      m.Button1.PerformClick()
                  End Sub)
        Assert.True(listed)
        Assert.Equal(address, f.combobox1.Text)
        Assert.Equal(1, f.TabControl1.TabCount)

        Dim stillListed As Boolean
        ClickWith(Sub() f.BookmarkManagerToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim m As Form3 = CType(d, Form3)
                      ' The first Delete comes with nothing selected (SelectedIndex -1) and must
                      ' remove nothing. The second removes the same index from the list and the
                      ' settings, so the count drops by exactly one.
                      m.Button2.PerformClick()
                      m.ListBox1.SelectedItem = address
                      m.Button2.PerformClick()
                      stillListed = m.ListBox1.Items.Contains(address)
                      ' Delete leaves the manager open, so the test closes it.
                      m.Close()
                  End Sub)
        Assert.False(stillListed)
        Assert.Equal(count - 1, Settings.bookmarks.Count)
        Assert.DoesNotContain(address, Settings.bookmarks.Cast(Of String))
    End Sub

    <Fact>
    Public Sub ViewHistoryListsThePresetSitesAndOpensOne()
        ' Each visit is appended to vbhistory, so the two sites opened here are its last two
        ' entries. The history window is reached through its default instance, without ClickWith.
        f.FennolioToolStripMenuItem1.PerformClick()
        f.NoticisToolStripMenuItem.PerformClick()
        f.ViewHistoryToolStripMenuItem.PerformClick()
        Dim h As Form6 = WindowsApplication1.My.MyProject.Forms.Form6
        Dim n As Integer = h.ListBox1.Items.Count
        Assert.Equal("http://www.homesite.example/", h.ListBox1.Items(n - 2))
        Assert.Equal("http://www.letters-weekly.example/", h.ListBox1.Items(n - 1))
        h.ListBox1.SelectedIndex = n - 2
        h.Button1.PerformClick()
        Assert.Equal("http://www.homesite.example/", f.combobox1.Text)
        Assert.False(h.Visible)
    End Sub
End Class
