Public Class Form5

    Private Sub Form5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Form1.url holds the address bar text from the moment the dialog opened.
        TextBox1.Text = Form1.url
    End Sub

    'Add
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Enter an address to bookmark.")
        Else
            My.Settings.bookmarks.Add(TextBox1.Text)
            Me.Close()
        End If
    End Sub

    'Cancel
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
