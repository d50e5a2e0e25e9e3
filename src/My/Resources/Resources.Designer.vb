Namespace My.Resources
<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resources
    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '<summary>
    '  Returns the cached ResourceManager instance used by this class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("FanImpTool.g", GetType(Resources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '<summary>
    '  Overrides the current thread's CurrentUICulture property for all
    '  resource lookups using this strongly typed resource class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend ReadOnly Property aanlyse32 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property aanlyse48 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property fan16x1 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tordedex16 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property tordedex256 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property google16 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property live16 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property migicons16 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property migicons32 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property migicons48 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property moon As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _17 As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_17", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _1st As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_1st", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _2nd As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_2nd", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _3rd As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_3rd", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _4th As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_4th", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _buy As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_buy", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property start As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("start", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property end_btn As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("end_btn", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module
End Namespace
