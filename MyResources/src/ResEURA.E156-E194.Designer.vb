Namespace My.Resources
    
    Partial Friend Class ResEURA
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E156_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E156_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E156_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E156_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E156_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E156_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E157_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E157_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E157_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E157_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E157_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E157_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E158_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E158_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E158_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E158_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E158_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E158_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E159_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E159_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E159_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E159_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E159_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E159_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E160_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E160_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E160_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E160_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E160_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E160_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E161_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E161_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E161_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E161_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E161_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E161_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E162_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E162_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E162_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E162_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E162_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E162_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E163_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E163_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E163_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E163_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E163_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E163_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E164_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E164_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E164_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E164_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E164_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E164_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E165_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E165_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E165_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E165_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E165_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E165_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E166_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E166_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E166_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E166_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E166_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E166_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E167_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E167_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E167_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E167_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E167_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E167_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E168_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E168_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E168_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E168_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E168_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E168_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E169_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E169_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E169_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E169_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E169_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E169_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E170_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E170_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E170_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E170_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E170_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E170_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E171_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E171_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E171_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E171_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E171_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E171_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E172_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E172_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E172_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E172_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E172_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E172_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E173_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E173_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E173_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E173_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E173_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E173_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E174_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E174_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E174_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E174_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E174_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E174_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E175_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E175_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E175_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E175_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E175_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E175_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E176_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E176_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E176_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E176_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E176_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E176_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E177_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E177_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E177_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E177_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E177_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E177_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E178_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E178_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E178_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E178_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E178_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E178_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E179_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E179_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E179_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E179_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E179_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E179_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E180_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E180_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E180_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E180_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E180_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E180_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E181_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E181_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E181_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E181_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E181_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E181_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E182_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E182_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E182_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E182_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E182_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E182_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E183_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E183_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E183_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E183_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E183_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E183_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E184_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E184_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E184_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E184_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E184_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E184_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E185_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E185_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E185_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E185_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E185_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E185_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E186_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E186_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E186_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E186_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E186_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E186_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E187_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E187_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E187_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E187_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E187_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E187_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E188_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E188_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E188_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E188_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E188_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E188_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E189_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E189_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E189_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E189_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E189_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E189_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E190_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E190_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E190_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E190_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E190_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E190_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E191_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E191_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E191_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E191_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E191_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E191_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E192_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E192_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E192_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E192_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E192_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E192_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E193_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E193_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E193_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E193_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E193_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E193_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E194_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E194_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E194_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E194_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E194_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E194_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
