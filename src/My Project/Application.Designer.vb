Namespace My

    ' The compiler's My template (MyType WindowsForms) supplies Sub Main; this names the window
    ' that it opens first.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DaldaLor.Form1
        End Sub

    End Class

End Namespace
