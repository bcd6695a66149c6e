Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            resourceMan = New Global.System.Resources.ResourceManager("MonitorpackDiscovery.Resources", GetType(ImageResources).Assembly)
        End If
        Return resourceMan
    End Function

    '''<summary>
    '''  Returns the culture used for all resource lookups using this strongly typed resource class.
    '''</summary>
    Friend Function GetCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function

    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    Friend Sub SetCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapAcn() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("add", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDv() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("mitaria16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDw() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bottom_down", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDx() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bottom_up", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDy() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("confirm", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDz() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("delete", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEa() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("delete20", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEb() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("frame", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEc() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("frame16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEd() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("info", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEe() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("information", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEf() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("json", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEg() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("minimize", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEh() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("monitor", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEi() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("monitor16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEj() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("monitor32", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEk() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("next", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEl() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("play", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEm() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("quick_access_box16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEn() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("remove", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEo() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("restore_Down", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEp() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("saveas", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEq() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("saveas16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEr() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("setting", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEs() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("shape", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEt() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("start", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEu() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("stop_", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEv() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("tick", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEw() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Type_Tree16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEx() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Type_Tree32", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEy() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("user", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapEz() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap32", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFa() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap33", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFb() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap34", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFc() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap35", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFd() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap36", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFe() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap37", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFf() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap38", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFg() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap39", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFh() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap40", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFi() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap41", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFj() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap42", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFk() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap43", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFl() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap44", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFm() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap45", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFn() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap46", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFo() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap47", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFp() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap48", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFq() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap49", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFr() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap50", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFs() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap51", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFt() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap52", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFu() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap53", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFv() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap54", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFw() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap55", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFx() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap56", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFy() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap57", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFz() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap58", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapGa() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap59", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapGb() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap60", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapGc() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap61", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
End Module
