Imports System.IO

''' <summary>Form1's window, document, tool and Jot commands.</summary>
Public Class CommandTests

    ' With no window manager on the test display the window is never maximized, so full screen
    ' shows here only in its border and check mark.
    <Fact>
    Public Sub WindowModesTurnOnAndBringTheWindowBack()
        ' Each mode is turned on and then off again on the same editor, and each off step is
        ' checked against the plain window's values. Full screen shows in its check mark and the
        ' border: None while on, Sizable once off.
        Dim editor = NewEditor()
        editor.FullscreenToolStripMenuItem1.PerformClick()
        Assert.True(editor.FullscreenToolStripMenuItem1.Checked)
        Assert.Equal(FormBorderStyle.None, editor.FormBorderStyle)
        editor.FullscreenToolStripMenuItem1.PerformClick()
        Assert.False(editor.FullscreenToolStripMenuItem1.Checked)
        Assert.Equal(FormBorderStyle.Sizable, editor.FormBorderStyle)

        ' Overlay mode sets three things at once: no border, top-most and half opacity. Turning it
        ' off has to put back all three: Sizable, not top-most and 1.0.
        editor.OverlayModeToolStripMenuItem.PerformClick()
        Assert.True(editor.OverlayModeToolStripMenuItem.Checked)
        Assert.Equal(FormBorderStyle.None, editor.FormBorderStyle)
        Assert.True(editor.TopMost)
        Assert.Equal(0.5, editor.Opacity)
        editor.OverlayModeToolStripMenuItem.PerformClick()
        Assert.False(editor.OverlayModeToolStripMenuItem.Checked)
        Assert.Equal(FormBorderStyle.Sizable, editor.FormBorderStyle)
        Assert.False(editor.TopMost)
        Assert.Equal(1.0, editor.Opacity)

        ' Sticky note mode makes the page light yellow, keeps the window on top, gives it a
        ' tool-window frame and sets its outer Size to 250 by 250.
        editor.StickyNoteModeToolStripMenuItem.PerformClick()
        Assert.True(editor.StickyNoteModeToolStripMenuItem.Checked)
        Assert.Equal(Color.LightYellow, editor.RichTextBox1.BackColor)
        Assert.True(editor.TopMost)
        Assert.Equal(FormBorderStyle.SizableToolWindow, editor.FormBorderStyle)
        Assert.Equal(New Size(250, 250), editor.Size)
        ' Off is checked on ClientSize, the area inside the frame, which comes back as 363 by 300
        ' along with the white page.
        editor.StickyNoteModeToolStripMenuItem.PerformClick()
        Assert.False(editor.StickyNoteModeToolStripMenuItem.Checked)
        Assert.Equal(Color.White, editor.RichTextBox1.BackColor)
        Assert.False(editor.TopMost)
        Assert.Equal(FormBorderStyle.Sizable, editor.FormBorderStyle)
        Assert.Equal(New Size(363, 300), editor.ClientSize)

        ' Borderless and Window mode act as one choice of two: checking Borderless clears Window's
        ' check, and Window brings back the Sizable frame and clears Borderless.
        editor.BorderlessModeToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.None, editor.FormBorderStyle)
        Assert.True(editor.BorderlessModeToolStripMenuItem.Checked)
        Assert.False(editor.WindowModeToolStripMenuItem.Checked)
        editor.WindowModeToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.Sizable, editor.FormBorderStyle)
        Assert.False(editor.BorderlessModeToolStripMenuItem.Checked)
        Assert.True(editor.WindowModeToolStripMenuItem.Checked)
        editor.Close()
    End Sub

    <Fact>
    Public Sub OpacityStepsDownByAQuarterAndWrapsToOpaque()
        ' Each click takes 0.25 off the opacity, and the click after 0.25 goes back to opaque, so
        ' four clicks from 1.0 read 0.75, 0.5, 0.25 and 1.0.
        Dim editor = NewEditor()
        Dim seen As New List(Of Double)
        For i = 1 To 4
            editor.OpacityToolStripMenuItem.PerformClick()
            seen.Add(editor.Opacity)
        Next
        Assert.Equal({0.75, 0.5, 0.25, 1.0}, seen)
        ' A fifth click leaves the window at 0.75, so Opaque is seen bringing it back to 1.0 from
        ' a see-through state rather than from one it was already in.
        editor.OpacityToolStripMenuItem.PerformClick()
        editor.OpaqueToolStripMenuItem.PerformClick()
        Assert.Equal(1.0, editor.Opacity)
        editor.Close()
    End Sub

    <Fact>
    Public Sub WindowMenuBringsItsChecksInLineWithTheWindow()
        Dim editor = NewEditor()
        ' A new editor's Toolbar item starts unchecked. Opening the Window menu sets the checks
        ' from the window, so once overlay mode has made it top-most, both Stay on top and Toolbar
        ' read checked.
        Assert.False(editor.ToolbarToolStripMenuItem.Checked)
        editor.OverlayModeToolStripMenuItem.PerformClick()
        editor.WindowToolStripMenuItem.PerformClick()
        Assert.True(editor.StayOnTopToolStripMenuItem.Checked)
        Assert.True(editor.ToolbarToolStripMenuItem.Checked)
        editor.Close()
    End Sub

    <Fact>
    Public Sub StayOnTopAndToolbarToggle()
        Dim editor = NewEditor()
        editor.StayOnTopToolStripMenuItem.PerformClick()
        Assert.True(editor.TopMost)
        Assert.True(editor.StayOnTopToolStripMenuItem.Checked)
        editor.StayOnTopToolStripMenuItem.PerformClick()
        Assert.False(editor.TopMost)

        ' The Toolbar item hides and shows ToolStrip1, and after each click its check matches
        ' whether the toolbar is visible.
        editor.ToolbarToolStripMenuItem.PerformClick()
        Assert.False(editor.ToolStrip1.Visible)
        Assert.False(editor.ToolbarToolStripMenuItem.Checked)
        editor.ToolbarToolStripMenuItem.PerformClick()
        Assert.True(editor.ToolStrip1.Visible)
        Assert.True(editor.ToolbarToolStripMenuItem.Checked)
        editor.Close()
    End Sub

    <Fact>
    Public Sub MenuSizeAndStyleAreEachOneChoice()
        Dim editor = NewEditor()
        ' The size items set the context menu's font size, Large to 20 and Medium to 14, and work
        ' as one choice: the item clicked is checked and the others are cleared.
        editor.LargeToolStripMenuItem1.PerformClick()
        Assert.Equal(20, editor.ContextMenuStrip1.Font.Size)
        Assert.True(editor.LargeToolStripMenuItem1.Checked)
        Assert.False(editor.SmallToolStripMenuItem1.Checked)
        editor.MediumToolStripMenuItem1.PerformClick()
        Assert.Equal(14, editor.ContextMenuStrip1.Font.Size)
        Assert.False(editor.LargeToolStripMenuItem1.Checked)

        ' The style items set the render mode of the context menu and both toolbars, Classic to
        ' System and Modern to Professional, and each clears the other's check.
        editor.ClassicToolStripMenuItem1.PerformClick()
        Assert.Equal(ToolStripRenderMode.System, editor.ContextMenuStrip1.RenderMode)
        Assert.Equal(ToolStripRenderMode.System, editor.ToolStrip2.RenderMode)
        Assert.False(editor.ModernToolStripMenuItem1.Checked)
        editor.ModernToolStripMenuItem1.PerformClick()
        Assert.Equal(ToolStripRenderMode.Professional, editor.ToolStrip1.RenderMode)
        Assert.False(editor.ClassicToolStripMenuItem1.Checked)
        editor.Close()
    End Sub

    <Fact>
    Public Sub AutosaveRunsTheTimerOnlyWhileCheckedAndClearTurnsItOff()
        Dim editor = NewEditor()
        editor.AutosaveToolStripMenuItem1.PerformClick()
        Assert.True(editor.AutosaveToolStripMenuItem1.Checked)
        Assert.True(editor.Timer1.Enabled)
        editor.AutosaveToolStripMenuItem1.PerformClick()
        Assert.False(editor.Timer1.Enabled)

        ' The second click stopped Timer1. A third leaves autosave on, so Clear can be seen
        ' turning off the check and the timer as well as emptying the text.
        editor.AutosaveToolStripMenuItem1.PerformClick()
        editor.NoQuestionsModeToolStripMenuItem.PerformClick()
        Assert.True(editor.NoQuestionsModeToolStripMenuItem.Checked)
        editor.RichTextBox1.Text = "to be cleared"
        editor.ClearToolStripMenuItem1.PerformClick()
        Assert.Equal("", editor.RichTextBox1.Text)
        Assert.False(editor.AutosaveToolStripMenuItem1.Checked)
        Assert.False(editor.Timer1.Enabled)
        editor.Close()
    End Sub

    <Fact>
    Public Sub InsertImageSaysWhenTheFileIsNoPicture()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "kept"
        ' The dialog is answered with a temporary file holding plain words. The document must stay
        ' as it was, and exactly one message box is expected to explain the failure.
        Dim notAPicture = Path.GetTempFileName()
        File.WriteAllText(notAPicture, "plain words")
        Try
            ' Disposing the timer that AnswerFileDialog returns stops it at End Using, so it
            ' cannot answer a dialog opened later in the test.
            Using AnswerFileDialog(notAPicture)
                Assert.Equal(1, CountMessageBoxes(Sub() editor.InsertImageToolStripMenuItem.PerformClick()))
            End Using
            Assert.Equal("kept", editor.RichTextBox1.Text)
        Finally
            File.Delete(notAPicture)
        End Try
        editor.Close()
    End Sub

    ' Nothing, not even root, can make a file in /proc.
    <Fact>
    Public Sub SaveWritesRtfOrSaysWhyItCouldNot()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "saved words"
        ' A new Guid names the target, so no existing file is overwritten. A good save shows no
        ' message box and leaves a file that starts with the RTF header and holds the words.
        Dim target = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() + ".jot")
        Try
            Using AnswerFileDialog(target)
                Assert.Equal(0, CountMessageBoxes(Sub() editor.SaveToolStripMenuItem.PerformClick()))
            End Using
            Assert.StartsWith("{\rtf", File.ReadAllText(target))
            Assert.Contains("saved words", File.ReadAllText(target))
        Finally
            File.Delete(target)
        End Try
        ' The same editor then saves into /proc, and the failed save is expected to show one
        ' message box rather than throw out of PerformClick.
        Using AnswerFileDialog("/proc/saved.rtf")
            Assert.Equal(1, CountMessageBoxes(Sub() editor.SaveToolStripMenuItem.PerformClick()))
        End Using
        editor.Close()
    End Sub

    <Fact>
    Public Sub LoadAutosaveLoadsTheAutosaveFileOrSaysThereIsNone()
        ' Any autosave file already there is read and removed first, then written back in Finally,
        ' so the test starts with none and its contents are not lost.
        Dim autosave = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Autosave.jas"
        Dim kept As String = Nothing
        If File.Exists(autosave) Then
            kept = File.ReadAllText(autosave)
            File.Delete(autosave)
        End If
        Try
            Dim editor = NewEditor()
            editor.RichTextBox1.Text = "unsaved"
            ' With no autosave file, the item shows one message box and the unsaved text stays.
            Assert.Equal(1, CountMessageBoxes(Sub() editor.LoadAutosaveToolStripMenuItem.PerformClick()))
            Assert.Equal("unsaved", editor.RichTextBox1.Text)

            ' A second editor writes the autosave file as RTF, and the first editor then loads it
            ' with no message box.
            Dim saver = NewEditor()
            saver.RichTextBox1.Text = "saved earlier"
            saver.RichTextBox1.SaveFile(autosave, RichTextBoxStreamType.RichText)
            saver.Close()
            Assert.Equal(0, CountMessageBoxes(Sub() editor.LoadAutosaveToolStripMenuItem.PerformClick()))
            Assert.Equal("saved earlier", editor.RichTextBox1.Text.TrimEnd())
            editor.Close()
        Finally
            File.Delete(autosave)
            If kept IsNot Nothing Then File.WriteAllText(autosave, kept)
        End Try
    End Sub

    <Fact>
    Public Sub PurpleMonkeyShowsAndHidesTheJokeItems()
        ' Purple Monkey makes the three joke items available, and a second click takes them away.
        ' The test asserts Available rather than Visible, because Visible reads False for any item
        ' whose menu is not open.
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "joke"
        editor.RichTextBox1.SelectAll()
        editor.PurpleMonkeyToolStripMenuItem.PerformClick()
        Assert.True(editor.BarfColorToolStripMenuItem.Available)
        Assert.True(editor.BarfColorToolStripMenuItem1.Available)
        Assert.True(editor.SenorPiggyToolStripMenuItem.Available)
        editor.BarfColorToolStripMenuItem.PerformClick()
        Assert.Equal(Color.YellowGreen, editor.RichTextBox1.BackColor)
        editor.BarfColorToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.YellowGreen, editor.RichTextBox1.SelectionColor)
        editor.SenorPiggyToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Pink, editor.RichTextBox1.BackColor)
        editor.PurpleMonkeyToolStripMenuItem.PerformClick()
        Assert.False(editor.BarfColorToolStripMenuItem.Available)
        Assert.False(editor.BarfColorToolStripMenuItem1.Available)
        Assert.False(editor.SenorPiggyToolStripMenuItem.Available)
        editor.Close()
    End Sub

    <Fact>
    Public Sub SpecialCharactersGoInAtTheCaretOfTheEditorThatOpenedThem()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "ab"
        editor.RichTextBox1.Select(1, 0)
        editor.SpecialCharactersToolStripMenuItem1.PerformClick()
        Dim characters = CType(OpenForm("Special Characters"), DaldaLor.SpecialCharacters)
        Dim copyright = characters.FlowLayoutPanel1.Controls.Cast(Of Button)().First(Function(b) b.Text = "©")
        copyright.PerformClick()
        Assert.Equal("a©b", editor.RichTextBox1.Text)
        characters.Close()
        editor.Close()
    End Sub

    <Fact>
    Public Sub CommandListAndAboutOpenReadOnlyWindows()
        Dim editor = NewEditor()
        editor.CommandListToolStripMenuItem.PerformClick()
        ' The command list and About each open as another Form1 with its own title, found by
        ' OpenForm, and each holds fixed text in a read-only box.
        Dim list = CType(OpenForm("DaldaLor - Keyboard Shortcuts"), DaldaLor.Form1)
        Assert.StartsWith("DaldaLor Keyboard Shortcuts", list.RichTextBox1.Text)
        Assert.Contains("Toggle Bullets - Ctrl+Period", list.RichTextBox1.Text)
        Assert.True(list.RichTextBox1.ReadOnly)
        list.Close()

        editor.AboutToolStripMenuItem1.PerformClick()
        Dim about = CType(OpenForm("DaldaLor - About"), DaldaLor.Form1)
        Assert.Contains("Version 5.0", about.RichTextBox1.Text)
        Assert.Contains("support@notes-help.example", about.RichTextBox1.Text)
        Assert.True(about.RichTextBox1.ReadOnly)
        about.Close()
        editor.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' Exit closes the shown window, which disposes it, so the test needs no Close of its own.
        Dim editor = NewEditor()
        editor.ExitToolStripMenuItem.PerformClick()
        Assert.True(editor.IsDisposed)
    End Sub

End Class
