Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("学业水平考试模拟.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property 背景() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("背景", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 标志3() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("标志3", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 考试模式1() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("考试模式1", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 考试模式2() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("考试模式2", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 学习模式1() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("学习模式1", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 学习模式2() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("学习模式2", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ImageOne() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ImageOne", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ImageEleven() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ImageEleven", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 最终() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("最终", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tkbj() As Global.System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tkbj", resourceCulture)
                Return CType(obj,Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
