Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class ResEURA

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E234_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E234_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E234_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E234_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E234_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E234_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E235_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E235_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E235_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E235_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E235_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E235_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E236_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E236_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E236_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E236_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E236_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E236_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E237_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E237_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E237_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E237_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E237_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E237_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E238_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E238_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E238_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E238_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E238_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E238_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E239_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E239_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E239_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E239_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E239_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E239_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E240_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E240_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E240_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E240_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E240_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E240_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E241_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E241_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E241_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E241_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E241_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E241_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E242_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E242_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E242_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E242_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E242_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E242_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E243_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E243_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E243_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E243_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E243_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E243_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E244_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E244_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E244_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E244_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E244_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E244_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E245_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E245_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E245_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E245_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E245_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E245_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E246_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E246_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E246_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E246_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E246_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E246_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E247_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E247_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E247_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E247_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E247_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E247_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EURA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EURA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
