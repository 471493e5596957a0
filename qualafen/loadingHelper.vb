' Shared module fields holding a text encoding and source language code.
Public Module loadingHelper
    Public asciiEnc As System.Text.Encoding
    Friend _sourceLanguageCode As String

End Module
