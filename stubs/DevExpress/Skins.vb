' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' Skins and look-and-feel only change how things are painted; here they let the app's calls run
' and keep the values they are given. Also the data-controller switch and the splash-screen
' namespace that the app imports.

Namespace DevExpress.Skins

    Public NotInheritable Class SkinManager
        Private Sub New()
        End Sub

        ''' <summary>Would paint form borders with the skin; forms keep their system borders here.</summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        Private Sub New()
        End Sub

        ''' <summary>Would make the extra skins available by name; there are no skins to register.</summary>
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Private _skinName As String

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()

        ''' <summary>Keeps the chosen skin name; nothing is painted differently.</summary>
        Public Sub SetSkinStyle(skinName As String)
            _skinName = skinName
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data

    Public NotInheritable Class CurrencyDataController
        Private Sub New()
        End Sub

        ''' <summary>A setting only: the grid here never checks which thread changes its list.</summary>
        Public Shared Property DisableThreadingProblemsDetection As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ''' <summary>The app imports this namespace and uses nothing in it; this type lets the import resolve.</summary>
    Public NotInheritable Class SplashScreenManager
        Private Sub New()
        End Sub
    End Class

End Namespace
