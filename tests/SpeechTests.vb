Imports System.IO

Public Class SpeechTests

    ''' <summary>
    ''' Printed swaps Console.Out for a StringWriter while the action runs and puts the old writer
    ''' back in Finally, so even a failing action leaves later output going to the console. It
    ''' returns everything that was written.
    ''' </summary>
    Private Function Printed(action As Action) As String
        Dim output As New StringWriter()
        Dim console As TextWriter = System.Console.Out
        System.Console.SetOut(output)
        Try
            action()
        Finally
            System.Console.SetOut(console)
        End Try
        Return output.ToString()
    End Function

    <Fact>
    Public Sub StartReadsTheDocumentAndPauseResumeStopReachTheReading()
        Dim editor = NewEditor()
        editor.RichTextBox1.Text = "Read me aloud"
        ' The synthesizer prints the text it reads and a bracketed note on pause, resume and stop,
        ' so each button is checked by what it printed.
        Assert.Contains("Read me aloud", Printed(Sub() editor.StartSpeechButton.PerformClick()))
        Assert.Contains("paused", Printed(Sub() editor.PauseSpeechButton.PerformClick()))
        Assert.Contains("resumed", Printed(Sub() editor.ResumeSpeechButton.PerformClick()))
        Assert.Contains("stopped", Printed(Sub() editor.StopSpeechButton.PerformClick()))
        editor.RichTextBox1.Text = "Again"
        Assert.Contains("Again", Printed(Sub() editor.SpeakTheTextToolStripMenuItem1.PerformClick()))
        editor.Close()
    End Sub

    <Fact>
    Public Sub StopPauseAndResumeBeforeStartDoNothing()
        Dim editor = NewEditor()
        ' Before any start the synthesizer is Ready, so stop, pause and resume each find nothing
        ' to act on and print nothing.
        Assert.Equal("", Printed(Sub()
                                     editor.StopSpeechButton.PerformClick()
                                     editor.PauseSpeechButton.PerformClick()
                                     editor.ResumeSpeechButton.PerformClick()
                                 End Sub))
        editor.Close()
    End Sub

End Class
