''' <summary>
''' The time spinners of the main window.
''' </summary>
Public Class nud
    Inherits NumericUpDown
End Class
