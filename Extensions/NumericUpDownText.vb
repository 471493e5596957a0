' Numeric input box used wherever the application reads a value typed as text.
Public Class NumericUpDownText
    Inherits NumericUpDown
End Class
