Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LorroRel.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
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
        Friend ReadOnly Property armhole() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("armhole", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bottom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bottom", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property chest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chest", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cuff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cuff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cufflong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cufflong", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PELRINEX_WIZARD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PELRINEX_WIZARD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property DEMONEW() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DEMONEW", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ITALIAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ITALIAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property KC_Outfit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KC_Outfit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property LASTINFO1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("LASTINFO1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property length() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("length", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lowarm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lowarm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ManualExampleCardigan() As String
            Get
                Return ResourceManager.GetString("ManualExampleCardigan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ManualExampleEstimated() As String
            Get
                Return ResourceManager.GetString("ManualExampleEstimated", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ManualExamplePullover() As String
            Get
                Return ResourceManager.GetString("ManualExamplePullover", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ManualXV() As String
            Get
                Return ResourceManager.GetString("ManualXV", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property midarm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("midarm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property midlong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("midlong", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property midriff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("midriff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property midwide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("midwide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property MSPAINT() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MSPAINT", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property neckB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("neckB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property neckf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("neckf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property neckwide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("neckwide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property PANEL() As String
            Get
                Return ResourceManager.GetString("PANEL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PETERPAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PETERPAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property POLO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POLO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property riblong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("riblong", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ribwide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ribwide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SHAWL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SHAWL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shoulder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shoulder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sizing_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sizing_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 
        '''Chart 134cm (54&quot; max)
        '''
        '''SM = 121.86, 154.94, 154.94, 157.985, 157.985
        '''(48, 61, 61, 62.22, 62.22)
        '''MED = 137.16, 162.56, 162.56, 167.64, 167.64
        '''(54, 64, 64, 66, 66)
        '''LRG = 121.92, 167.64, 167.64, 177.8, 177.8
        '''(58, 66, 66, 70, 70)
        '''XLG = 127, 167.64, 167.64, 182.88, 182.88
        '''(62, 68, 68, 72, 72)
        ''' 
        '''The 134cm width is the maximum width of a hat for any size. The layout is particularly useful to design hats and turbans. 
        '''</summary>
        Friend ReadOnly Property Sizing_Chart134() As String
            Get
                Return ResourceManager.GetString("Sizing_Chart134", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sizing_F() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sizing_F", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sleeve() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sleeve", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property STANDING() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("STANDING", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property STARTUP1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("STARTUP1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property STRAIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("STRAIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TAILORED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TAILORED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property taper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TURTLE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TURTLE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uparm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uparm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property V_TRIM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V_TRIM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property waist() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("waist", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property waistl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("waistl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WeddingOutfit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WeddingOutfit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WIZARD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WIZARD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property WIZARD1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("WIZARD1", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property WORDPAD() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("WORDPAD", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
    End Module
End Namespace
