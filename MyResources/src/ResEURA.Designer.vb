Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Partial Friend Class ResEURA

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps3.ResEURA", GetType(ResEURA).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E001_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E001_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E001_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E001_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E001_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E001_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E002_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E002_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E002_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E002_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E002_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E002_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E003_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E003_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E003_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E003_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E003_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E003_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E004_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E004_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E004_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E004_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E004_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E004_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E005_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E005_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E005_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E005_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E005_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E005_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E006_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E006_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E006_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E006_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E006_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E006_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E007_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E007_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E007_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E007_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E007_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E007_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E008_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E008_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E008_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E008_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E008_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E008_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E009_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E009_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E009_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E009_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E009_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E009_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E010_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E010_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E010_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E010_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E010_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E010_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E011_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E011_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E011_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E011_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E011_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E011_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E012_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E012_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E012_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E012_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E012_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E012_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E013_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E013_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E013_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E013_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E013_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E013_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E014_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E014_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E014_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E014_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E014_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E014_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E015_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E015_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E015_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E015_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E015_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E015_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E016_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E016_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E016_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E016_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E016_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E016_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E017_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E017_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E017_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E017_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E017_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E017_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E018_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E018_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E018_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E018_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E018_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E018_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E019_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E019_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E019_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E019_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E019_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E019_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E020_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E020_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E020_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E020_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E020_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E020_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E021_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E021_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E021_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E021_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E021_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E021_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E022_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E022_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E022_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E022_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E022_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E022_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E023_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E023_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E023_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E023_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E023_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E023_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E024_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E024_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E024_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E024_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E024_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E024_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E025_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E025_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E025_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E025_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E025_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E025_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E026_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E026_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E026_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E026_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E026_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E026_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E027_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E027_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E027_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E027_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E027_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E027_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E028_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E028_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E028_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E028_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E028_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E028_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E029_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E029_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E029_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E029_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E029_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E029_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E030_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E030_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E030_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E030_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E030_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E030_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E031_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E031_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E031_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E031_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E031_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E031_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E032_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E032_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E032_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E032_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E032_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E032_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E033_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E033_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E033_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E033_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E033_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E033_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E034_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E034_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E034_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E034_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E034_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E034_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E035_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E035_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E035_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E035_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E035_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E035_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E036_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E036_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E036_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E036_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E036_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E036_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E037_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E037_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E037_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E037_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E037_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E037_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E038_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E038_C", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E038_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E038_R", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property E038_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("E038_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Class
End Namespace
