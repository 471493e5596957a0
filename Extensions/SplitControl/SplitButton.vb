' Button that opens its ContextMenuStrip as the choice of its split part.
Namespace SplitControl
Public Class SplitButton
    Inherits Button
End Class
End Namespace
