Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointsToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullscreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OverlayModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpacityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorderlessModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpaqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleMonkeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialCharactersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenShotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenShotToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StayOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HighlightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediumToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LargeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModernToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommandListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
