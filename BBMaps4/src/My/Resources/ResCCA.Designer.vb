Namespace My.Resources
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")>  _
    Friend Class ResCCA
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
        End Sub
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps4.ResCCA", GetType(ResCCA).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property _01_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _01_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_01_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _02_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _02_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_02_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _03_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _03_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_03_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _04_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _04_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_04_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _05_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _05_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_05_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _06_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _06_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_06_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _07_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _07_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_07_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _08_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _08_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_08_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _09_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _09_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_09_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _10_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _10_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _11_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _11_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_11_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _12_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _12_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_12_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _13_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _13_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_13_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _14_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _14_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_14_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _15_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _15_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_15_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _16_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _16_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_16_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _17_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _17_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_17_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _18_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_18_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _18_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_18_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _19_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_19_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _19_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_19_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _20_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _20_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_20_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CCA_map() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CCA_map", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Z_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Z_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
