Namespace My.Resources
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")>  _
    Friend Class ResCanada
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps4.ResCanada", GetType(ResCanada).Assembly)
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
        
        Friend Shared ReadOnly Property AB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property BC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property canada() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("canada", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NF_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NF_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NF_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NF_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NS_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NS_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NT_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NT_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NW_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NW_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NW_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ON_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ON_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ON_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ON_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("QC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("QC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SK_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SK_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property YT_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YT_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property YT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
