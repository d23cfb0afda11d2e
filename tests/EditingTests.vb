''' <summary>Form1's editing and formatting commands, through its menu items and toolbar buttons.</summary>
Public Class EditingTests

    ' Mono's undo drops a character when it takes back an insertion, so undo and redo are shown
    ' on a cut.
    <Fact>
    Public Sub CutCopyPasteAndSelectAllWithUndoAndRedo()
        Dim editor = NewEditor()
        Dim box = editor.RichTextBox1
        box.Text = "one two"
        editor.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal("one two", box.SelectedText)
        ' Selecting the first four characters, "one ", and clicking ToolStripMenuItem2 is expected
        ' to copy them. Selecting "two" (3 characters from 4) and clicking ToolStripMenuItem1 cuts
        ' it, leaving "one " and putting "two" on the clipboard.
        box.Select(0, 4)
        editor.ToolStripMenuItem2.PerformClick()
        Assert.Equal("one ", Clipboard.GetText())
        box.Select(4, 3)
        editor.ToolStripMenuItem1.PerformClick()
        Assert.Equal("one ", box.Text)
        Assert.Equal("two", Clipboard.GetText())
        ' Undo brings back "one two", and Redo takes the cut out again to leave "one ".
        editor.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("one two", box.Text)
        editor.RedoToolStripMenuItem.PerformClick()
        Assert.Equal("one ", box.Text)
        ' With the caret after "one ", ToolStripMenuItem3 pastes "two" back, and TrimEnd lets a
        ' trailing line break pass.
        box.Select(4, 0)
        editor.ToolStripMenuItem3.PerformClick()
        Assert.Equal("one two", box.Text.TrimEnd())
        editor.Close()
    End Sub

    <Fact>
    Public Sub BoldItalicAndUnderlineItemsToggleOneStyleAndKeepTheOthers()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "styled"
        editor.RichTextBox1.SelectAll()
        ' Each style item flips its own bit in the selection's FontStyle flags, so three clicks
        ' give Bold, Italic and Underline together, and a second Bold click clears only Bold.
        editor.BoldToolStripMenuItem.PerformClick()
        editor.ItalicizedToolStripMenuItem.PerformClick()
        editor.UnderlineToolStripMenuItem.PerformClick()
        Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, editor.RichTextBox1.SelectionFont.Style)
        editor.BoldToolStripMenuItem.PerformClick()
        Assert.Equal(FontStyle.Italic Or FontStyle.Underline, editor.RichTextBox1.SelectionFont.Style)
        editor.UnderlineToolStripMenuItem.PerformClick()
        editor.ItalicizedToolStripMenuItem.PerformClick()
        Assert.Equal(FontStyle.Regular, editor.RichTextBox1.SelectionFont.Style)
        editor.Close()
    End Sub

    <Fact>
    Public Sub FixedSizeItemsSetTheSelectionsSize()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "sized"
        editor.RichTextBox1.SelectAll()
        ' The family is taken first so that each of the six items, from 10 up to 100 points, is
        ' seen to change only the size.
        Dim family = editor.RichTextBox1.SelectionFont.Name
        For Each pair In {Tuple.Create(editor.PtSizeToolStripMenuItem, 10), Tuple.Create(editor.PointSizeToolStripMenuItem, 12),
                          Tuple.Create(editor.PtSizeToolStripMenuItem1, 20), Tuple.Create(editor.PtSizeToolStripMenuItem2, 50),
                          Tuple.Create(editor.PtSizeToolStripMenuItem3, 75), Tuple.Create(editor.PtSizeToolStripMenuItem4, 100)}
            pair.Item1.PerformClick()
            Assert.Equal(pair.Item2, editor.RichTextBox1.SelectionFont.Size)
            Assert.Equal(family, editor.RichTextBox1.SelectionFont.Name)
        Next
        editor.Close()
    End Sub

    ' Mono's RichTextBox gives the first character's font for a mixed selection, never Nothing,
    ' so the branch that leaves a mixed selection alone can't be reached here.
    <Fact>
    Public Sub IncreaseAndDecreaseSizeStepByTwoPointsAndKeepFamilyAndStyle()
        Dim editor = NewEditor()
        Dim box = editor.RichTextBox1
        box.Text = "ab"
        box.SelectAll()
        ' The selection starts at 12-point italic. The menu item and ToolStripButton13 each add 2,
        ' giving 16, and one decrease takes it back to 14 with the style and family kept.
        box.SelectionFont = New Font(box.Font.FontFamily, 12, FontStyle.Italic)
        editor.IncreaseSizeToolStripMenuItem.PerformClick()
        editor.ToolStripButton13.PerformClick()
        Assert.Equal(16, box.SelectionFont.Size)
        editor.DecreaseSizeToolStripMenuItem.PerformClick()
        Assert.Equal(14, box.SelectionFont.Size)
        Assert.Equal(FontStyle.Italic, box.SelectionFont.Style)
        Assert.Equal(box.Font.Name, box.SelectionFont.Name)
        ' A 2-point selection stays at 2 when decreased, so the step never takes the size down to
        ' 0.
        box.SelectionFont = New Font(box.Font.FontFamily, 2, FontStyle.Italic)
        editor.DecreaseSizeToolStripMenuItem.PerformClick()
        Assert.Equal(2, box.SelectionFont.Size)
        editor.Close()
    End Sub

    <Fact>
    Public Sub PageColorItemsColourTheWholePage()
        Dim editor = NewEditor()
        ' White comes last, so the editor ends with a white page.
        For Each pair In {Tuple.Create(editor.BlackToolStripMenuItem, Color.Black), Tuple.Create(editor.BlueToolStripMenuItem, Color.Blue),
                          Tuple.Create(editor.GreenToolStripMenuItem, Color.Green), Tuple.Create(editor.RedToolStripMenuItem, Color.Red),
                          Tuple.Create(editor.YellowToolStripMenuItem, Color.Yellow), Tuple.Create(editor.WhiteToolStripMenuItem, Color.White)}
            pair.Item1.PerformClick()
            Assert.Equal(pair.Item2, editor.RichTextBox1.BackColor)
        Next
        editor.Close()
    End Sub

    <Fact>
    Public Sub AlignmentItemsAlignTheSelection()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "aligned"
        ' With only a caret, the alignment applies to its paragraph, and each item replaces the
        ' one before.
        editor.CenterToolStripMenuItem.PerformClick()
        Assert.Equal(HorizontalAlignment.Center, editor.RichTextBox1.SelectionAlignment)
        editor.RigntToolStripMenuItem.PerformClick()
        Assert.Equal(HorizontalAlignment.Right, editor.RichTextBox1.SelectionAlignment)
        editor.LeftToolStripMenuItem.PerformClick()
        Assert.Equal(HorizontalAlignment.Left, editor.RichTextBox1.SelectionAlignment)
        editor.Close()
    End Sub

    <Fact>
    Public Sub TextColourFromTheMenuAndTheToolbar()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "colour"
        editor.RichTextBox1.SelectAll()
        ' BlueToolStripMenuItem2 and RedToolStripMenuItem1 each set the selection's text colour,
        ' replacing the last one.
        editor.BlueToolStripMenuItem2.PerformClick()
        Assert.Equal(Color.Blue, editor.RichTextBox1.SelectionColor)
        editor.RedToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.Red, editor.RichTextBox1.SelectionColor)
        editor.Close()
    End Sub

    <Fact>
    Public Sub HighlightTurnsOnAndOffInThePagesColour()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "marked"
        editor.RichTextBox1.SelectAll()
        ' Highlight marks the selection yellow at first. After the Pink item, ToolStripButton1
        ' leaves it highlighted in pink.
        editor.HighlightToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.Yellow, editor.RichTextBox1.SelectionBackColor)
        editor.PinkToolStripMenuItem1.PerformClick()
        editor.ToolStripButton1.PerformClick()
        Assert.Equal(Color.Pink, editor.RichTextBox1.SelectionBackColor)
        editor.Close()
    End Sub

    <Fact>
    Public Sub ZoomStepsByAHalfAndStopsAtItsLimits()
        Dim editor = NewEditor()
        ' Zoom in from the menu and from ToolStripButton6 each add 0.5, taking 1.0 to 2.0.
        editor.ZoomInToolStripMenuItem.PerformClick()
        editor.ToolStripButton6.PerformClick()
        Assert.Equal(2.0F, editor.RichTextBox1.ZoomFactor)
        ' 130 more steps would reach 67, but the zoom stops at 63.
        For i = 1 To 130
            editor.ZoomInToolStripMenuItem.PerformClick()
        Next
        Assert.Equal(63.0F, editor.RichTextBox1.ZoomFactor)
        ' Zooming out 130 times from 63 would pass below zero. It stops at 0.5, and one more click
        ' from the menu leaves it there.
        For i = 1 To 130
            editor.ToolStripButton7.PerformClick()
        Next
        Assert.Equal(0.5F, editor.RichTextBox1.ZoomFactor)
        editor.ZoomOutToolStripMenuItem.PerformClick()
        Assert.Equal(0.5F, editor.RichTextBox1.ZoomFactor)
        editor.Close()
    End Sub

End Class
