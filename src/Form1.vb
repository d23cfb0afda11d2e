Imports System.Speech

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DecreaseSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The voice behind the speech toolbar; it stays Nothing until the first Start makes it.
    ''' </summary>
    Dim SpeechSynth As Synthesis.SpeechSynthesizer

End Class
