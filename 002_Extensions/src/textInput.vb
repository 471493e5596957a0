' Keeps the dialog's text and a string-to-string function for the input.
Public Class textInput
    Public txt As String
    Dim inputFunction As Func(Of String, String)
End Class
