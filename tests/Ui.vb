Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs test code on one UI thread with a message loop, as the program runs its forms, and finds,
''' clicks and waits for what a user sees.
''' </summary>
Public Module Ui
    Private host As Control

    Public Sub Run(work As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim uiThread As New Thread(Sub()
                                           host = New Control()
                                           host.CreateControl()
                                           ready.Set()
                                           Application.Run()
                                       End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            ready.WaitOne()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        host.Invoke(Sub()
                        Try
                            work()
                        Catch ex As Exception
                            failure = ExceptionDispatchInfo.Capture(ex)
                        End Try
                    End Sub)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>The main window as the program builds it (My.Forms' Form1), shown with its Startup dialog closed.</summary>
    Public Function MainWindow() As a.Form1
        Dim form As a.Form1 = a.My.MyProject.Forms.a_Form1
        If Not form.Visible Then
            If a.My.MySettings.Default.sites = "" Then a.My.MySettings.Default.sites = "Demo" & vbTab & "1000" & vbTab & "k1"
            OnForm(Of a.Startup)(Sub(startup) startup.Close())
            form.Show()
            WaitFor(Function() Not a.My.MyProject.Forms.Startup.Visible)
        End If
        Return form
    End Function

    ''' <summary>Saves sites as the site manager keeps them (nickname, site id and site key for each) and loads them as Startup does.</summary>
    Public Sub LoadSites(ParamArray fields As String())
        a.My.MySettings.Default.sites = String.Join(vbLf, Enumerable.Range(0, fields.Length \ 3).Select(Function(i) String.Join(vbTab, fields, i * 3, 3)))
        a.My.MyProject.Forms.siteManager.load_config()
    End Sub

    ''' <summary>Picks a site and a time span in the main window and fetches its reports with Start.</summary>
    Public Sub Fetch(form As a.Form1, site As Integer, span As Integer)
        form.sitesCb.SelectedIndex = site
        form.ComboBox1.SelectedIndex = span
        form.startBtn.PerformClick()
        Assert.False(form.startBtn.Enabled OrElse form.sitesCb.Enabled OrElse form.ComboBox1.Enabled)
        WaitFor(Function() form.startBtn.Enabled)
    End Sub

    Public Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim clock = Stopwatch.StartNew()
        While Not condition()
            If clock.Elapsed.TotalSeconds > seconds Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(5)
        End While
    End Sub

    Public Function Find(Of T As Control)(root As Control, match As Func(Of T, Boolean)) As T
        For Each child As Control In root.Controls
            Dim hit As T = TryCast(child, T)
            If hit Is Nothing OrElse Not match(hit) Then hit = Find(child, match)
            If hit IsNot Nothing Then Return hit
        Next
        Return Nothing
    End Function

    ''' <summary>A control of the form that the program keeps Private (a WithEvents field is a property).</summary>
    Public Function Field(Of T)(form As a.Form1, name As String) As T
        Return CType(GetType(a.Form1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form), T)
    End Function

    ''' <summary>Clicks the on-screen ribbon button of an item, on its page, as a user does.</summary>
    Public Sub Click(form As Form, item As DevExpress.XtraBars.BarItem)
        Dim button As Button = Find(Of Button)(form, Function(b) b.Tag Is item)
        Dim page As TabPage = Nothing
        Dim parent As Control = button.Parent
        While parent IsNot Nothing AndAlso page Is Nothing
            page = TryCast(parent, TabPage)
            parent = parent.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Hands the next form of type T (that match accepts) that shows to handle.</summary>
    Public Sub OnForm(Of T As Form)(handle As Action(Of T), Optional match As Func(Of T, Boolean) = Nothing)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (match Is Nothing OrElse match(f)))
                                   If shown Is Nothing Then Return
                                   timer.Stop()
                                   handle(shown)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Runs work, closing every message box it shows; returns how many it showed.</summary>
    Public Function MessageBoxesDuring(work As Action) As Integer
        Dim count As Integer = 0
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
                                       count += 1
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        work()
        timer.Stop()
        Return count
    End Function

    ''' <summary>The grid that shows the reports.</summary>
    Public Function Grid(form As a.Form1) As DataGridView
        Return Find(Of DataGridView)(form, Function(g) TypeOf g.Parent Is DevExpress.XtraGrid.GridControl)
    End Function
End Module
