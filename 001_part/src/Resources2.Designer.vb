Option Strict On
Option Explicit On


'''<summary>
'''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module Resources2

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
    '''</summary>
    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(StringTable.GetString(-1176818856), GetType(Resources2).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function

    '''<summary>
    '''  Devuelve la referencia cultural usada para las búsquedas de recursos.
    '''</summary>
    Friend Function GetCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function

    '''<summary>
    '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
    '''  las búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
    '''</summary>
    Friend Sub SetCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap01() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176818899), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap02() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176818896), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap03() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176818940), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap04() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176818936), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap05() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820506), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap06() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820502), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap07() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820482), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap08() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820543), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap09() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820523), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap10() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820519), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap11() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820563), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap12() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820559), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap13() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820592), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap14() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820611), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap15() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820671), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820651), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap17() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820647), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap18() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820691), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap19() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820687), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap20() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820731), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap21() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820727), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap22() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820707), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap23() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820255), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap24() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820225), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap25() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820279), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap26() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820258), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap27() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820320), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap28() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820300), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap29() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820345), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap30() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820324), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap31() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820368), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820396), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap33() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820437), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap34() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820474), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap35() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820464), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap36() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819988), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap37() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820025), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap38() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820002), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap39() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820053), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap40() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820091), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap41() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820066), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap42() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820105), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap43() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820145), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap44() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820189), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap45() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820218), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap46() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820199), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap47() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819734), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap48() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819720), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap49() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819765), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap50() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819804), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap51() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819788), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap52() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819839), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap53() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819823), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap54() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819858), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap55() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819842), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap56() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819902), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap57() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819885), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap58() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819933), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap59() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819920), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap60() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819967), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap61() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176819937), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap62() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821526), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap63() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821567), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap64() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821549), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap65() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821596), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap66() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821580), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap67() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821575), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap68() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821621), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap69() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821601), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap70() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821664), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap71() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821646), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap72() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821675), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap73() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821718), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap74() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821755), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap75() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821744), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap76() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821270), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap77() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821252), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap78() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821302), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap79() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821284), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap80() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821333), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap81() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821314), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap82() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821362), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap83() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821346), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap84() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821395), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap85() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821392), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap86() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821426), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap87() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821413), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap88() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821451), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap89() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821444), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap90() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821495), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap91() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821475), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap92() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176821010), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBitmap93() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringTable.GetString(-1176820998), resourceCulture)
        Return CType(obj,System.Drawing.Bitmap)
    End Function

End Module
