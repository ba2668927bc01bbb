Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class ResC19D
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps3.ResC19D", GetType(ResC19D).Assembly)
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
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property C19D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C19D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_ARTIGASrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_ARTIGASrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_ARTIGASverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_ARTIGASverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_CANELONESrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_CANELONESrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_CANELONESverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_CANELONESverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_CERROLARGOSrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_CERROLARGOSrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_CERROLARGOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_CERROLARGOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_COLONIArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_COLONIArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_COLONIAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_COLONIAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_DURAZNOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_DURAZNOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_DURAZNOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_DURAZNOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_FLORESrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_FLORESrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_FLORESverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_FLORESverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_FLORIDArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_FLORIDArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_FLORIDAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_FLORIDAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_LAVALLEJASrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_LAVALLEJASrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_LAVALLEJASverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_LAVALLEJASverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_MALDONADOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_MALDONADOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_MALDONADOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_MALDONADOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_MONTEVIDEOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_MONTEVIDEOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_MONTEVIDEOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_MONTEVIDEOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_PAYSANDUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_PAYSANDUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_PAYSANDUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_PAYSANDUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_RIONEGROrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_RIONEGROrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_RIONEGROverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_RIONEGROverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_RIVERArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_RIVERArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_RIVERAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_RIVERAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_ROCHArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_ROCHArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_ROCHAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_ROCHAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_SALTOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_SALTOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_SALTOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_SALTOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_SANJOSErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_SANJOSErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_SANJOSEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_SANJOSEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_SORIANOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_SORIANOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_SORIANOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_SORIANOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_TACUAREMBOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_TACUAREMBOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_TACUAREMBOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_TACUAREMBOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_TRENTAY3Srosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_TRENTAY3Srosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cx_TRENTAY3Sverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cx_TRENTAY3Sverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
