Imports DaldaLor.My

''' <summary>The Clipboard Viewer, Check for Updates, Email and Support Center windows.</summary>
Public Class WindowsTests

    ' Mono's clipboard hands back no pictures (GetImage gives Nothing), so only text and an empty
    ' clipboard can be seen here.
    <Fact>
    Public Sub ClipboardViewerShowsWhatTheClipboardHoldsEachTimeItOpens()
        Dim editor = NewEditor()
        ' ClipboardMan comes from My.Forms, which gives a new instance once the closed one is
        ' disposed. Each opening therefore fills its text box from the clipboard as it is then:
        ' the set text first, and an empty box after Clear.
        Clipboard.SetText("clipped words")
        editor.ClipboardManagerToolStripMenuItem.PerformClick()
        Assert.Equal("clipped words", MyProject.Forms.ClipboardMan.TextBox1.Text)
        Assert.False(MyProject.Forms.ClipboardMan.PictureBox1.Visible)
        MyProject.Forms.ClipboardMan.Close()

        Clipboard.Clear()
        editor.ClipboardManagerToolStripMenuItem.PerformClick()
        Assert.Equal("", MyProject.Forms.ClipboardMan.TextBox1.Text)
        MyProject.Forms.ClipboardMan.Close()
        editor.Close()
    End Sub

    <Theory>
    <InlineData("5.1", "DaldaLor 5.1 is available.")>
    <InlineData("5.0", "DaldaLor is up to date.")>
    <InlineData(Nothing, "The update check failed:")>
    Public Sub CheckForUpdatesComparesTheServersVersionWithTheProgramsOwn(served As String, said As String)
        Dim editor = NewEditor()
        ' With no value served, nothing answers at the update address and the label starts with
        ' the failure text. A served 5.1 is reported as available, and 5.0 as up to date.
        Dim server As IDisposable = If(served Is Nothing, Nothing, ServeVersion(served))
        editor.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.StartsWith(said, MyProject.Forms.UpdateManager.Label1.Text)
        MyProject.Forms.UpdateManager.Close()
        ' Disposing the listener stops it, freeing the port for the next case.
        If server IsNot Nothing Then server.Dispose()
        editor.Close()
    End Sub

    <Fact>
    Public Sub EmailDocumentSendsTheDocumentOverSmtp()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "The note's text"
        editor.EmailDocumentToolStripMenuItem.PerformClick()
        Dim mail = MyProject.Forms.email
        mail.ToTextBox.Text = "friend@example.org"
        mail.SubjectTextBox.Text = "A note"
        ' ReceiveMail starts listening before Send is clicked, and Wait allows the exchange five
        ' seconds before the DATA part is read.
        Dim received = ReceiveMail()
        mail.SendButton.PerformClick()
        Assert.Equal("Your message was sent.", mail.StatusLabel.Text)
        Assert.True(received.Wait(5000))
        Assert.Contains("To: friend@example.org", received.Result)
        Assert.Contains("Subject: A note", received.Result)
        Assert.Contains("The note's text", received.Result)

        ' An empty To box makes the send fail, and the status says why.
        mail.ToTextBox.Text = ""
        mail.SendButton.PerformClick()
        Assert.StartsWith("Your message was not sent: ", mail.StatusLabel.Text)
        mail.Close()
        editor.Close()
    End Sub

    <Fact>
    Public Sub SupportCenterOpensTheGuideTheEmailWindowAndClosesItsPanel()
        Dim editor = NewEditor()
        editor.SupportCenterToolStripMenuItem.PerformClick()
        Dim support = MyProject.Forms.Support_Center
        Assert.True(support.Visible)

        ' A PictureBox has no PerformClick, so ClickOn raises its Click through the protected
        ' OnClick.
        ClickOn(support.PictureBox3)
        Dim guide = CType(OpenForm("DaldaLor - Documentation"), DaldaLor.Form1)
        Assert.StartsWith("DaldaLor Documentation", guide.RichTextBox1.Text)
        Assert.True(guide.RichTextBox1.ReadOnly)
        guide.Close()

        ' The panel is what shows when no mail program could start.
        support.Panel1.Visible = True
        ' Button3 opens the email window, Button2 hides the panel, and Button1 closes and disposes
        ' Support Center.
        support.Button3.PerformClick()
        Assert.True(MyProject.Forms.email.Visible)
        MyProject.Forms.email.Close()
        support.Button2.PerformClick()
        Assert.False(support.Panel1.Visible)

        support.Button1.PerformClick()
        Assert.True(support.IsDisposed)
        editor.Close()
    End Sub

End Class
