Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResWAJA
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps4.ResWAJA", GetType(ResWAJA).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_01rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_01rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_01verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_01verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_02rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_02rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_02verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_02verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_03rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_03rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_03verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_03verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_04rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_04rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_04verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_04verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_05rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_05rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_05verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_05verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_06rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_06rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_06verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_06verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_07rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_07rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_07verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_07verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_08rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_08rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_08verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_08verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_09rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_09rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_09verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_09verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_10rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_10rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_10verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_10verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_11rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_11rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_11verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_11verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_12rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_12rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_12verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_12verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_13rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_13rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_13verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_13verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_14rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_14rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_14verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_14verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_15rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_15rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_15verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_15verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_16rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_16rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_16verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_16verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_17rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_17rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_17verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_17verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_18rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_18rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_18verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_18verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_19rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_19rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_19verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_19verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_20rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_20rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_20verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_20verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_21rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_21rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_21verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_21verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_22rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_22rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_22verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_22verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_23rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_23rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_23verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_23verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_24rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_24rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_24verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_24verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_25rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_25rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_25verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_25verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_26rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_26rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_26verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_26verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_27rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_27rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_27verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_27verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_28rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_28rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_28verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_28verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_29rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_29rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_29verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_29verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_30rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_30rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_30verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_30verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_31rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_31rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_31verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_31verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_32rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_32rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_32verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_32verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_33rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_33rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_33verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_33verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_34rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_34rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_34verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_34verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_35rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_35rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_35verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_35verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_36rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_36rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_36verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_36verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_37rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_37rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_37verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_37verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_38rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_38rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_38verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_38verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_39rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_39rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_39verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_39verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_40rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_40rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_40verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_40verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_41rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_41rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_41verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_41verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_42rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_42rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_42verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_42verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_43rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_43rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_43verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_43verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_44rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_44rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_44verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_44verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_45rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_45rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_45verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_45verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_46rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_46rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_46verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_46verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_47rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_47rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property JA_47verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JA_47verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property WAJA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WAJA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
