Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property logo_footer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_footer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_footer_azul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_footer_azul", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_footer_void() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_footer_void", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mobileOperators() As String
            Get
                Return ResourceManager.GetString("mobileOperators", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Muro_con_esquina_en_corte_y_plato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_con_esquina_en_corte_y_plato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_con_esquinas_en_corte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_con_esquinas_en_corte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_con_esquinas_en_diagonal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_con_esquinas_en_diagonal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_con_pico_redondeado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_con_pico_redondeado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_cuadrado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_cuadrado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_en_pico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_en_pico", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_redondeado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_redondeado", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Muro_tipo_FluidWing() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Muro_tipo_FluidWing", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property raltefen_pegatina() As String
            Get
                Return ResourceManager.GetString("raltefen_pegatina", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property show_password() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("show_password", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash_screen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("splash_screen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
