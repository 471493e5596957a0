' Keeps the dialog's text and a string-to-string function for the input.
Public Class textInput
    Public txt As String
    Dim inputFunction As Func(Of String, String)

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkButton.Click
        txt = InputTextBox.Text
    End Sub
End Class
