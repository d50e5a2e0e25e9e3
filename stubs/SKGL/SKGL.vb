' Stand-in for the SKGL licence-key library, written for this project from what lic.vb calls.
' It makes no keys and validates none: every key is refused, so the program stays in trial mode.
Namespace SKGL

    Public Class Generate
        Public Property secretPhase As String

        ' A number computed from this machine (its name and user), the same at every call.
        Public ReadOnly Property MachineCode As Integer
            Get
                Dim code As Integer = 0
                For Each c As Char In Environment.MachineName & Environment.UserName
                    code = (code * 31 + AscW(c)) And &HFFFFFF
                Next
                Return code
            End Get
        End Property
    End Class

    Public Class Validate
        Public Property secretPhase As String
        Public Property Key As String

        ' No key is valid: this stand-in refuses every key.
        Public ReadOnly Property IsValid As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsExpired As Boolean
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property SetTime As Integer
        Public ReadOnly Property DaysLeft As Integer
    End Class

End Namespace
