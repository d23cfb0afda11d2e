Imports System.Speech

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DecreaseSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes this field Private to Form1, visible to every part of this partial
    ''' class. It has no New, so it stays Nothing until code assigns an instance, and any member
    ''' call before that throws NullReferenceException. The short name Synthesis resolves only
    ''' through the Imports System.Speech line at the top of this file, and it needs a project
    ''' reference to the System.Speech assembly. It is not declared WithEvents, so no Handles clause
    ''' can attach to its events; handlers must be wired with AddHandler.
    ''' </summary>
    Dim SpchSynth As Synthesis.SpeechSynthesizer

End Class
