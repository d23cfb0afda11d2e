''' <summary>
''' Clipboard viewer: shows the clipboard's text, or its picture when it holds one, each time the
''' window is opened or brought to the front. An empty clipboard shows an empty box.
''' </summary>
Public Class ClipboardMan

    Private Sub ClipboardMan_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load, Me.Activated
        PictureBox1.Image = Clipboard.GetImage()
        PictureBox1.Visible = PictureBox1.Image IsNot Nothing
        TextBox1.Text = Clipboard.GetText()
        TextBox1.Visible = Not PictureBox1.Visible
    End Sub

End Class
