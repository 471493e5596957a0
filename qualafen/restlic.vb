' Class holding one private key string, Nothing until assigned.
Public Class restlic
    Private _key As String
End Class
