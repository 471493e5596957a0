' Adds no code of its own to the wait window form.
Public Class waitWindow

End Class
