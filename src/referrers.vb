''' <summary>
''' Holds one row of a statistic: a title, a whole-number count, a fractional share and a URL. The
''' constructor sets them, and plain properties read or replace each one with no checks.
''' </summary>
Public Class referrers
#Region "General declarations"

    Private _title As String
    Private _value As Long
    Private _value_percent As Double
    Private _url As String

#End Region

    ''' <summary>
    ''' Copies the four arguments as given; Value_percent is not derived from Value here, so callers
    ''' must keep the two consistent.
    ''' </summary>
    Sub New(ByVal Title As String, ByVal Value As Long, ByVal Value_percent As Double, ByVal Url As String)
        _title = Title
        _value = Value
        _value_percent = Value_percent
        _url = Url
    End Sub

    Property Title() As String
        Get
            Return _title
        End Get
        Set(ByVal value As String)
            _title = value
        End Set
    End Property

    Property Value() As Long
        Get
            Return _value
        End Get
        Set(ByVal value As Long)
            _value = value
        End Set
    End Property

    Property Value_percent() As Double
        Get
            Return _value_percent
        End Get
        Set(ByVal value As Double)
            _value_percent = value
        End Set
    End Property

    Property Url() As String
        Get
            Return _url
        End Get
        Set(ByVal value As String)
            _url = value
        End Set
    End Property

End Class
