''' <summary>
''' The time spinners of the main window.
''' </summary>
Public Class nud
    Inherits NumericUpDown

    ' Typed digits count as soon as the value is read, as on Windows; Mono keeps them in the text
    ' until the box loses focus, so Enter would start the timer with the old value.
    Public Shadows Property Value() As Decimal
        Get
            If UserEdit Then ValidateEditText()
            Return MyBase.Value
        End Get
        Set(ByVal value As Decimal)
            MyBase.Value = value
        End Set
    End Property
End Class
