Namespace My.Resources

    Partial Friend Class ResEURA

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E195_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E195_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E195_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E195_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E195_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E195_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E196_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E196_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E196_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E196_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E196_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E196_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E197_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E197_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E197_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E197_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E197_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E197_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E198_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E198_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E198_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E198_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E198_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E198_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E199_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E199_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E199_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E199_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E199_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E199_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E200_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E200_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E200_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E200_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E200_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E200_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E201_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E201_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E201_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E201_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E201_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E201_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E202_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E202_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E202_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E202_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E202_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E202_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E203_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E203_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E203_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E203_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E203_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E203_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E204_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E204_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E204_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E204_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E204_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E204_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E205_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E205_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E205_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E205_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E205_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E205_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E206_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E206_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E206_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E206_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E206_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E206_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E207_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E207_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E207_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E207_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E207_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E207_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E208_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E208_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E208_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E208_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E208_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E208_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E209_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E209_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E209_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E209_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E209_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E209_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E210_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E210_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E210_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E210_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E210_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E210_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E211_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E211_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E211_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E211_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E211_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E211_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E212_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E212_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E212_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E212_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E212_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E212_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E213_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E213_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E213_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E213_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E213_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E213_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E214_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E214_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E214_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E214_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E214_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E214_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E215_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E215_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E215_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E215_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E215_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E215_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E216_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E216_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E216_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E216_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E216_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E216_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E217_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E217_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E217_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E217_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E217_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E217_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E218_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E218_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E218_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E218_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E218_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E218_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E219_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E219_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E219_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E219_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E219_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E219_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E220_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E220_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E220_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E220_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E220_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E220_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E221_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E221_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E221_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E221_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E221_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E221_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E222_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E222_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E222_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E222_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E222_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E222_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E223_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E223_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E223_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E223_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E223_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E223_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E224_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E224_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E224_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E224_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E224_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E224_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E225_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E225_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E225_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E225_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E225_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E225_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E226_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E226_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E226_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E226_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E226_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E226_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E227_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E227_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E227_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E227_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E227_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E227_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E228_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E228_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E228_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E228_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E228_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E228_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E229_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E229_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E229_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E229_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E229_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E229_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E230_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E230_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E230_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E230_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E230_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E230_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E231_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E231_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E231_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E231_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E231_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E231_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E232_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E232_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E232_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E232_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E232_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E232_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E233_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E233_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E233_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E233_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E233_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E233_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
