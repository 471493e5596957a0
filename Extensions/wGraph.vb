' Adds no code of its own to the chart window, which hosts a ZedGraph control.
Public Class wGraph

End Class
