Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '<summary>
        '  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
        '  búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_002", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _1130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1130", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _2mg3506_jpg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2mg3506_jpg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property _82xxjee() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_82xxjee", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property alabar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alabar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property baba() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("baba", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bang() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bang", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property blackmetal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("blackmetal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property buenpost() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("buenpost", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property centrado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("centrado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cerrado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cerrado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property chupala3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chupala3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property color() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("color", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property control_pause() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("control_pause", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cop", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cross", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property derecha() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("derecha", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property doc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("doc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property eaea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eaea", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property eddie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eddie", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ffff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ffff", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property fuente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fuente", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property goear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goear", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property google() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("google", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property google1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("google1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property hangar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hangar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property headbang2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("headbang2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property headbanganger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("headbanganger", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_biggrin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_biggrin", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_cerrar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_cerrar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_confused() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_confused", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_cool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_cool", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_cry() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_cry", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_eek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_eek", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_evil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_evil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_lol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_lol", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_mad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_mad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_mrgreen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_mrgreen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_neutral() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_neutral", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_razz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_razz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_redface() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_redface", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_rolleyes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_rolleyes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_sad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_sad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_smile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_smile", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_surprised() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_surprised", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon_wink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_wink", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icon2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icono_4_gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icono_4_gif", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property image() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("image", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property imagen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imagen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property img0114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("img0114", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property izquierda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("izquierda", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property jedbanger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jedbanger", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property justificado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("justificado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property kd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property kid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kid", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property lcop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lcop", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property link() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("link", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property megaforce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("megaforce", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property mensaje() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mensaje", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property music269() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("music269", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property nadm87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nadm87", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ninja() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ninja", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property nurse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nurse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property offtopic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("offtopic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property pentasm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pentasm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property pirata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pirata", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property play() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("play", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property poster_sosgroso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poster_sosgroso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property posts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("posts", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property quote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quote", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property reload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reload", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Icon similar a (Icono).
        '</summary>
        Friend ReadOnly Property Sin_título_1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Sin_título_1", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property Sin_ttulo_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sin_ttulo_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property smartass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smartass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property smartass1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smartass1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property smiley34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("smiley34", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property swf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("swf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property tamaño() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tamaño", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property thumbsup1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("thumbsup1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property tick() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tick", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property ver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ver", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vic2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vic2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property vikingo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vikingo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
        
        '<summary>
        '  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property youtube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
