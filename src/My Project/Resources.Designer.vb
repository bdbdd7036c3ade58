Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("simcad.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = Value
            End Set
        End Property

        Friend ReadOnly Property MARCA_simcad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MARCA_simcad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Simulacion_Caso1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simulacion_Caso1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Simulacion_Caso2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simulacion_Caso2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Simulacion_Caso3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simulacion_Caso3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Simulacion_Caso4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simulacion_Caso4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Simulacion_dinamica() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Simulacion_dinamica", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TELSAREX_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TELSAREX_logo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_TELSAREX_invertido_300_dpi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_TELSAREX_invertido_300_dpi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngCerrar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngCerrar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngCerrar25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngCerrar25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngEscribirFichero25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngEscribirFichero25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngHelp25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngHelp25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngLeerFichero25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngLeerFichero25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngMaxi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngMaxi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngMaxi25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngMaxi25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngMini() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngMini", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngMini25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngMini25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resultado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resultado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
