Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  用於查詢當地語系化字串等的強型別資源類別，等。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  傳回這個類別使用的快取的 ResourceManager 執行個體。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MelreZo.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  覆寫目前執行緒的 CurrentUICulture 屬性，對象是所有
        '''  使用這個強型別資源類別的資源查閱。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property ACRO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ACRO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property ACRO_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ACRO_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property ACRO_M1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ACRO_M1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property ACRO1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ACRO1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property BOAT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BOAT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property BOAT_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BOAT_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property D945() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D945", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property GLID() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GLID", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property GLID_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GLID_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property HELI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HELI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property Helli_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Helli_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property valdania2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valdania2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property valdania3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valdania3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property HS_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HS&d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property HS_d1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HS&d1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property HS_d11ss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HS&d11ss", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property HS_d2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HS&d2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property HSB_9360TH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HSB-9360TH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property OFF_CAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OFF CAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property Off_car_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Off_car_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property ON_CAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ON CAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property On_car_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("On_car_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property YACHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YACHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢類似 (Bitmap) 的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property yourt_M() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yourt_M", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
