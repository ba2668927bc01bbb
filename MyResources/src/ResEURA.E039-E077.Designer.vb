Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Class ResEURA

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E039_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E039_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E039_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E039_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E039_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E039_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E040_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E040_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E040_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E040_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E040_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E040_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E041_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E041_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E041_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E041_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E041_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E041_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E042_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E042_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E042_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E042_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E042_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E042_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E043_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E043_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E043_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E043_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E043_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E043_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E044_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E044_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E044_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E044_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E044_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E044_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E045_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E045_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E045_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E045_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E045_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E045_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E046_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E046_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E046_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E046_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E046_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E046_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E047_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E047_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E047_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E047_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E047_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E047_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E048_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E048_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E048_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E048_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E048_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E048_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E049_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E049_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E049_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E049_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E049_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E049_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E050_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E050_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E050_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E050_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E050_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E050_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E051_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E051_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E051_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E051_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E051_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E051_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E052_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E052_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E052_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E052_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E052_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E052_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E053_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E053_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E053_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E053_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E053_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E053_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E054_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E054_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E054_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E054_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E054_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E054_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E055_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E055_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E055_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E055_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E055_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E055_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E056_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E056_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E056_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E056_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E056_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E056_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E057_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E057_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E057_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E057_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E057_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E057_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E058_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E058_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E058_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E058_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E058_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E058_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E059_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E059_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E059_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E059_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E059_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E059_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E060_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E060_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E060_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E060_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E060_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E060_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E061_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E061_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E061_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E061_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E061_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E061_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E062_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E062_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E062_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E062_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E062_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E062_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E063_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E063_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E063_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E063_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E063_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E063_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E064_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E064_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E064_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E064_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E064_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E064_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E065_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E065_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E065_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E065_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E065_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E065_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E066_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E066_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E066_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E066_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E066_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E066_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E067_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E067_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E067_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E067_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E067_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E067_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E068_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E068_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E068_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E068_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E068_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E068_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E069_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E069_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E069_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E069_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E069_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E069_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E070_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E070_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E070_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E070_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E070_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E070_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E071_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E071_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E071_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E071_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E071_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E071_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E072_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E072_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E072_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E072_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E072_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E072_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E073_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E073_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E073_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E073_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E073_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E073_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E074_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E074_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E074_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E074_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E074_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E074_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E075_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E075_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E075_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E075_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E075_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E075_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E076_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E076_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E076_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E076_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E076_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E076_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E077_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E077_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E077_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E077_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E077_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E077_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
