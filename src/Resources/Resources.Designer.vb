Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  用於查詢當地語系化字串等資源的強類型資源類別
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("超級無敵估估下.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  使用這個強類型資源類別，覆寫目前執行緒的 CurrentUICulture 屬性。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property b18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property b23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property back73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back73", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property backgirl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backgirl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property blueboy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blueboy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property goldboy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goldboy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property goldgirl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goldgirl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property greenstart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("greenstart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property pinkstart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pinkstart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.IO.UnmanagedMemoryStream 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property tada() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("tada", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property yellowstart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yellowstart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property 旗1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("旗1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property 旗2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("旗2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  查詢 System.Drawing.Bitmap 類型的當地語系化資源。
        '''</summary>
        Friend ReadOnly Property 旗3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("旗3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
