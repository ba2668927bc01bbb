Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Class ResEURA

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E117_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E117_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E117_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E117_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E117_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E117_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E118_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E118_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E118_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E118_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E118_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E118_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E119_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E119_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E119_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E119_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E119_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E119_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E120_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E120_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E120_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E120_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E120_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E120_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E121_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E121_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E121_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E121_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E121_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E121_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E122_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E122_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E122_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E122_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E122_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E122_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E123_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E123_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E123_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E123_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E123_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E123_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E124_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E124_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E124_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E124_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E124_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E124_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E125_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E125_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E125_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E125_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E125_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E125_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E126_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E126_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E126_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E126_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E126_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E126_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E127_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E127_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E127_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E127_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E127_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E127_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E128_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E128_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E128_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E128_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E128_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E128_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E129_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E129_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E129_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E129_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E129_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E129_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E130_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E130_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E130_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E130_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E130_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E130_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E131_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E131_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E131_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E131_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E131_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E131_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E132_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E132_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E132_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E132_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E132_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E132_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E133_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E133_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E133_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E133_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E133_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E133_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E134_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E134_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E134_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E134_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E134_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E134_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E135_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E135_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E135_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E135_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E135_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E135_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E136_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E136_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E136_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E136_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E136_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E136_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E137_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E137_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E137_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E137_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E137_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E137_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E138_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E138_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E138_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E138_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E138_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E138_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E139_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E139_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E139_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E139_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E139_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E139_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E140_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E140_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E140_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E140_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E140_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E140_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E141_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E141_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E141_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E141_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E141_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E141_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E142_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E142_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E142_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E142_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E142_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E142_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E143_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E143_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E143_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E143_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E143_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E143_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E144_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E144_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E144_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E144_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E144_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E144_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E145_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E145_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E145_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E145_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E145_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E145_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E146_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E146_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E146_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E146_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E146_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E146_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E147_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E147_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E147_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E147_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E147_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E147_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E148_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E148_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E148_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E148_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E148_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E148_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E149_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E149_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E149_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E149_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E149_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E149_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E150_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E150_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E150_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E150_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E150_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E150_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E151_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E151_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E151_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E151_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E151_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E151_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E152_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E152_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E152_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E152_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E152_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E152_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E153_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E153_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E153_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E153_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E153_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E153_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E154_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E154_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E154_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E154_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E154_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E154_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E155_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E155_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E155_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E155_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E155_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E155_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
