Public Class Form3

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ListBox1.Items.Clear()
        For Each address As String In My.Settings.bookmarks
            ListBox1.Items.Add(address)
        Next
    End Sub

    'Open: the selected bookmark in the main window's selected tab
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedIndex <> -1 Then
            Form1.combobox1.Text = ListBox1.Text
            CType(Form1.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(ListBox1.Text)
            Me.Close()
        End If
    End Sub

    'Delete: from the list and from the saved bookmarks, which keep the same order
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex <> -1 Then
            My.Settings.bookmarks.RemoveAt(ListBox1.SelectedIndex)
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If
    End Sub
End Class
