''' <summary>
''' Question and answer pair with an optional ImageURL: the two-argument constructor sets ImageURL
''' to String.Empty, and the three-argument one chains to it, then replaces ImageURL.
''' </summary>
Friend Class popularQandA
    Public Sub New(ByVal question As String, ByVal answer As String)
        Me.Question = question
        Me.Answer = answer
        Me.ImageURL = String.Empty
    End Sub
    Public Sub New(ByVal question As String, ByVal answer As String, ByVal imageURL As String)
        Me.New(question, answer)
        Me.ImageURL = imageURL
    End Sub
    Public Property Question As String
    Public Property Answer As String
    Public Property ImageURL As String
End Class
