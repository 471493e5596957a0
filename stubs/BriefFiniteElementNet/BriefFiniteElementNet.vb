' Stand-in for the finite-element library BriefFiniteElementNet, which no package registry serves
' here. It holds only the types that the application names as field types; none of their members
' is called, so none is written.
Public Class Model
End Class

Public Class Node
End Class

Namespace Elements
    Public Class BarElement
    End Class
End Namespace
