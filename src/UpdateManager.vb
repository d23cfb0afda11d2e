Imports System.Configuration
Imports System.Net

''' <summary>
''' Reads the latest version number (plain text) from the UpdateAddress setting in App.config and
''' compares it with the program's own version. A missing part of the number counts as 0, so
''' "5.0" equals 5.0.0.0.
''' </summary>
Public Class UpdateManager

    Private Sub UpdateManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim latestText As String
            Using client As New WebClient()
                latestText = client.DownloadString(ConfigurationManager.AppSettings("UpdateAddress")).Trim()
            End Using
            Dim latest As New Version(String.Join(".", (latestText & ".0.0.0").Split("."c), 0, 4))
            If latest > My.Application.Info.Version Then
                Label1.Text = "DaldaLor " & latestText & " is available." & vbNewLine & "You have version " & My.Application.Info.Version.ToString(2) & "."
            Else
                Label1.Text = "DaldaLor is up to date."
            End If
        Catch ex As Exception
            Label1.Text = "The update check failed:" & vbNewLine & ex.Message
        End Try
    End Sub

End Class
