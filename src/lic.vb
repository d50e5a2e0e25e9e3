Imports SKGL
Imports System.Net
Imports System.IO
Imports System.Text

Public Class lic

    Private secPhase As String

    Sub New()
        secPhase = "USD_Bitcoin_BTC"
    End Sub
    Sub createKey()
        Dim lic As New Generate
        lic.secretPhase = secPhase
    End Sub


    Public Function validateKee(ByVal key As String)
        Dim lic As New Validate
        lic.secretPhase = secPhase

        lic.Key = key

        If lic.IsValid Then
            Return True
        Else
            Return False
        End If
    End Function


    Public Function fullValid(ByVal key As String)
        Dim lic As New Validate
        lic.Key = key
        If lic.IsValid = True And lic.IsExpired = False And (lic.SetTime >= lic.DaysLeft) Then

            Return True
        Else
            Return False
        End If
    End Function


    Public Function checkLic()
        Try
            If CStr(My.Computer.Registry.CurrentUser.OpenSubKey("FanImpTool", True).GetValue("FanLicKey")) = "" Then
                createRegKeys()
            End If
            ' If reg result is null - no license key
        Catch ex As Exception
            createRegKeys()
        End Try


        ' first check if regkey is there or not
        If validateKee(My.Computer.Registry.CurrentUser.OpenSubKey("FanImpTool", False).GetValue("FanLicKey").ToString) And localActValidate() Then
            Return 1

        End If
        Return 0
    End Function

    Public Sub createRegKeys()
        Dim key As Microsoft.Win32.RegistryKey
        key = Global.Microsoft.Win32.Registry.CurrentUser.CreateSubKey("FanImpTool")
        key.SetValue("FanLicKey", "")
        key.SetValue("UsrName", "")
        key.SetValue("ActKey", "")
        key.Close()

    End Sub

    Public Sub savelicData(ByVal argregPass As String, ByVal argsUsername As String, ByVal argsCompany As String)
        Dim memKey As Microsoft.Win32.RegistryKey
        memKey = Global.Microsoft.Win32.Registry.CurrentUser.OpenSubKey("FanImpTool", True)
        memKey = memKey.CreateSubKey("FanImpTool")
        ' Initializing windows registry at String Format
        ' thanx SO again: http://stackoverflow.com/questions/17170856/adding-a-string-value-to-a-key-in-the-registry-c-sharp

        memKey.SetValue("FanLicKey", argregPass)
        memKey.SetValue("UsrName", argsUsername)
        memKey.SetValue("ActKey", argsCompany)
        memKey.Close()

    End Sub

    Public Function genHardkey()
        Dim lic As New Generate
        Return lic.MachineCode
    End Function

    Public Sub activate(ByVal argsUsername As String, ByVal argsCompany As String)
        ' After getting license key successfully
        ' Instantiating and calling the class and function
        ' Creating Instance / Object
        Dim lic As New lic
        Const apiLoc As String = "http://www.tordedex.co.uk/developer/ftwo/activate.php"

        'Needed internet connection with URL to access the link
        Dim webReq As WebRequest
        Dim sRead As StreamReader
        Dim strRead As String

        strRead = ""
        Dim expectedKey = actKeyGen(argsCompany)

        webReq = WebRequest.Create(apiLoc & "?hard=" & genHardkey() & "%ũȼ" & argsCompany)
        webReq.Method = "GET"
        sRead = New StreamReader(webReq.GetResponse.GetResponseStream, True)
        strRead = sRead.ReadToEnd

        System.Diagnostics.Process.Start(apiLoc & "?hard=" & genHardkey() & "%ũȼ" & argsCompany)
        If expectedKey = strRead Then
            savelicData(argsCompany, argsUsername, strRead)
            MessageBox.Show("Your activation is complete now.", "Successful Activation!")
        Else
            MessageBox.Show("Please try again or email your key and company or name to license@tordedex.co.uk", "Wrong license key!")

        End If

        If lic.checkLic Then
            Form1.trialMode = False
        Else
            Form1.trialMode = True
        End If

    End Sub

    Public Function getName()
        ' Before checking valid activation
        ' this will get us pc specific HD from registry

        Dim memKey As Microsoft.Win32.RegistryKey
        memKey = Global.Microsoft.Win32.Registry.CurrentUser.OpenSubKey("FanImpTool", True)
        memKey = memKey.CreateSubKey("FanImpTool")

        Dim userName As String = memKey.GetValue("UsrName")

        memKey.Close()
        Return userName

    End Function

    Public Function getRegKey()
        ' At this time we know the user had a valid license
        ' Here we getting the real seriallnumber / licensekey from registry 

        Dim memKey As Microsoft.Win32.RegistryKey
        memKey = Global.Microsoft.Win32.Registry.CurrentUser.OpenSubKey("FanImpTool", True)
        memKey = memKey.CreateSubKey("FanImpTool")

        Dim getKey As String = memKey.GetValue("FanLicKey")

        memKey.Close()

        Return getKey

    End Function

    Public Function getRegActKey()
        ' This function is to retrieve the activation key from reg
        ' If someone copied the license key and share to somekey
        ' then decryption of the reg keys will fail since the generated code will only work
        ' in pc specific harddisk info
        Dim memKey As Microsoft.Win32.RegistryKey
        memKey = Global.Microsoft.Win32.Registry.CurrentUser.OpenSubKey("FanImpTool", True)
        memKey = memKey.CreateSubKey("FanImpTool")

        Dim getActKey As String = memKey.GetValue("ActKey")

        memKey.Close()

        Return getActKey

    End Function
    Public Function actKeyGen(ByVal argscompany As String)

        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(genHardkey() & argscompany, "SHA1"))
        ' convert into Base64String so we can save it.
        Dim encrypted As String = Convert.ToBase64String(bytes)

        Return encrypted


    End Function

    Public Function localActValidate()
        ' Check the real license key 
        ' and generate equivalent Activation key and compare instead of registry stored keys
        ' In order to access the app with shared key
        ' the PC specific hardisk & the activation key has to be generated by the user in the first place

        Dim realsernum As String = getRegKey()

        If getRegActKey() = actKeyGen(realsernum) Then
            Return 1
        Else
            Return 0
        End If

    End Function


End Class
