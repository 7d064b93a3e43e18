''' <summary>
''' The time spinners of the main window.
''' </summary>
Public Class nud
    Inherits NumericUpDown

    ' Typed digits count as soon as the value is read, as on Windows; Mono keeps them in the text
    ' until the box loses focus or takes Enter, and does not mark them as a user edit, so the
    ' File menu would offer no preset for a time just typed.
    Public Shadows Property Value() As Decimal
        Get
            ValidateEditText()
            Return MyBase.Value
        End Get
        Set(ByVal value As Decimal)
            MyBase.Value = value
        End Set
    End Property
End Class
