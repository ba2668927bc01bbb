Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResMMIL
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps3.ResMMIL", GetType(ResMMIL).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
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
        
        Friend Shared ReadOnly Property MMIL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MMIL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ADrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ADrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ADverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ADverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ALrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ALrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ALverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ALverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_AMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_AMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_AMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_AMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_AOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_AOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_AOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_AOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ARrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ARrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ARverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ARverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_BUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_BUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CBrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CBrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CBverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CBverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CNrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CNrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CNverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CNverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_CUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_CUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_DArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_DArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_DAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_DAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_EArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_EArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_EAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_EAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_GArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_GArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_GAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_GAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_HArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_HArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_HAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_HAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_HKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_HKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_HKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_HKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_HMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_HMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_HMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_HMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_INrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_INrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_INverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_INverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_IRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_IRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_IRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_IRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_IVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_IVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_IVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_IVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KBrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KBrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KBverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KBverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KCrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KCrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KCverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KCverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KGrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KGrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KGverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KGverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KIrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KIrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KIverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KIverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KLrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KLrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KLverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KLverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KNrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KNrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KNverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KNverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KSrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KSrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KSverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KSverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KTrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KTrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KTverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KTverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_KUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_KUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_LOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_LOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_LOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_LOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_LProsso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_LProsso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_LPverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_LPverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MGrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MGrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MGverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MGverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_MUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_MUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NNrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NNrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NNverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NNverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NSrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NSrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NSverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NSverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_NVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_NVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_OBrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_OBrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_OBverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_OBverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_OMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_OMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_OMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_OMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ORrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ORrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ORverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ORverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PSrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PSrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_PSverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_PSverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_RArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_RArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_RAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_RAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ROrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ROrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ROverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ROverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SLrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SLrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SLverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SLverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SProsso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SProsso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SPverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SPverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_STrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_STrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_STverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_STverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_SVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_SVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TBrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TBrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TBverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TBverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TLrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TLrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TLverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TLverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TNrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TNrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TNverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TNverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_TVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_TVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_UDrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_UDrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_UDverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_UDverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ULrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ULrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ULverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ULverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_UOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_UOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_UOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_UOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VGrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VGrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VGverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VGverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VLrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VLrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VLverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VLverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_VRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_VRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_YArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_YArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_YAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_YAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_YNrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_YNrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_YNverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_YNverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_YRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_YRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_YRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_YRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ZKrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ZKrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ua_ZKverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ua_ZKverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
