Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

' The tests share one display and the program's default forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows the way a user's clicks do, and plays the servers that the
''' tests' App.config points at.
''' </summary>
Module TestSupport

    ''' <summary>A shown editor window, as the program opens it.</summary>
    Function NewEditor() As DaldaLor.Form1
        Dim editor As New DaldaLor.Form1()
        editor.Show()
        Return editor
    End Function

    ''' <summary>Raises a control's Click event, as a mouse click does.</summary>
    Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The newest open window with this title.</summary>
    Function OpenForm(title As String) As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Text = title)
    End Function

    ''' <summary>Runs action, closing each message box it shows, and counts them.</summary>
    Function CountMessageBoxes(action As Action) As Integer
        Dim count As Integer = 0
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        count += 1
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return count
    End Function

    ''' <summary>Answers the next file dialog with fileName, as a user types it and clicks OK.</summary>
    Function AnswerFileDialog(fileName As String) As IDisposable
        Dim answerer As New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub()
                                      Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "DialogForm")
                                      If dialog Is Nothing Then Return
                                      answerer.Stop()
                                      dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                      CType(dialog.AcceptButton, Button).PerformClick()
                                  End Sub
        answerer.Start()
        Return answerer
    End Function

    ''' <summary>Answers one request at the tests' update address with body.</summary>
    Function ServeVersion(body As String) As IDisposable
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:8765/")
        listener.Start()
        listener.BeginGetContext(Sub(result)
                                     Dim context = listener.EndGetContext(result)
                                     Dim bytes = Text.Encoding.ASCII.GetBytes(body)
                                     context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                                     context.Response.Close()
                                 End Sub, Nothing)
        Return listener
    End Function

    ''' <summary>Takes one message at the tests' SMTP address and gives its DATA part.</summary>
    Function ReceiveMail() As Task(Of String)
        Dim listener As New TcpListener(IPAddress.Loopback, 8725)
        listener.Start()
        Return Task.Run(Function()
                            Using client = listener.AcceptTcpClient()
                                listener.Stop()
                                Dim reader As New StreamReader(client.GetStream())
                                Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbCrLf}
                                Dim data As New Text.StringBuilder()
                                writer.WriteLine("220 localhost")
                                Dim line = reader.ReadLine()
                                While line IsNot Nothing AndAlso Not line.StartsWith("QUIT")
                                    If line.StartsWith("DATA") Then
                                        writer.WriteLine("354 go on")
                                        line = reader.ReadLine()
                                        While line <> "."
                                            data.AppendLine(line)
                                            line = reader.ReadLine()
                                        End While
                                    End If
                                    writer.WriteLine("250 ok")
                                    line = reader.ReadLine()
                                End While
                                writer.WriteLine("221 bye")
                                Return data.ToString()
                            End Using
                        End Function)
    End Function

End Module
