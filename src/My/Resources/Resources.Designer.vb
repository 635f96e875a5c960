Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApp1.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property ABB_ANSI_CORTO_TIEMPO_EXTREMDAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_CORTO_TIEMPO_EXTREMDAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_CORTO_TIEMPO_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_CORTO_TIEMPO_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_LARGO_TIEMPO_EXTREMDAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_LARGO_TIEMPO_EXTREMDAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_LARGO_TIEMPO_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_LARGO_TIEMPO_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_LARGO_TIEMPO_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_LARGO_TIEMPO_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_ANSI_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_ANSI_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_IEC_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_IEC_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_IEC_EXTREMADAMENTE_INVERSA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_IEC_EXTREMADAMENTE_INVERSA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_IEC_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_IEC_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_IEC_LARGO_TIEMPO_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_IEC_LARGO_TIEMPO_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ABB_IEC_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ABB_IEC_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property abb_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abb_logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property abb_logo_transparent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abb_logo_transparent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property abb_logo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abb_logo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property abb_logoNEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abb_logoNEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ayudar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ayudar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ayudar_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ayudar_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ayudaX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ayudaX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ayudaX321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ayudaX321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property blanco_negro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blanco_negro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property blanco_negroX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blanco_negroX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property blue_book() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blue_book", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Books_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Books_icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Books_icon_icons_comX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Books_icon_icons_comX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Books_iconX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Books_iconX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BooksX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BooksX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BooksX321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BooksX321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BORRAR_CURVASX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BORRAR_CURVASX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BORRAR_PUNTOSX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BORRAR_PUNTOSX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calculador() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculador", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calculador_NEWX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculador_NEWX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calculador1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculador1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property calculadorX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calculadorX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property carpeta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carpeta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property carpeta1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carpeta1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property clave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("clave", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property configure_window_16724() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("configure_window_16724", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crystal_Clear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crystal_Clear", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Curvas_LogLog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Curvas_LogLog", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Custom_chart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Custom_chart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Custom_Eraser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Custom_Eraser", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delta_icono() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delta_icono", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delta_icono2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delta_icono2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delta_icono21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delta_icono21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delta_iconox32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delta_iconox32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DeltaT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DeltaT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DeltaT2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DeltaT2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DeltaT2_NEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DeltaT2_NEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DeltaT21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DeltaT21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property developer_folder_black_13857() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("developer_folder_black_13857", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property disco_flexible() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disco_flexible", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property disquete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disquete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property disqueteX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disqueteX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property electricity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("electricity", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property electricity_13643() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("electricity_13643", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property electricityX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("electricityX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entrar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entrar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entrar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entrar1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entrar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entrar2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entrar3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entrar3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entrar4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entrar4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property escala() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("escala", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ESCALA_NEWX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ESCALA_NEWX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property escala2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("escala2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property escala22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("escala22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property estudiar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("estudiar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property estudiarX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("estudiarX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_info", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property file_infoX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("file_infoX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flecha_enter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flecha_enter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property floppy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("floppy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fondo_Plano_LOGX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fondo_Plano_LOGX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fondo_PlanoX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fondo_PlanoX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Multilin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Multilin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property goma_borrar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goma_borrar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property goma_borrar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goma_borrar1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property goma_borrar2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goma_borrar2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property goma_borrarX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goma_borrarX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_Iarrq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_Iarrq", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_Iarrq_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_Iarrq_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_Iarrq1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_Iarrq1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_IarrqX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_IarrqX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_IarrqX512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_IarrqX512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_IarrqX5121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_IarrqX5121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAF_PUNTOSx32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAF_PUNTOSx32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GRAFICARX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GRAFICARX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Graph_Ptos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graph_Ptos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Graph_Ptos1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graph_Ptos1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Graph_Ptos2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Graph_Ptos2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property help_browser_22463() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help_browser_22463", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_CursorX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_CursorX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_FondoBlancoX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_FondoBlancoX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Icon_FondoNegroX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Icon_FondoNegroX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Imagen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Imagen2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property impresora() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("impresora", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property impresoraX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("impresoraX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property impresoraX321() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("impresoraX321", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imprimir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imprimir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property letterx_83737() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("letterx_83737", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property library_folder_black_13792() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("library_folder_black_13792", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property limpieza() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("limpieza", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LOGO_IXVETRO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO_IXVETRO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LOGO_IXVETROSA_2020_V14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO_IXVETROSA_2020_V14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoCurvLogLog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoCurvLogLog", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoCurvLogLog1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoCurvLogLog1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoSiemens() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoSiemens", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoSiemens_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoSiemens_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoSiemens1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoSiemens1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LogoX512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoX512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_ANSI_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_ANSI_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_ANSI_MODERADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_ANSI_MODERADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_ANSI_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_ANSI_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_ANSI_NORMAL_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_ANSI_NORMAL_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_IEC_CURVA_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_IEC_CURVA_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_IEC_CURVA_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_IEC_CURVA_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_IEC_CURVA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_IEC_CURVA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MULTILIN_IEC_INVERSA_CORTA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MULTILIN_IEC_INVERSA_CORTA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property navegador() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("navegador", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property New_ESCALAx32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("New_ESCALAx32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P_BLANCOX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P_BLANCOX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P_NEGROX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P_NEGROX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PRIMARIOSX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRIMARIOSX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prueba() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prueba", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Relays_ABB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Relays_ABB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Relays_MULTILIN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Relays_MULTILIN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Relays_Schneider() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Relays_Schneider", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Relays_Sel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Relays_Sel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Relays_Siemens() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Relays_Siemens", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Relays_Siemens1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Relays_Siemens1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property REPORT_NEWX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("REPORT_NEWX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property salidaNEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("salidaNEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property salidaX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("salidaX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ScheneiderElectric_Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ScheneiderElectric_Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ScheneiderElectric_Logo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ScheneiderElectric_Logo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ScheneiderElectric_Logo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ScheneiderElectric_Logo3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property schneider_electric() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schneider_electric", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Schneider_Electric_Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Schneider_Electric_Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IAC_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IAC_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IAC_EXTREMADAMENTE_INVERSA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IAC_EXTREMADAMENTE_INVERSA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IAC_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IAC_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IAC_INVERSA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IAC_INVERSA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IAC_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IAC_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IAC_MUY_INVERSA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IAC_MUY_INVERSA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEC_EXTREMADAMENTE_INVERSA_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEC_EXTREMADAMENTE_INVERSA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEC_INVERSA_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEC_INVERSA_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEC_INVERSA_LARGA_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEC_INVERSA_LARGA_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEC_INVERSE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEC_INVERSE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEC_MUY_INVERSA_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEC_MUY_INVERSA_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEC_ULTRA_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEC_ULTRA_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEEE_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEEE_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEEE_INVERSA_MODERADA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEEE_INVERSA_MODERADA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SCHNEIDER_IEEE_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHNEIDER_IEEE_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SECUNDARIOSX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SECUNDARIOSX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_IEC_C1_ESTANDARD_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_IEC_C1_ESTANDARD_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_IEC_C2_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_IEC_C2_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_IEC_C3_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_IEC_C3_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_IEC_C4_LARGO_TIEMPO_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_IEC_C4_LARGO_TIEMPO_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_IEC_C5_CORTO_TIEMPO_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_IEC_C5_CORTO_TIEMPO_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_Logo_Stacked() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_Logo_Stacked", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_US_U1_MODERADA_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_US_U1_MODERADA_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_US_U2_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_US_U2_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_US_U3_MUY_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_US_U3_MUY_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_US_U4_EXTREMADAMENTE_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_US_U4_EXTREMADAMENTE_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SEL_US_U5_CORTO_TIEMPO_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEL_US_U5_CORTO_TIEMPO_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectividad_new_1x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectividad_new_1x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectividad_new_1x512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectividad_new_1x512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectividad_newX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectividad_newX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectividad_newX512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectividad_newX512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectividadX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectividadX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectividadX512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectividadX512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property set_desk_882() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("set_desk_882", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_EXT_INVERSA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_EXT_INVERSA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_INVERSA_CORTA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_INVERSA_CORTA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_INVERSA_DEFINIDA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_INVERSA_DEFINIDA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_INVERSA_LARGA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_INVERSA_LARGA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_MODERADA_INVERSA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_MODERADA_INVERSA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_MUY_INVERSA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_MUY_INVERSA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_ANSI_NORM_INVERSA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_ANSI_NORM_INVERSA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Siemens_eps() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Siemens_eps", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_IEC_EXT_INVERSA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_IEC_EXT_INVERSA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_IEC_INVERSA_CORTA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_IEC_INVERSA_CORTA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_IEC_INVERSA_LARGA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_IEC_INVERSA_LARGA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_IEC_INVERSA_LARGA_new1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_IEC_INVERSA_LARGA_new1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_IEC_INVERSA_LARGA_new2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_IEC_INVERSA_LARGA_new2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_IEC_NORM_INVERSA_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_IEC_NORM_INVERSA_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SIEMENS_LOGO2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIEMENS_LOGO2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Siemens1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Siemens1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sora() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sora", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Spain_Flag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spain_Flag", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property square_blackicons() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("square_blackicons", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property timeclock_tiemp_3924() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeclock_tiemp_3924", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property timeclock2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeclock2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property timeclock2_NEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeclock2_NEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property timeclockX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeclockX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traduccionX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traduccionX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property traducir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("traducir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Treetog_Junior_Stats() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Treetog_Junior_Stats", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tutorial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tutorial", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property united_kingdom_flags_flag_17079() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("united_kingdom_flags_flag_17079", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property united_kingdom_great_britain() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("united_kingdom_great_britain", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property UnitedKingdom_GB_GBR_826_Flag1_26095() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UnitedKingdom_GB_GBR_826_Flag1_26095", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Utilitiesfolder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Utilitiesfolder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VAL_PRIM_SECUNDX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VAL_PRIM_SECUNDX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VAL_PRIM_SECX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VAL_PRIM_SECX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property VAL_PySX32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VAL_PySX32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
