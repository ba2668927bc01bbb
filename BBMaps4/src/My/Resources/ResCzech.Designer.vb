Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResCzech
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps4.ResCzech", GetType(ResCzech).Assembly)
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
        Friend Shared ReadOnly Property APA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APB_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APB_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APC_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APD_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APD_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APD_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APD_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APD_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APF_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APF_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APF_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APF_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APF_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APF_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APG_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APG_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APG_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APG_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APG_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APG_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APH_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property API_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("API_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property API_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("API_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property API_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("API_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APJ_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APJ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APJ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APJ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property APJ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("APJ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBN_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBN_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBN_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBN_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBP_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBP_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBP_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBP_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BBP_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBP_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKD_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKD_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKD_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKD_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKD_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKH_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BKO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BKO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BMB_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMB_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BMB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BMB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BME_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BME_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BME_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BME_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BME_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BME_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BNY_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BNY_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BNY_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BNY_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BNY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BNY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BPV_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BPV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BPV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BPZ_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPZ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BPZ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPZ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BPZ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BPZ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BRA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BRA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BRA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BRA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property BRA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BRA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CBU_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBU_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CBU_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBU_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CBU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CBU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CCK_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CCK_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CCK_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CCK_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CCK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CCK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CJH_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CJH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CJH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CJH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CJH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CJH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPI_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CPI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CST_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CST_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CST_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CST_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CST_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CST_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CTA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CTA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CTA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CTA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DCH_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DCH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DCH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DCH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DCH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DCH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DDO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DDO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DDO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DDO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DDO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DDO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DKL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DKL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DKL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DKV_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DKV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DKV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPJ_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPJ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPJ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPJ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPJ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPJ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPM_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPS_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPS_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPS_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPS_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DPS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DPS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DRO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DRO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DRO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DRO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DRO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DRO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DSO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DSO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DSO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DTA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DTA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DTA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DTA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property DTA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DTA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ECH_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ECH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ECH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ECH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ECH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ECH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ECL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ECL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ECL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ECL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ECL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ECL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EDE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EDE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EDE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EDE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EDE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EDE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EIA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EIA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EIA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EIA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EIA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EIA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELI_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELT_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELT_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELT_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELT_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ELT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ELT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EMO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EMO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EMO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EMO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EMO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EMO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ETE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ETE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ETE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ETE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property ETE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ETE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EUL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EUL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EUL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EUL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property EUL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EUL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FCR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FCR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FCR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FCR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FCR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FCR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FHB_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FHB_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FHB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FHB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FHB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FHB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FHK_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FHK_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FHK_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FHK_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FHK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FHK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FJI_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FJI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FJI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FJI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FJI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FJI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FNA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FNA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FNA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FNA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FNA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FNA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FPA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FPA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FPA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FPA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FPA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FPA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FRK_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FRK_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FRK_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FRK_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FRK_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FRK_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FSE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FSE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FSE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FSE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FSE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FSE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FSV_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FSV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FSV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FSV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FSV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FSV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FTR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FTR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FTR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FTR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FTR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FTR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FUO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FUO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FUO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FUO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property FUO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FUO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBM_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBV_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GBV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GBV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GHO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GHO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GHO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GHO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GHO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GHO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GJI_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GJI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GJI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GJI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GJI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GJI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GKR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GKR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GKR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GKR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GKR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GKR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GPR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GPR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GPR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GPR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GPR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GPR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GTR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GTR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GTR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GTR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GTR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GTR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GUH_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GUH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GUH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GUH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GUH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GUH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GVY_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GVY_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GVY_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GVY_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GVY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GVY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZN_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZN_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZN_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZN_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZS_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZS_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZS_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZS_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GZS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GZS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HBR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HBR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HBR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HBR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HBR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HBR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HFM_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HFM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HFM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HFM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HFM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HFM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HJE_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HJE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HJE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HJE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HJE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HJE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HKA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HKA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HKA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HKA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HKA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HKA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HNJ_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HNJ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HNJ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HNJ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HNJ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HNJ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOP_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOP_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOP_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOP_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOP_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOP_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOS_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOS_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOS_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOS_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HOS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HPR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HPR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HPR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HPR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HPR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HPR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HSU_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HSU_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HSU_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HSU_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HSU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HSU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HVS_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HVS_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HVS_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HVS_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property HVS_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HVS_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property OK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
