''' <summary>
''' Plain data holders for analytics report rows, each filled once by its constructor, which copies
''' every argument into a matching property without checks or conversion. Most row kinds share a
''' title, a whole-number count in Value and a Double share in Value_percent. Some add a Url, and
''' action instead holds four text fields.
''' </summary>
Public Class action
    Property Nickname As String
    ''' <summary>
    ''' The brackets escape Type, which is a Visual Basic keyword, so the property can still be
    ''' named Type and set as Me.Type.
    ''' </summary>
    Property [Type] As String
    Property Link As String
    ''' <summary>
    ''' Kept as a String, so whatever date text is passed in is stored as given and never parsed or
    ''' checked.
    ''' </summary>
    Property Date_modified As String
    Sub New(nickname As String, type As String, link As String, date_modified As String)
        Me.Nickname = nickname
        Me.Type = type
        Me.Link = link
        Me.Date_modified = date_modified
    End Sub
End Class
Public Class campaigns
    Property Title As String
    Property Value As Long
    ''' <summary>
    ''' Nothing links this to Value: the constructor stores both as passed, so a row with Value 50
    ''' keeps whatever share the caller supplies, whether 0.5 or 50.
    ''' </summary>
    Property Value_percent As Double
    Sub New(title As String, value As Long, value_percent As Double)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
    End Sub
End Class
Public Class cities
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    Sub New(title As String, value As Long, value_percent As Double)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
    End Sub
End Class
Public Class countries
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    Sub New(title As String, value As Long, value_percent As Double)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
    End Sub
End Class
Public Class downloads
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    ''' <summary>
    ''' Url comes last in the constructor, after the same three arguments the url-less row kinds
    ''' take.
    ''' </summary>
    Property Url As String
    Sub New(title As String, value As Long, value_percent As Double, url As String)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
        Me.Url = url
    End Sub
End Class
Public Class engagementActions
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    Sub New(title As String, value As Long, value_percent As Double)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
    End Sub
End Class
Public Class engagementTimes
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    Sub New(title As String, value As Long, value_percent As Double)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
    End Sub
End Class
Public Class entrance
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    Property Url As String
    Sub New(title As String, value As Long, value_percent As Double, url As String)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
        Me.Url = url
    End Sub
End Class
Public Class events
    ''' <summary>
    ''' Backing store for Url; the getter and setter pass the text through unchanged.
    ''' </summary>
    Private _url As String
    Property Title As String
    Property Value As Long
    Property Value_percent As Double
    ''' <summary>
    ''' Held as text, as the other row kinds hold their url.
    ''' </summary>
    Property Url As String
        Get
            Return _url
        End Get
        Set(value As String)
            _url = value
        End Set
    End Property
    Sub New(title As String, value As Long, value_percent As Double, url As String)
        Me.Title = title
        Me.Value = value
        Me.Value_percent = value_percent
        ' Assigning through the property rather than the field still ends up in _url, since the
        ' setter only stores the value.
        Me.Url = url
    End Sub
End Class
''' <summary>
''' Unlike the other row kinds, exit pages carry no percentage share.
''' </summary>
Public Class exitPages
    Property Title As String
    Property Value As Long
    Property Url As String
    ''' <summary>
    ''' Takes three arguments, so calls shaped for the four-argument row kinds with a url will not
    ''' match this constructor.
    ''' </summary>
    Sub New(title As String, value As Long, url As String)
        Me.Title = title
        Me.Value = value
        Me.Url = url
    End Sub
End Class
