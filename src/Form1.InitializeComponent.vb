Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.FontColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalicizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.SizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarfColorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HighlightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuperscriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.IncreaseSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurpleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarfColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlignmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RigntToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.IncreaseIndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecreaseIndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointsToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulletsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SenorPiggyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullscreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverlayModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StickyNoteModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpacityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StayOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZoomInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.WindowModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorderlessModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpaqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialCharactersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScreenShotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScreenShotToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClipboardManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeakTheTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommandToolToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutosaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadAutosaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportCenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoQuestionsModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TitleBarSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SmallToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ModernToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommandListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurpleMonkeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PtSizeToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PtSizeToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.WhiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinkToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurpleToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.DecreaseIndentButton = New System.Windows.Forms.ToolStripButton()
        Me.IncreaseIndentButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.StartSpeechButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.StopSpeechButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResumeSpeechButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.PauseSpeechButton = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.SelectAllToolStripMenuItem, Me.ToolStripSeparator1, Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator9, Me.FontColorToolStripMenuItem, Me.PageColorToolStripMenuItem, Me.AlignmentToolStripMenuItem, Me.BulletsToolStripMenuItem, Me.InsertImageToolStripMenuItem, Me.SenorPiggyToolStripMenuItem, Me.ToolStripSeparator2, Me.WindowToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.DocumentToolStripMenuItem, Me.JotToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 374)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem1.Text = "&Cut"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem2.Text = "&Copy"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem3.Text = "&Paste"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Image = CType(resources.GetObject("SelectAllToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SelectAllToolStripMenuItem.Text = "&Select All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(174, 6)
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(174, 6)
        '
        'FontColorToolStripMenuItem
        '
        Me.FontColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoldToolStripMenuItem, Me.ItalicizedToolStripMenuItem, Me.UnderlineToolStripMenuItem, Me.ToolStripSeparator20, Me.SizToolStripMenuItem, Me.ColorToolStripMenuItem, Me.HighlightToolStripMenuItem1, Me.SuperscriptToolStripMenuItem, Me.ToolStripSeparator8, Me.IncreaseSizeToolStripMenuItem, Me.DecreaseSizeToolStripMenuItem, Me.ToolStripSeparator23, Me.CustomToolStripMenuItem2})
        Me.FontColorToolStripMenuItem.Image = CType(resources.GetObject("FontColorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FontColorToolStripMenuItem.Name = "FontColorToolStripMenuItem"
        Me.FontColorToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.FontColorToolStripMenuItem.Text = "&Font"
        '
        'BoldToolStripMenuItem
        '
        Me.BoldToolStripMenuItem.Image = CType(resources.GetObject("BoldToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BoldToolStripMenuItem.Name = "BoldToolStripMenuItem"
        Me.BoldToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BoldToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.BoldToolStripMenuItem.Text = "&Bold"
        '
        'ItalicizedToolStripMenuItem
        '
        Me.ItalicizedToolStripMenuItem.Image = CType(resources.GetObject("ItalicizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItalicizedToolStripMenuItem.Name = "ItalicizedToolStripMenuItem"
        Me.ItalicizedToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ItalicizedToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ItalicizedToolStripMenuItem.Text = "&Italicized"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.Image = CType(resources.GetObject("UnderlineToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.UnderlineToolStripMenuItem.Text = "&Underline"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(215, 6)
        '
        'SizToolStripMenuItem
        '
        Me.SizToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PtSizeToolStripMenuItem, Me.PointSizeToolStripMenuItem, Me.PtSizeToolStripMenuItem1, Me.PtSizeToolStripMenuItem2, Me.PtSizeToolStripMenuItem3, Me.PtSizeToolStripMenuItem4, Me.ToolStripSeparator6, Me.CustomToolStripMenuItem5})
        Me.SizToolStripMenuItem.Image = CType(resources.GetObject("SizToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SizToolStripMenuItem.Name = "SizToolStripMenuItem"
        Me.SizToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.SizToolStripMenuItem.Text = "&Size"
        '
        'PtSizeToolStripMenuItem
        '
        Me.PtSizeToolStripMenuItem.Image = CType(resources.GetObject("PtSizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem.Name = "PtSizeToolStripMenuItem"
        Me.PtSizeToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem.Text = "&10pt Size"
        '
        'PointSizeToolStripMenuItem
        '
        Me.PointSizeToolStripMenuItem.Image = CType(resources.GetObject("PointSizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PointSizeToolStripMenuItem.Name = "PointSizeToolStripMenuItem"
        Me.PointSizeToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.PointSizeToolStripMenuItem.Text = "&12pt Size"
        '
        'PtSizeToolStripMenuItem1
        '
        Me.PtSizeToolStripMenuItem1.Image = CType(resources.GetObject("PtSizeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem1.Name = "PtSizeToolStripMenuItem1"
        Me.PtSizeToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem1.Text = "&20pt Size"
        '
        'PtSizeToolStripMenuItem2
        '
        Me.PtSizeToolStripMenuItem2.Image = CType(resources.GetObject("PtSizeToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem2.Name = "PtSizeToolStripMenuItem2"
        Me.PtSizeToolStripMenuItem2.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem2.Text = "&50pt Size"
        '
        'PtSizeToolStripMenuItem3
        '
        Me.PtSizeToolStripMenuItem3.Image = CType(resources.GetObject("PtSizeToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem3.Name = "PtSizeToolStripMenuItem3"
        Me.PtSizeToolStripMenuItem3.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem3.Text = "&75pt Size"
        '
        'PtSizeToolStripMenuItem4
        '
        Me.PtSizeToolStripMenuItem4.Image = CType(resources.GetObject("PtSizeToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem4.Name = "PtSizeToolStripMenuItem4"
        Me.PtSizeToolStripMenuItem4.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem4.Text = "&100pt Size"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(123, 6)
        '
        'CustomToolStripMenuItem5
        '
        Me.CustomToolStripMenuItem5.Image = CType(resources.GetObject("CustomToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem5.Name = "CustomToolStripMenuItem5"
        Me.CustomToolStripMenuItem5.Size = New System.Drawing.Size(126, 22)
        Me.CustomToolStripMenuItem5.Text = "&Custom..."
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteToolStripMenuItem2, Me.BlackToolStripMenuItem2, Me.BlueToolStripMenuItem2, Me.GreenToolStripMenuItem2, Me.RedToolStripMenuItem2, Me.OrangeToolStripMenuItem1, Me.YellowToolStripMenuItem2, Me.PinkToolStripMenuItem, Me.PurpleToolStripMenuItem, Me.BarfColorToolStripMenuItem1, Me.ToolStripSeparator15, Me.CustomToolStripMenuItem3})
        Me.ColorToolStripMenuItem.Image = CType(resources.GetObject("ColorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ColorToolStripMenuItem.Text = "&Color"
        '
        'WhiteToolStripMenuItem2
        '
        Me.WhiteToolStripMenuItem2.Image = CType(resources.GetObject("WhiteToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.WhiteToolStripMenuItem2.Name = "WhiteToolStripMenuItem2"
        Me.WhiteToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.WhiteToolStripMenuItem2.Text = "&White"
        '
        'BlackToolStripMenuItem2
        '
        Me.BlackToolStripMenuItem2.Image = CType(resources.GetObject("BlackToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.BlackToolStripMenuItem2.Name = "BlackToolStripMenuItem2"
        Me.BlackToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.BlackToolStripMenuItem2.Text = "&Black"
        '
        'BlueToolStripMenuItem2
        '
        Me.BlueToolStripMenuItem2.Image = CType(resources.GetObject("BlueToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.BlueToolStripMenuItem2.Name = "BlueToolStripMenuItem2"
        Me.BlueToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.BlueToolStripMenuItem2.Text = "&Blue"
        '
        'GreenToolStripMenuItem2
        '
        Me.GreenToolStripMenuItem2.Image = CType(resources.GetObject("GreenToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.GreenToolStripMenuItem2.Name = "GreenToolStripMenuItem2"
        Me.GreenToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.GreenToolStripMenuItem2.Text = "&Green"
        '
        'RedToolStripMenuItem2
        '
        Me.RedToolStripMenuItem2.Image = CType(resources.GetObject("RedToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.RedToolStripMenuItem2.Name = "RedToolStripMenuItem2"
        Me.RedToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.RedToolStripMenuItem2.Text = "&Red"
        '
        'OrangeToolStripMenuItem1
        '
        Me.OrangeToolStripMenuItem1.Image = CType(resources.GetObject("OrangeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OrangeToolStripMenuItem1.Name = "OrangeToolStripMenuItem1"
        Me.OrangeToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.OrangeToolStripMenuItem1.Text = "&Orange"
        '
        'YellowToolStripMenuItem2
        '
        Me.YellowToolStripMenuItem2.Image = CType(resources.GetObject("YellowToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.YellowToolStripMenuItem2.Name = "YellowToolStripMenuItem2"
        Me.YellowToolStripMenuItem2.Size = New System.Drawing.Size(127, 22)
        Me.YellowToolStripMenuItem2.Text = "&Yellow"
        '
        'PinkToolStripMenuItem
        '
        Me.PinkToolStripMenuItem.Image = CType(resources.GetObject("PinkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PinkToolStripMenuItem.Name = "PinkToolStripMenuItem"
        Me.PinkToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.PinkToolStripMenuItem.Text = "&Pink"
        '
        'PurpleToolStripMenuItem
        '
        Me.PurpleToolStripMenuItem.Image = CType(resources.GetObject("PurpleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PurpleToolStripMenuItem.Name = "PurpleToolStripMenuItem"
        Me.PurpleToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.PurpleToolStripMenuItem.Text = "&Purple"
        '
        'BarfColorToolStripMenuItem1
        '
        Me.BarfColorToolStripMenuItem1.Image = CType(resources.GetObject("BarfColorToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BarfColorToolStripMenuItem1.Name = "BarfColorToolStripMenuItem1"
        Me.BarfColorToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.BarfColorToolStripMenuItem1.Text = "Barf Color"
        Me.BarfColorToolStripMenuItem1.Visible = False
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(124, 6)
        '
        'CustomToolStripMenuItem3
        '
        Me.CustomToolStripMenuItem3.Image = CType(resources.GetObject("CustomToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem3.Name = "CustomToolStripMenuItem3"
        Me.CustomToolStripMenuItem3.Size = New System.Drawing.Size(127, 22)
        Me.CustomToolStripMenuItem3.Text = "&Custom..."
        '
        'HighlightToolStripMenuItem1
        '
        Me.HighlightToolStripMenuItem1.Image = CType(resources.GetObject("HighlightToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HighlightToolStripMenuItem1.Name = "HighlightToolStripMenuItem1"
        Me.HighlightToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HighlightToolStripMenuItem1.Size = New System.Drawing.Size(218, 22)
        Me.HighlightToolStripMenuItem1.Text = "&Highlight"
        '
        'SuperscriptToolStripMenuItem
        '
        Me.SuperscriptToolStripMenuItem.Image = CType(resources.GetObject("SuperscriptToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SuperscriptToolStripMenuItem.Name = "SuperscriptToolStripMenuItem"
        Me.SuperscriptToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Plus"
        Me.SuperscriptToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Oemplus), System.Windows.Forms.Keys)
        Me.SuperscriptToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.SuperscriptToolStripMenuItem.Text = "&Superscript"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(215, 6)
        '
        'IncreaseSizeToolStripMenuItem
        '
        Me.IncreaseSizeToolStripMenuItem.Image = CType(resources.GetObject("IncreaseSizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IncreaseSizeToolStripMenuItem.Name = "IncreaseSizeToolStripMenuItem"
        Me.IncreaseSizeToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+>"
        Me.IncreaseSizeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.IncreaseSizeToolStripMenuItem.Text = "&Increase Size"
        '
        'DecreaseSizeToolStripMenuItem
        '
        Me.DecreaseSizeToolStripMenuItem.Image = CType(resources.GetObject("DecreaseSizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DecreaseSizeToolStripMenuItem.Name = "DecreaseSizeToolStripMenuItem"
        Me.DecreaseSizeToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+<"
        Me.DecreaseSizeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.DecreaseSizeToolStripMenuItem.Text = "&Decrease Size"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(215, 6)
        '
        'CustomToolStripMenuItem2
        '
        Me.CustomToolStripMenuItem2.Image = CType(resources.GetObject("CustomToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem2.Name = "CustomToolStripMenuItem2"
        Me.CustomToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.CustomToolStripMenuItem2.Size = New System.Drawing.Size(218, 22)
        Me.CustomToolStripMenuItem2.Text = "&Custom..."
        '
        'PageColorToolStripMenuItem
        '
        Me.PageColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteToolStripMenuItem, Me.BlackToolStripMenuItem, Me.BlueToolStripMenuItem, Me.GreenToolStripMenuItem, Me.RedToolStripMenuItem, Me.OrangeToolStripMenuItem, Me.YellowToolStripMenuItem, Me.PurpleToolStripMenuItem1, Me.PinkToolStripMenuItem1, Me.BarfColorToolStripMenuItem, Me.ToolStripSeparator5, Me.CustomToolStripMenuItem})
        Me.PageColorToolStripMenuItem.Image = CType(resources.GetObject("PageColorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PageColorToolStripMenuItem.Name = "PageColorToolStripMenuItem"
        Me.PageColorToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.PageColorToolStripMenuItem.Text = "&Page Color"
        '
        'WhiteToolStripMenuItem
        '
        Me.WhiteToolStripMenuItem.Image = CType(resources.GetObject("WhiteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WhiteToolStripMenuItem.Name = "WhiteToolStripMenuItem"
        Me.WhiteToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.WhiteToolStripMenuItem.Text = "&White"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.Image = CType(resources.GetObject("BlackToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.BlackToolStripMenuItem.Text = "&Black"
        '
        'BlueToolStripMenuItem
        '
        Me.BlueToolStripMenuItem.Image = CType(resources.GetObject("BlueToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BlueToolStripMenuItem.Name = "BlueToolStripMenuItem"
        Me.BlueToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.BlueToolStripMenuItem.Text = "&Blue"
        '
        'GreenToolStripMenuItem
        '
        Me.GreenToolStripMenuItem.Image = CType(resources.GetObject("GreenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GreenToolStripMenuItem.Name = "GreenToolStripMenuItem"
        Me.GreenToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.GreenToolStripMenuItem.Text = "&Green"
        '
        'RedToolStripMenuItem
        '
        Me.RedToolStripMenuItem.Image = CType(resources.GetObject("RedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedToolStripMenuItem.Name = "RedToolStripMenuItem"
        Me.RedToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.RedToolStripMenuItem.Text = "&Red"
        '
        'OrangeToolStripMenuItem
        '
        Me.OrangeToolStripMenuItem.Image = CType(resources.GetObject("OrangeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OrangeToolStripMenuItem.Name = "OrangeToolStripMenuItem"
        Me.OrangeToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.OrangeToolStripMenuItem.Text = "&Orange"
        '
        'YellowToolStripMenuItem
        '
        Me.YellowToolStripMenuItem.Image = CType(resources.GetObject("YellowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YellowToolStripMenuItem.Name = "YellowToolStripMenuItem"
        Me.YellowToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.YellowToolStripMenuItem.Text = "&Yellow"
        '
        'PurpleToolStripMenuItem1
        '
        Me.PurpleToolStripMenuItem1.Image = CType(resources.GetObject("PurpleToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PurpleToolStripMenuItem1.Name = "PurpleToolStripMenuItem1"
        Me.PurpleToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.PurpleToolStripMenuItem1.Text = "&Purple"
        '
        'PinkToolStripMenuItem1
        '
        Me.PinkToolStripMenuItem1.Image = CType(resources.GetObject("PinkToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PinkToolStripMenuItem1.Name = "PinkToolStripMenuItem1"
        Me.PinkToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.PinkToolStripMenuItem1.Text = "&Pink"
        '
        'BarfColorToolStripMenuItem
        '
        Me.BarfColorToolStripMenuItem.Image = CType(resources.GetObject("BarfColorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BarfColorToolStripMenuItem.Name = "BarfColorToolStripMenuItem"
        Me.BarfColorToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.BarfColorToolStripMenuItem.Text = "Barf Color"
        Me.BarfColorToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(124, 6)
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.Image = CType(resources.GetObject("CustomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.CustomToolStripMenuItem.Text = "&Custom..."
        '
        'AlignmentToolStripMenuItem
        '
        Me.AlignmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem, Me.CenterToolStripMenuItem, Me.RigntToolStripMenuItem, Me.ToolStripSeparator10, Me.IndentToolStripMenuItem})
        Me.AlignmentToolStripMenuItem.Image = My.Resources.Resources.Left_Justified
        Me.AlignmentToolStripMenuItem.Name = "AlignmentToolStripMenuItem"
        Me.AlignmentToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AlignmentToolStripMenuItem.Text = "&Alignment"
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.Image = CType(resources.GetObject("LeftToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.LeftToolStripMenuItem.Text = "&Left"
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.Image = CType(resources.GetObject("CenterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.CenterToolStripMenuItem.Text = "&Center"
        '
        'RigntToolStripMenuItem
        '
        Me.RigntToolStripMenuItem.Image = CType(resources.GetObject("RigntToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RigntToolStripMenuItem.Name = "RigntToolStripMenuItem"
        Me.RigntToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RigntToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.RigntToolStripMenuItem.Text = "&Right"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(146, 6)
        '
        'IndentToolStripMenuItem
        '
        Me.IndentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoneToolStripMenuItem, Me.ToolStripSeparator11, Me.IncreaseIndentToolStripMenuItem, Me.DecreaseIndentToolStripMenuItem, Me.ToolStripSeparator28, Me.ToolStripMenuItem7, Me.PointsToolStripMenuItem, Me.PointsToolStripMenuItem1, Me.PointsToolStripMenuItem2, Me.PointsToolStripMenuItem3, Me.PointsToolStripMenuItem4})
        Me.IndentToolStripMenuItem.Image = CType(resources.GetObject("IndentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndentToolStripMenuItem.Name = "IndentToolStripMenuItem"
        Me.IndentToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.IndentToolStripMenuItem.Text = "&Indent"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.Image = CType(resources.GetObject("NoneToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.NoneToolStripMenuItem.Text = "&None"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(209, 6)
        '
        'IncreaseIndentToolStripMenuItem
        '
        Me.IncreaseIndentToolStripMenuItem.Image = CType(resources.GetObject("IncreaseIndentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IncreaseIndentToolStripMenuItem.Name = "IncreaseIndentToolStripMenuItem"
        Me.IncreaseIndentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.IncreaseIndentToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.IncreaseIndentToolStripMenuItem.Text = "&Increase Indent"
        '
        'DecreaseIndentToolStripMenuItem
        '
        Me.DecreaseIndentToolStripMenuItem.Image = CType(resources.GetObject("DecreaseIndentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DecreaseIndentToolStripMenuItem.Name = "DecreaseIndentToolStripMenuItem"
        Me.DecreaseIndentToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.DecreaseIndentToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.DecreaseIndentToolStripMenuItem.Text = "&Decrease Indent"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(209, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem7.Text = "&5 Points"
        '
        'PointsToolStripMenuItem
        '
        Me.PointsToolStripMenuItem.Image = CType(resources.GetObject("PointsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PointsToolStripMenuItem.Name = "PointsToolStripMenuItem"
        Me.PointsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.PointsToolStripMenuItem.Text = "&10 Points"
        '
        'PointsToolStripMenuItem1
        '
        Me.PointsToolStripMenuItem1.Image = CType(resources.GetObject("PointsToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PointsToolStripMenuItem1.Name = "PointsToolStripMenuItem1"
        Me.PointsToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.PointsToolStripMenuItem1.Text = "&25 Points"
        '
        'PointsToolStripMenuItem2
        '
        Me.PointsToolStripMenuItem2.Image = CType(resources.GetObject("PointsToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.PointsToolStripMenuItem2.Name = "PointsToolStripMenuItem2"
        Me.PointsToolStripMenuItem2.Size = New System.Drawing.Size(212, 22)
        Me.PointsToolStripMenuItem2.Text = "&50 Points"
        '
        'PointsToolStripMenuItem3
        '
        Me.PointsToolStripMenuItem3.Image = CType(resources.GetObject("PointsToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.PointsToolStripMenuItem3.Name = "PointsToolStripMenuItem3"
        Me.PointsToolStripMenuItem3.Size = New System.Drawing.Size(212, 22)
        Me.PointsToolStripMenuItem3.Text = "&75 Points"
        '
        'PointsToolStripMenuItem4
        '
        Me.PointsToolStripMenuItem4.Image = CType(resources.GetObject("PointsToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.PointsToolStripMenuItem4.Name = "PointsToolStripMenuItem4"
        Me.PointsToolStripMenuItem4.Size = New System.Drawing.Size(212, 22)
        Me.PointsToolStripMenuItem4.Text = "&100 Points"
        '
        'BulletsToolStripMenuItem
        '
        Me.BulletsToolStripMenuItem.Image = CType(resources.GetObject("BulletsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BulletsToolStripMenuItem.Name = "BulletsToolStripMenuItem"
        Me.BulletsToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Period"
        Me.BulletsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.OemPeriod), System.Windows.Forms.Keys)
        Me.BulletsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.BulletsToolStripMenuItem.Text = "&Bullets"
        '
        'InsertImageToolStripMenuItem
        '
        Me.InsertImageToolStripMenuItem.Image = CType(resources.GetObject("InsertImageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InsertImageToolStripMenuItem.Name = "InsertImageToolStripMenuItem"
        Me.InsertImageToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.InsertImageToolStripMenuItem.Text = "&Insert Image"
        '
        'SenorPiggyToolStripMenuItem
        '
        Me.SenorPiggyToolStripMenuItem.Image = CType(resources.GetObject("SenorPiggyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SenorPiggyToolStripMenuItem.Name = "SenorPiggyToolStripMenuItem"
        Me.SenorPiggyToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SenorPiggyToolStripMenuItem.Text = "Pig Mode"
        Me.SenorPiggyToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullscreenToolStripMenuItem1, Me.OverlayModeToolStripMenuItem, Me.StickyNoteModeToolStripMenuItem, Me.ToolStripSeparator12, Me.OpacityToolStripMenuItem, Me.StayOnTopToolStripMenuItem, Me.ToolbarToolStripMenuItem, Me.ToolStripSeparator25, Me.ZoomInToolStripMenuItem, Me.ZoomOutToolStripMenuItem, Me.ToolStripSeparator14, Me.WindowModeToolStripMenuItem, Me.BorderlessModeToolStripMenuItem, Me.ToolStripSeparator13, Me.OpaqueToolStripMenuItem})
        Me.WindowToolStripMenuItem.Image = CType(resources.GetObject("WindowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.WindowToolStripMenuItem.Text = "&Window"
        '
        'FullscreenToolStripMenuItem1
        '
        Me.FullscreenToolStripMenuItem1.Image = CType(resources.GetObject("FullscreenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FullscreenToolStripMenuItem1.Name = "FullscreenToolStripMenuItem1"
        Me.FullscreenToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullscreenToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.FullscreenToolStripMenuItem1.Text = "&Full Screen"
        '
        'OverlayModeToolStripMenuItem
        '
        Me.OverlayModeToolStripMenuItem.Image = CType(resources.GetObject("OverlayModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OverlayModeToolStripMenuItem.Name = "OverlayModeToolStripMenuItem"
        Me.OverlayModeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.OverlayModeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.OverlayModeToolStripMenuItem.Text = "&Overlay Mode"
        '
        'StickyNoteModeToolStripMenuItem
        '
        Me.StickyNoteModeToolStripMenuItem.Image = CType(resources.GetObject("StickyNoteModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StickyNoteModeToolStripMenuItem.Name = "StickyNoteModeToolStripMenuItem"
        Me.StickyNoteModeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.StickyNoteModeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.StickyNoteModeToolStripMenuItem.Text = "Sticky Note Mode"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(201, 6)
        '
        'OpacityToolStripMenuItem
        '
        Me.OpacityToolStripMenuItem.Image = CType(resources.GetObject("OpacityToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpacityToolStripMenuItem.Name = "OpacityToolStripMenuItem"
        Me.OpacityToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.OpacityToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.OpacityToolStripMenuItem.Text = "&Change Opacity"
        '
        'StayOnTopToolStripMenuItem
        '
        Me.StayOnTopToolStripMenuItem.Image = CType(resources.GetObject("StayOnTopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StayOnTopToolStripMenuItem.Name = "StayOnTopToolStripMenuItem"
        Me.StayOnTopToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.StayOnTopToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.StayOnTopToolStripMenuItem.Text = "&Stay on Top"
        '
        'ToolbarToolStripMenuItem
        '
        Me.ToolbarToolStripMenuItem.Image = CType(resources.GetObject("ToolbarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToolbarToolStripMenuItem.Name = "ToolbarToolStripMenuItem"
        Me.ToolbarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.ToolbarToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ToolbarToolStripMenuItem.Text = "&Toolbar"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(201, 6)
        '
        'ZoomInToolStripMenuItem
        '
        Me.ZoomInToolStripMenuItem.Image = CType(resources.GetObject("ZoomInToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZoomInToolStripMenuItem.Name = "ZoomInToolStripMenuItem"
        Me.ZoomInToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ZoomInToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ZoomInToolStripMenuItem.Text = "&Zoom In"
        '
        'ZoomOutToolStripMenuItem
        '
        Me.ZoomOutToolStripMenuItem.Image = CType(resources.GetObject("ZoomOutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZoomOutToolStripMenuItem.Name = "ZoomOutToolStripMenuItem"
        Me.ZoomOutToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ZoomOutToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ZoomOutToolStripMenuItem.Text = "&Zoom Out"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(201, 6)
        '
        'WindowModeToolStripMenuItem
        '
        Me.WindowModeToolStripMenuItem.Image = CType(resources.GetObject("WindowModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindowModeToolStripMenuItem.Name = "WindowModeToolStripMenuItem"
        Me.WindowModeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.WindowModeToolStripMenuItem.Text = "&Windowed Mode"
        '
        'BorderlessModeToolStripMenuItem
        '
        Me.BorderlessModeToolStripMenuItem.Image = CType(resources.GetObject("BorderlessModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BorderlessModeToolStripMenuItem.Name = "BorderlessModeToolStripMenuItem"
        Me.BorderlessModeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.BorderlessModeToolStripMenuItem.Text = "&Borderless Mode"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(201, 6)
        '
        'OpaqueToolStripMenuItem
        '
        Me.OpaqueToolStripMenuItem.Image = CType(resources.GetObject("OpaqueToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpaqueToolStripMenuItem.Name = "OpaqueToolStripMenuItem"
        Me.OpaqueToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.OpaqueToolStripMenuItem.Text = "&Opaque"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpecialCharactersToolStripMenuItem1, Me.ScreenShotToolStripMenuItem, Me.ScreenShotToolStripMenuItem1, Me.EmailDocumentToolStripMenuItem, Me.ClipboardManagerToolStripMenuItem, Me.SpeakTheTextToolStripMenuItem1, Me.CommandToolToolStripMenuItem1})
        Me.ToolsToolStripMenuItem.Image = CType(resources.GetObject("ToolsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'SpecialCharactersToolStripMenuItem1
        '
        Me.SpecialCharactersToolStripMenuItem1.Image = CType(resources.GetObject("SpecialCharactersToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SpecialCharactersToolStripMenuItem1.Name = "SpecialCharactersToolStripMenuItem1"
        Me.SpecialCharactersToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.SpecialCharactersToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.SpecialCharactersToolStripMenuItem1.Text = "&Special Characters"
        '
        'ScreenShotToolStripMenuItem
        '
        Me.ScreenShotToolStripMenuItem.Image = CType(resources.GetObject("ScreenShotToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ScreenShotToolStripMenuItem.Name = "ScreenShotToolStripMenuItem"
        Me.ScreenShotToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ScreenShotToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ScreenShotToolStripMenuItem.Text = "&Screen Shot"
        '
        'ScreenShotToolStripMenuItem1
        '
        Me.ScreenShotToolStripMenuItem1.Image = CType(resources.GetObject("ScreenShotToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ScreenShotToolStripMenuItem1.Name = "ScreenShotToolStripMenuItem1"
        Me.ScreenShotToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ScreenShotToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.ScreenShotToolStripMenuItem1.Text = "&Screen Shot"
        '
        'EmailDocumentToolStripMenuItem
        '
        Me.EmailDocumentToolStripMenuItem.Image = CType(resources.GetObject("EmailDocumentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EmailDocumentToolStripMenuItem.Name = "EmailDocumentToolStripMenuItem"
        Me.EmailDocumentToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.EmailDocumentToolStripMenuItem.Text = "&Email Document"
        '
        'ClipboardManagerToolStripMenuItem
        '
        Me.ClipboardManagerToolStripMenuItem.Image = CType(resources.GetObject("ClipboardManagerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClipboardManagerToolStripMenuItem.Name = "ClipboardManagerToolStripMenuItem"
        Me.ClipboardManagerToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ClipboardManagerToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ClipboardManagerToolStripMenuItem.Text = "&Clipboard Viewer"
        '
        'SpeakTheTextToolStripMenuItem1
        '
        Me.SpeakTheTextToolStripMenuItem1.Image = CType(resources.GetObject("SpeakTheTextToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SpeakTheTextToolStripMenuItem1.Name = "SpeakTheTextToolStripMenuItem1"
        Me.SpeakTheTextToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SpeakTheTextToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.SpeakTheTextToolStripMenuItem1.Text = "&Text to Speech"
        '
        'CommandToolToolStripMenuItem1
        '
        Me.CommandToolToolStripMenuItem1.Image = CType(resources.GetObject("CommandToolToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CommandToolToolStripMenuItem1.Name = "CommandToolToolStripMenuItem1"
        Me.CommandToolToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.CommandToolToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.CommandToolToolStripMenuItem1.Text = "&Command Tool"
        '
        'DocumentToolStripMenuItem
        '
        Me.DocumentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ClearToolStripMenuItem1, Me.ToolStripSeparator22, Me.AutosaveToolStripMenuItem1, Me.LoadAutosaveToolStripMenuItem})
        Me.DocumentToolStripMenuItem.Image = CType(resources.GetObject("DocumentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DocumentToolStripMenuItem.Name = "DocumentToolStripMenuItem"
        Me.DocumentToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DocumentToolStripMenuItem.Text = "&Document"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ClearToolStripMenuItem1
        '
        Me.ClearToolStripMenuItem1.Image = CType(resources.GetObject("ClearToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ClearToolStripMenuItem1.Name = "ClearToolStripMenuItem1"
        Me.ClearToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.ClearToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ClearToolStripMenuItem1.Text = "&Clear"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(149, 6)
        '
        'AutosaveToolStripMenuItem1
        '
        Me.AutosaveToolStripMenuItem1.Image = CType(resources.GetObject("AutosaveToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AutosaveToolStripMenuItem1.Name = "AutosaveToolStripMenuItem1"
        Me.AutosaveToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AutosaveToolStripMenuItem1.Text = "&Autosave"
        '
        'LoadAutosaveToolStripMenuItem
        '
        Me.LoadAutosaveToolStripMenuItem.Image = CType(resources.GetObject("LoadAutosaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadAutosaveToolStripMenuItem.Name = "LoadAutosaveToolStripMenuItem"
        Me.LoadAutosaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadAutosaveToolStripMenuItem.Text = "&Load Autosave"
        '
        'JotToolStripMenuItem
        '
        Me.JotToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.SupportCenterToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.CommandListToolStripMenuItem, Me.PurpleMonkeyToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.JotToolStripMenuItem.Image = CType(resources.GetObject("JotToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JotToolStripMenuItem.Name = "JotToolStripMenuItem"
        Me.JotToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.JotToolStripMenuItem.Text = "&Jot"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Image = CType(resources.GetObject("AboutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.AboutToolStripMenuItem1.Text = "&About"
        '
        'SupportCenterToolStripMenuItem
        '
        Me.SupportCenterToolStripMenuItem.Image = CType(resources.GetObject("SupportCenterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupportCenterToolStripMenuItem.Name = "SupportCenterToolStripMenuItem"
        Me.SupportCenterToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.SupportCenterToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SupportCenterToolStripMenuItem.Text = "&Support Center"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Image = CType(resources.GetObject("CheckForUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "&Check for Updates"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoQuestionsModeToolStripMenuItem, Me.TitleBarSettingsToolStripMenuItem, Me.ToolStripSeparator3, Me.SmallToolStripMenuItem1, Me.MediumToolStripMenuItem1, Me.LargeToolStripMenuItem1, Me.ToolStripSeparator7, Me.ModernToolStripMenuItem1, Me.ClassicToolStripMenuItem1})
        Me.OptionsToolStripMenuItem.Image = CType(resources.GetObject("OptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.OptionsToolStripMenuItem.Text = "&Settings"
        '
        'NoQuestionsModeToolStripMenuItem
        '
        Me.NoQuestionsModeToolStripMenuItem.Image = CType(resources.GetObject("NoQuestionsModeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NoQuestionsModeToolStripMenuItem.Name = "NoQuestionsModeToolStripMenuItem"
        Me.NoQuestionsModeToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.NoQuestionsModeToolStripMenuItem.Text = "&No Questions Mode"
        '
        'TitleBarSettingsToolStripMenuItem
        '
        Me.TitleBarSettingsToolStripMenuItem.Image = CType(resources.GetObject("TitleBarSettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TitleBarSettingsToolStripMenuItem.Name = "TitleBarSettingsToolStripMenuItem"
        Me.TitleBarSettingsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TitleBarSettingsToolStripMenuItem.Text = "&Title Bar Settings"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(178, 6)
        '
        'SmallToolStripMenuItem1
        '
        Me.SmallToolStripMenuItem1.Checked = True
        Me.SmallToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SmallToolStripMenuItem1.Image = CType(resources.GetObject("SmallToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SmallToolStripMenuItem1.Name = "SmallToolStripMenuItem1"
        Me.SmallToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.SmallToolStripMenuItem1.Text = "&Default Menu Size"
        '
        'MediumToolStripMenuItem1
        '
        Me.MediumToolStripMenuItem1.Image = CType(resources.GetObject("MediumToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.MediumToolStripMenuItem1.Name = "MediumToolStripMenuItem1"
        Me.MediumToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.MediumToolStripMenuItem1.Text = "&Large Menu Size"
        '
        'LargeToolStripMenuItem1
        '
        Me.LargeToolStripMenuItem1.Image = CType(resources.GetObject("LargeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.LargeToolStripMenuItem1.Name = "LargeToolStripMenuItem1"
        Me.LargeToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.LargeToolStripMenuItem1.Text = "&Giant Menu Size"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(178, 6)
        '
        'ModernToolStripMenuItem1
        '
        Me.ModernToolStripMenuItem1.Checked = True
        Me.ModernToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ModernToolStripMenuItem1.Image = CType(resources.GetObject("ModernToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ModernToolStripMenuItem1.Name = "ModernToolStripMenuItem1"
        Me.ModernToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ModernToolStripMenuItem1.Text = "&Modern Menu Style "
        '
        'ClassicToolStripMenuItem1
        '
        Me.ClassicToolStripMenuItem1.Image = CType(resources.GetObject("ClassicToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ClassicToolStripMenuItem1.Name = "ClassicToolStripMenuItem1"
        Me.ClassicToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ClassicToolStripMenuItem1.Text = "&Classic Menu Style"
        '
        'CommandListToolStripMenuItem
        '
        Me.CommandListToolStripMenuItem.Image = CType(resources.GetObject("CommandListToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CommandListToolStripMenuItem.Name = "CommandListToolStripMenuItem"
        Me.CommandListToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CommandListToolStripMenuItem.Text = "&Command List"
        '
        'PurpleMonkeyToolStripMenuItem
        '
        Me.PurpleMonkeyToolStripMenuItem.Image = CType(resources.GetObject("PurpleMonkeyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PurpleMonkeyToolStripMenuItem.Name = "PurpleMonkeyToolStripMenuItem"
        Me.PurpleMonkeyToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PurpleMonkeyToolStripMenuItem.Text = "Purple Monkey"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 25)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(363, 250)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripSeparator19, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator18, Me.ToolStripButton13, Me.ToolStripButton9, Me.ToolStripSeparator30, Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripButton1, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator24, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator4, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator29, Me.DecreaseIndentButton, Me.IncreaseIndentButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(363, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Menu (Shift+F10)"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Undo (Ctrl+Z)"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Redo (Ctrl+Y)"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Increase Font Size (Ctrl+Shift+Period)"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Decrease Font Size (Ctrl+Shift+Comma)"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PtSizeToolStripMenuItem5, Me.PtSizeToolStripMenuItem6, Me.PtSizeToolStripMenuItem7, Me.PtSizeToolStripMenuItem8, Me.PtSizeToolStripMenuItem9, Me.PtSizeToolStripMenuItem10, Me.ToolStripSeparator16, Me.CustomToolStripMenuItem1})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "Font Size"
        '
        'PtSizeToolStripMenuItem5
        '
        Me.PtSizeToolStripMenuItem5.Image = CType(resources.GetObject("PtSizeToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem5.Name = "PtSizeToolStripMenuItem5"
        Me.PtSizeToolStripMenuItem5.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem5.Text = "&10pt Size"
        '
        'PtSizeToolStripMenuItem6
        '
        Me.PtSizeToolStripMenuItem6.Image = CType(resources.GetObject("PtSizeToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem6.Name = "PtSizeToolStripMenuItem6"
        Me.PtSizeToolStripMenuItem6.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem6.Text = "&12pt Size"
        '
        'PtSizeToolStripMenuItem7
        '
        Me.PtSizeToolStripMenuItem7.Image = CType(resources.GetObject("PtSizeToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem7.Name = "PtSizeToolStripMenuItem7"
        Me.PtSizeToolStripMenuItem7.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem7.Text = "&20pt Size"
        '
        'PtSizeToolStripMenuItem8
        '
        Me.PtSizeToolStripMenuItem8.Image = CType(resources.GetObject("PtSizeToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem8.Name = "PtSizeToolStripMenuItem8"
        Me.PtSizeToolStripMenuItem8.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem8.Text = "&50pt Size"
        '
        'PtSizeToolStripMenuItem9
        '
        Me.PtSizeToolStripMenuItem9.Image = CType(resources.GetObject("PtSizeToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem9.Name = "PtSizeToolStripMenuItem9"
        Me.PtSizeToolStripMenuItem9.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem9.Text = "&75pt Size"
        '
        'PtSizeToolStripMenuItem10
        '
        Me.PtSizeToolStripMenuItem10.Image = CType(resources.GetObject("PtSizeToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.PtSizeToolStripMenuItem10.Name = "PtSizeToolStripMenuItem10"
        Me.PtSizeToolStripMenuItem10.Size = New System.Drawing.Size(126, 22)
        Me.PtSizeToolStripMenuItem10.Text = "&100pt Size"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(123, 6)
        '
        'CustomToolStripMenuItem1
        '
        Me.CustomToolStripMenuItem1.Image = CType(resources.GetObject("CustomToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem1.Name = "CustomToolStripMenuItem1"
        Me.CustomToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.CustomToolStripMenuItem1.Text = "&Custom"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteToolStripMenuItem1, Me.BlackToolStripMenuItem1, Me.BlueToolStripMenuItem1, Me.GreenToolStripMenuItem1, Me.RedToolStripMenuItem1, Me.OrangeToolStripMenuItem2, Me.YellowToolStripMenuItem1, Me.PinkToolStripMenuItem2, Me.PurpleToolStripMenuItem2, Me.ToolStripSeparator17, Me.CustomToolStripMenuItem4})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton2.Text = "Font Color"
        '
        'WhiteToolStripMenuItem1
        '
        Me.WhiteToolStripMenuItem1.Image = CType(resources.GetObject("WhiteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.WhiteToolStripMenuItem1.Name = "WhiteToolStripMenuItem1"
        Me.WhiteToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.WhiteToolStripMenuItem1.Text = "&White"
        '
        'BlackToolStripMenuItem1
        '
        Me.BlackToolStripMenuItem1.Image = CType(resources.GetObject("BlackToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BlackToolStripMenuItem1.Name = "BlackToolStripMenuItem1"
        Me.BlackToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.BlackToolStripMenuItem1.Text = "&Black"
        '
        'BlueToolStripMenuItem1
        '
        Me.BlueToolStripMenuItem1.Image = CType(resources.GetObject("BlueToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BlueToolStripMenuItem1.Name = "BlueToolStripMenuItem1"
        Me.BlueToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.BlueToolStripMenuItem1.Text = "&Blue"
        '
        'GreenToolStripMenuItem1
        '
        Me.GreenToolStripMenuItem1.Image = CType(resources.GetObject("GreenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.GreenToolStripMenuItem1.Name = "GreenToolStripMenuItem1"
        Me.GreenToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.GreenToolStripMenuItem1.Text = "&Green"
        '
        'RedToolStripMenuItem1
        '
        Me.RedToolStripMenuItem1.Image = CType(resources.GetObject("RedToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.RedToolStripMenuItem1.Name = "RedToolStripMenuItem1"
        Me.RedToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.RedToolStripMenuItem1.Text = "&Red"
        '
        'OrangeToolStripMenuItem2
        '
        Me.OrangeToolStripMenuItem2.Image = CType(resources.GetObject("OrangeToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.OrangeToolStripMenuItem2.Name = "OrangeToolStripMenuItem2"
        Me.OrangeToolStripMenuItem2.Size = New System.Drawing.Size(116, 22)
        Me.OrangeToolStripMenuItem2.Text = "&Orange"
        '
        'YellowToolStripMenuItem1
        '
        Me.YellowToolStripMenuItem1.Image = CType(resources.GetObject("YellowToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.YellowToolStripMenuItem1.Name = "YellowToolStripMenuItem1"
        Me.YellowToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.YellowToolStripMenuItem1.Text = "&Yellow"
        '
        'PinkToolStripMenuItem2
        '
        Me.PinkToolStripMenuItem2.Image = CType(resources.GetObject("PinkToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.PinkToolStripMenuItem2.Name = "PinkToolStripMenuItem2"
        Me.PinkToolStripMenuItem2.Size = New System.Drawing.Size(116, 22)
        Me.PinkToolStripMenuItem2.Text = "&Pink"
        '
        'PurpleToolStripMenuItem2
        '
        Me.PurpleToolStripMenuItem2.Image = CType(resources.GetObject("PurpleToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.PurpleToolStripMenuItem2.Name = "PurpleToolStripMenuItem2"
        Me.PurpleToolStripMenuItem2.Size = New System.Drawing.Size(116, 22)
        Me.PurpleToolStripMenuItem2.Text = "&Purple"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(113, 6)
        '
        'CustomToolStripMenuItem4
        '
        Me.CustomToolStripMenuItem4.Image = CType(resources.GetObject("CustomToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.CustomToolStripMenuItem4.Name = "CustomToolStripMenuItem4"
        Me.CustomToolStripMenuItem4.Size = New System.Drawing.Size(116, 22)
        Me.CustomToolStripMenuItem4.Text = "&Custom"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Highlight (Ctrl+H)"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Bullets (Ctrl+Period)"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Superscript (Ctrl+Plus)"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Bold (Ctrl+B)"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Italic (Ctrl+I)"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Underline (Ctrl+U)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton6.Text = "Zoom In (Ctrl+Shift+I)"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton7.Text = "Zoom Out (Ctrl+Shift+O)"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 25)
        '
        'DecreaseIndentButton
        '
        Me.DecreaseIndentButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DecreaseIndentButton.Image = CType(resources.GetObject("DecreaseIndentButton.Image"), System.Drawing.Image)
        Me.DecreaseIndentButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DecreaseIndentButton.Name = "DecreaseIndentButton"
        Me.DecreaseIndentButton.Size = New System.Drawing.Size(23, 20)
        Me.DecreaseIndentButton.Text = "Decrease Indent (Alt+Left)"
        '
        'IncreaseIndentButton
        '
        Me.IncreaseIndentButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IncreaseIndentButton.Image = CType(resources.GetObject("IncreaseIndentButton.Image"), System.Drawing.Image)
        Me.IncreaseIndentButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IncreaseIndentButton.Name = "IncreaseIndentButton"
        Me.IncreaseIndentButton.Size = New System.Drawing.Size(23, 20)
        Me.IncreaseIndentButton.Text = "Increase Indent (Alt+Right)"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImage = CType(resources.GetObject("ToolStrip2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartSpeechButton, Me.ToolStripSeparator21, Me.StopSpeechButton, Me.ToolStripSeparator26, Me.ResumeSpeechButton, Me.ToolStripSeparator27, Me.PauseSpeechButton})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 275)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(363, 25)
        Me.ToolStrip2.TabIndex = 2
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'StartSpeechButton
        '
        Me.StartSpeechButton.Image = CType(resources.GetObject("StartSpeechButton.Image"), System.Drawing.Image)
        Me.StartSpeechButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StartSpeechButton.Name = "StartSpeechButton"
        Me.StartSpeechButton.Size = New System.Drawing.Size(51, 22)
        Me.StartSpeechButton.Text = "Start"
        Me.StartSpeechButton.ToolTipText = "Start reading the document"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
        '
        'StopSpeechButton
        '
        Me.StopSpeechButton.Image = CType(resources.GetObject("StopSpeechButton.Image"), System.Drawing.Image)
        Me.StopSpeechButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StopSpeechButton.Name = "StopSpeechButton"
        Me.StopSpeechButton.Size = New System.Drawing.Size(51, 22)
        Me.StopSpeechButton.Text = "Stop"
        Me.StopSpeechButton.ToolTipText = "Stop reading"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 25)
        '
        'ResumeSpeechButton
        '
        Me.ResumeSpeechButton.Image = CType(resources.GetObject("ResumeSpeechButton.Image"), System.Drawing.Image)
        Me.ResumeSpeechButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResumeSpeechButton.Name = "ResumeSpeechButton"
        Me.ResumeSpeechButton.Size = New System.Drawing.Size(69, 22)
        Me.ResumeSpeechButton.Text = "Resume"
        Me.ResumeSpeechButton.ToolTipText = "Resume from paused location"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 25)
        '
        'PauseSpeechButton
        '
        Me.PauseSpeechButton.Image = CType(resources.GetObject("PauseSpeechButton.Image"), System.Drawing.Image)
        Me.PauseSpeechButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PauseSpeechButton.Name = "PauseSpeechButton"
        Me.PauseSpeechButton.Size = New System.Drawing.Size(58, 22)
        Me.PauseSpeechButton.Text = "Pause"
        Me.PauseSpeechButton.ToolTipText = "Pause reading"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(363, 300)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "DaldaLor"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
