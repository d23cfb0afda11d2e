' A support window whose buttons and picture boxes each open a help resource: a mail link, a forum
' page, a read-only documentation window, an update screen and an email control. Because Process
' is imported, each bare Start call passes its URI to the system's default handler. Only the mail
' link is wrapped in a Try; if it fails, Panel1 is shown as a fallback, and Button2 hides that
' panel again.
Imports System.Diagnostics.Process

Public Class Support_Center


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' If launching the mailto URI throws (for example, when no handler is registered for
            ' mailto), the Catch shows Panel1 instead.
            Start("mailto:support@notes-help.example")
        Catch ex As Exception
            Panel1.Visible = True
        End Try

    End Sub

    Private Sub PictureBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Hands the forum URL to the default handler for http links.
        Start("http://forum.notes-help.example/apps/forums/show/jot")
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' A new Form1 is created on every click, so repeated clicks open separate documentation
        ' windows.
        Dim documentation As New Form1()
        documentation.Show()
        ' The guide is appended with += to whatever RichTextBox1 already holds, and it is added
        ' after Show, so the window first appears before this text and the title are filled in.
        documentation.RichTextBox1.Text += "DaldaLor Documentation" + vbNewLine + "Brief Guide to Jot's Features" + vbNewLine + vbNewLine +
            "The program is a full-windowed text application that lets you edit, and jot down notes with the" +
            " least screen space as possible. Every feature can be accessed by right-clicking on the text area." +
            " File controls, window options, formatting, tools, and many other features are accessable " +
            "when you just right click anywhere. Feel free to re-size and move the window around. Pelvavo " +
            "Jot allows you to easily adjust the way that the Jot window is shown. Click on the 'Window' menu " +
            "and see options to change the opacity of Jot, set the program to full-screen for distaction-free " +
            "editing, use the 'Overlay Mode,' change the border style, set Jot to stay on top of other windows, " +
            "and show the toolbar for easy and quick access for common commands. Go check it out!" + vbNewLine + vbNewLine + "Jot includes many keyboard shortcuts that allow you to use Jot quickly and efficiently." +
            " To see a complete list of the shortcuts, click on 'Jot' in the menu, and then click on 'Keyboard Commands.' " + vbNewLine +
            "DaldaLor also has some great tools that increase productivity. Go to 'Tools' in the menu. " +
            "You can use the clipboard viewer to see the contents of your clipboard, take a screenshot and place it " +
            "in the document, insert special characters or symbols, and also use the email feature to send your document." +
           vbNewLine + vbNewLine + "That's basically it!" + vbNewLine + vbNewLine + "We hope you enjoy and take advantage of Jot and all of its wonderful features." +
           " Don't forget to tell others and distribute this software. If you have any questions and concerns," +
           " email us at: " + "support@notes-help.example" + vbNewLine + vbNewLine + "Enjoy!"
        ' The text is set before ReadOnly, so the guide is filled in first and then locked against
        ' editing.
        documentation.RichTextBox1.ReadOnly = True
        documentation.Text = "DaldaLor - Documentation"
    End Sub

    Private Sub PictureBox4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' UpdateManager is shown by its type name, so this handler creates no new instance.
        UpdateManager.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hides the fallback panel that PictureBox1_Click shows when the mail link fails.
        Panel1.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Makes the email control visible in place.
        email.Visible = True
    End Sub
End Class
