''' <summary>
''' Runs the built program under mono as its own process and fails if it exits within five seconds,
''' reporting its standard error; otherwise the process is killed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndKeepsItsEditorOpen()
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DaldaLor.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(start)
            If program.WaitForExit(5000) Then
                Assert.True(False, "the program ended at its start: " & program.StandardError.ReadToEnd())
            End If
            program.Kill()
        End Using
    End Sub

End Class
