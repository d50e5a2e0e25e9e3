''' <summary>
''' Groups a title, a Long value and a Double percentage; the class computes nothing from them, so
''' the percentage is never derived from the value.
''' </summary>
Public Class organizations
    Public Property Title As String
    Public Property Value As Long
    Public Property Value_percent As Double
    Public Sub New(ByVal title As String, ByVal value As Long, ByVal value_percent As Double)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
    End Sub
End Class
