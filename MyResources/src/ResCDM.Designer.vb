Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResCDM
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps3.ResCDM", GetType(ResCDM).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property CDM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CDM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_3Arosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_3Arosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_3Averde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_3Averde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_3Vrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_3Vrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_3Vverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_3Vverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_4Orosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_4Orosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_4Overde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_4Overde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_4Xrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_4Xrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_4Xverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_4Xverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_5Arosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_5Arosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_5Averde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_5Averde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_5Brosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_5Brosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_5Bverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_5Bverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_7Xrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_7Xrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_7Xverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_7Xverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_9Arosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_9Arosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_9Averde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_9Averde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_9Hrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_9Hrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_9Hverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_9Hverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_CNrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_CNrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_CNverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_CNverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_E4rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_E4rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_E4verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_E4verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_E7rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_E7rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_E7verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_E7verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_EA6rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_EA6rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_EA6verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_EA6verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_EA9rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_EA9rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_EA9verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_EA9verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_EArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_EArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_EAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_EAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_Frosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_Frosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_Fverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_Fverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_Irosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_Irosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_IS0rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_IS0rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_IS0verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_IS0verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_Iverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_Iverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ODrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ODrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ODverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ODverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_S5rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_S5rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_S5verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_S5verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SV2Arosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SV2Arosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SV2Averde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SV2Averde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SV5rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SV5rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SV5verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SV5verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SV9rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SV9rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SV9verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SV9verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_SVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_SVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_TArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_TArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_TAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_TAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_TKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_TKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_TKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_TKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_YKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_YKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_YKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_YKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ZArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ZArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ZAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ZAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ZBrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ZBrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ZBverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ZBverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ZC4rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ZC4rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property cdm_ZC4verde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cdm_ZC4verde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
