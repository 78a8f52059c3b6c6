Public Class Form6

    Private Sub Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' vbhistory keeps the order of the visits, so the newest is last.
        For Each address As String In My.Settings.vbhistory
            ListBox1.Items.Add(address)
        Next
    End Sub

    'Open: as in the Bookmark Manager
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedIndex <> -1 Then
            Form1.combobox1.Text = ListBox1.Text
            CType(Form1.TabControl1.SelectedTab.Controls.Item(0), WebBrowser).Navigate(ListBox1.Text)
            Me.Close()
        End If
    End Sub
End Class
