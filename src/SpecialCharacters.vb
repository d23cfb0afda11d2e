''' <summary>
''' A small window of special characters and symbols, opened by an editor window as its owner.
''' Clicking one puts it in at that editor's caret.
''' </summary>
Public Class SpecialCharacters

    Private Const Characters As String = "©®™°±×÷€£¥¢§¶•…—–½¼¾«»¿¡µ†‰∞≠≤≥√"

    Private Sub SpecialCharacters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each character As Char In Characters
            Dim characterButton As New Button With {.Text = character, .Size = New Size(32, 32)}
            AddHandler characterButton.Click, AddressOf CharacterButton_Click
            FlowLayoutPanel1.Controls.Add(characterButton)
        Next
    End Sub

    Private Sub CharacterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Me.Owner, Form1).RichTextBox1.SelectedText = CType(sender, Button).Text
    End Sub

End Class
