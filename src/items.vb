' Plain data records for statistics rows, plus one change-notifying flag. splitTests, tweets,
' trafficSource and webBrowsers share one shape: a title, a count and a percentage. visitor holds
' one visitor's session details, and video holds a title, a time, an action and a URL. Each
' constructor copies its arguments into the properties of the same name. threadFlag wraps an
' integer and raises VariableChanged on every assignment, so code that sets it can notify
' subscribers.
Imports System.Security.Cryptography
Imports System.Web
Imports System.Web.Script
Imports System.Web.Script.Serialization

Public Class splitTests
    Public Property Title As String
    Public Property Value As Long
    ''' <summary>
    ''' Stored as passed; nothing here derives it from Value or limits its range.
    ''' </summary>
    Public Property Value_percent As Double


    Public Sub New(Title As String, Value As Long, Value_percent As Double)

        ' Parameters share the property names and shadow them, so Me. is needed; a bare Title =
        ' Title would only assign the parameter to itself.
        Me.Title = Title
        Me.Value = Value
        Me.Value_percent = Value_percent
    End Sub

End Class
''' <summary>
''' Same title, count and percent shape as splitTests, with the same constructor behaviour.
''' </summary>
Public Class tweets
    Public Property Title As String
    Public Property Value As Long
    Public Property Value_percent As Double


    Public Sub New(Title As String, Value As Long, Value_percent As Double)

        Me.Title = Title
        Me.Value = Value
        Me.Value_percent = Value_percent
    End Sub

End Class
Public Class visitor
    ''' <summary>
    ''' Time is kept as text while Time_total is numeric, so the two are not converted into each
    ''' other here.
    ''' </summary>
    Public Property Time As String
    Public Property Time_total As Long
    Public Property Actions As Long
    Public Property Total_visits As Long
    Public Property Landing_page As String
    Public Property Web_browser As String
    Public Property Operating_system As String
    Public Property Language As String
    Public Property Geolocation As String


    ''' <summary>
    ''' Nine positional arguments in property order; several adjacent arguments share a type, so
    ''' swapping them still compiles.
    ''' </summary>
    Public Sub New(Time As String, Time_total As Long, Actions As Long, Total_visits As Long, Landing_page As String, Web_browser As String, Operating_system As String, Language As String, Geolocation As String)

        Me.Time = Time
        Me.Time_total = Time_total
        Me.Actions = Actions
        Me.Total_visits = Total_visits
        Me.Landing_page = Landing_page
        Me.Web_browser = Web_browser
        Me.Operating_system = Operating_system
        Me.Language = Language
        Me.Geolocation = Geolocation
    End Sub

End Class
''' <summary>
''' Same title, count and percent row shape as splitTests.
''' </summary>
Public Class trafficSource
    Public Property Title As String
    Public Property Value As Long
    Public Property Value_percent As Double

    Public Sub New(Title As String, Value As Long, Value_percent As Double)

        Me.Title = Title
        Me.Value = Value
        Me.Value_percent = Value_percent
    End Sub

End Class
Public Class video
    Public Property Title As String
    Public Property Time As Long
    Public Property Action As String

    Private mUrl As String
    ''' <summary>
    ''' Backed by mUrl with a plain get and set, so it behaves like an auto-property.
    ''' </summary>
    Public Property Url As String
        Get
            Return mUrl
        End Get
        Set(ByVal value As String)
            mUrl = value
        End Set
    End Property


    Public Sub New(Title As String, Time As Long, Action As String, Url As String)

        Me.Title = Title
        Me.Time = Time
        Me.Action = Action
        Me.Url = Url
    End Sub

End Class

''' <summary>
''' Same title, count and percent row shape as splitTests.
''' </summary>
Public Class webBrowsers
    Public Property Title As String
    Public Property Value As Long
    Public Property Value_percent As Double

    Public Sub New(Title As String, Value As Long, Value_percent As Double)

        Me.Title = Title
        Me.Value = Value
        Me.Value_percent = Value_percent
    End Sub

End Class

Public Class threadFlag
    Public Event VariableChanged(flag As Integer)

    Private mVariable As Integer
    ''' <summary>
    ''' Every set raises the event, even when the value is unchanged; handlers run synchronously on
    ''' the thread that performs the set.
    ''' </summary>
    Public Property Variable() As Integer
        Get
            Return mVariable
        End Get
        Set(ByVal value As Integer)
            ' The field is written before the event is raised, so handlers that read Variable see
            ' the new value.
            mVariable = value
            RaiseEvent VariableChanged(mVariable)
        End Set
    End Property

End Class
