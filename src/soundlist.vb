''' <summary>
''' An entry of the alarm sound list: the text shown, and the resource key or file path behind it.
''' </summary>
Public Class soundlist
    Public ItemData As String
    Private name As String

    Public Sub New(ByVal name As String, ByVal itemdata As String)
        Me.name = name
        Me.ItemData = itemdata
    End Sub

    ' The combo box shows, and sorts by, this text.
    Public Overrides Function ToString() As String
        Return name
    End Function
End Class
