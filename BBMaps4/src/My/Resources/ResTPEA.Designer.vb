Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResTPEA
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode()")>  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps4.ResTPEA", GetType(ResTPEA).Assembly)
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
        
        Friend Shared ReadOnly Property EAABrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAABrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAABverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAABverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAALrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAALrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAALverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAALverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAAVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAAVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAAVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAAVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABIrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABIrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABIverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABIverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EABverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EABverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACCrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACCrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACCverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACCverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACSrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACSrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACSverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACSverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EACverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EACverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGCrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGCrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGCverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGCverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGIrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGIrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGIverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGIverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGRrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGRrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGRverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGRverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAGUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAGUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAHrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAHrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAHUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAHUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAHUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAHUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAHverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAHverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAIBrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAIBrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAIBverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAIBverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAJrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAJrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAJverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAJverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EALverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EALverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMLrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMLrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMLverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMLverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAMverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAMverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EANArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EANArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EANAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EANAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAOUrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAOUrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAOUverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAOUverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAPOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAPOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAPOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAPOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAProsso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAProsso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAPverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAPverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASGrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASGrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASGverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASGverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASSrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASSrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASSverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASSverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EASverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EASverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATErosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATErosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATEverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATEverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATFrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATFrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATFverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATFverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATOrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATOrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATOverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATOverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EATverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EATverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAVArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAVArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAVAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAVAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAVIrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAVIrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAVIverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAVIverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAVrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAVrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAVverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAVverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAZArosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAZArosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAZAverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAZAverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAZrosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAZrosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EAZverde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAZverde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TPEA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TPEA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
