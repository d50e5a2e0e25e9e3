''' <summary>
''' Holds a title, a Long value, a Double percentage and a Url string; the four-argument constructor
''' assigns each property from its matching argument, with no checks on any of them.
''' </summary>
Public Class outbondLinks
    Public Property Title As String
    Public Property Value As Long
    Public Property Value_percent As Double
    Public Property Url As String
    Public Sub New(ByVal title As String, ByVal value As Long, ByVal value_percent As Double, ByVal url As String)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
        Me.Url = url
    End Sub
End Class
