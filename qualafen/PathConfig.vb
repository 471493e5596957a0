''' <summary>
''' Holds three private path strings, each Nothing until assigned.
''' </summary>
Friend Module PathConfig
    Private _firstPath As String
    Private _secondPath As String
    Private _thirdPath As String
End Module
