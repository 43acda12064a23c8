Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("化工设备设计助手.Resources", GetType(Resources).Assembly)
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
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property CEDA共享网盘使用公约() As String
            Get
                Return ResourceManager.GetString("CEDA共享网盘使用公约", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property JBT4703图1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JBT4703图1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property JBT4703图2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JBT4703图2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property JBT4703图3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JBT4703图3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property JBT4703图4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JBT4703图4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property JBT4703图5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JBT4703图5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property JBT4703图6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JBT4703图6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 二管程三角形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二管程三角形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 二管程正方形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二管程正方形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 二管程转角三角形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二管程转角三角形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 二管程转角正方形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("二管程转角正方形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property 化工机械词典() As String
            Get
                Return ResourceManager.GetString("化工机械词典", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 压力容器类别的判定() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("压力容器类别的判定", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 厚壁管() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("厚壁管", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 四管程正三角形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("四管程正三角形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 四管程正方形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("四管程正方形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 四管程转角三角形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("四管程转角三角形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 四管程转角正方形排列Ad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("四管程转角正方形排列Ad", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 圆台示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("圆台示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 圆柱体示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("圆柱体示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property 推荐() As String
            Get
                Return ResourceManager.GetString("推荐", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 椭球示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("椭球示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 汽包人孔盖() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("汽包人孔盖", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 法兰() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("法兰", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 球体示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("球体示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 球冠示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("球冠示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 矩形示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("矩形示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 空心圆柱示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("空心圆柱示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 长方体示意图() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("长方体示意图", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
