Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Regnemaskinen.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property baggrundpoint() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("baggrundpoint", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property basisbund() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("basisbund", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property beta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("beta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property blaa_taleboble() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blaa_taleboble", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property blaat_stopur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blaat_stopur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property checkmarkforkert() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkmarkforkert", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property checkmarkrigtigt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkmarkrigtigt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property graat_felt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("graat_felt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property groent_ur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("groent_ur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonfacebook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonfacebook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonspiller1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonspiller1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonspiller2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonspiller2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonspiller3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonspiller3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonspiller4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonspiller4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikontwitter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikontwitter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonvaelg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonvaelg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonvaelg2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonvaelg2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ikonyoutube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikonyoutube", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property knapfremad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("knapfremad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property knapgroenligmed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("knapgroenligmed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property knapgroenpilhoejre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("knapgroenpilhoejre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property knapgroenpilhoejre2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("knapgroenpilhoejre2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property lillemandblaatilhoejre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lillemandblaatilhoejre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property lillemandblaatilvenstre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lillemandblaatilvenstre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property lillemandorangetilvenstre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lillemandorangetilvenstre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller1valgt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller1valgt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller2valgt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller2valgt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller3valgt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller3valgt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pointspiller4valgt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pointspiller4valgt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property regnemaskinenlille() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regnemaskinenlille", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property regnemaskinenstor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("regnemaskinenstor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property roedt_ur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("roedt_ur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property smaamaend() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smaamaend", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
