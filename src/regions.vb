''' <summary>
''' Holds a title, a whole-number count and a fractional share for one entry, set by the constructor
''' and exposed through unchecked read-write properties.
''' </summary>
Public Class regions
#Region "General declarations"

    Private _title As String
    Private _value As Long
    Private _value_percent As Double

#End Region

    ''' <summary>
    ''' The share arrives as valuePercent and is stored unchanged; nothing here computes it from
    ''' Value or limits its range.
    ''' </summary>
    Sub New(ByVal Title As String, ByVal Value As Long, ByVal valuePercent As Double)
        _title = Title
        _value = Value
        _value_percent = valuePercent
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

End Class
