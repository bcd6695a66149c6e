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
    Friend Function LoadBitmapAdd() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("add", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapMitaria16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("mitaria16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapBottomDown() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bottom_down", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapBottomUp() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bottom_up", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapConfirm() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("confirm", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDelete() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("delete", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapDelete20() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("delete20", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFrame() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("frame", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapFrame16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("frame16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapInfo() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("info", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapInformation() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("information", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapJson() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("json", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapMinimize() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("minimize", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapMonitor() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("monitor", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapMonitor16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("monitor16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapMonitor32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("monitor32", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapNext() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("next", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapPlay() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("play", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapQuickAccessBox16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("quick_access_box16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapRemove() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("remove", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapRestoreDown() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("restore_Down", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapSaveAs() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("saveas", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapSaveAs16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("saveas16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapSetting() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("setting", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapShape() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("shape", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapStart() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("start", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapStop() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("stop_", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapTick() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("tick", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapTypeTree16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Type_Tree16", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapTypeTree32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("Type_Tree32", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmapUser() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("user", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap32", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap33() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap33", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap34() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap34", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap35() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap35", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap36() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap36", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap37() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap37", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap38() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap38", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap39() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap39", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap40() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap40", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap41() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap41", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap42() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap42", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap43() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap43", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap44() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap44", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap45() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap45", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap46() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap46", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap47() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap47", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap48() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap48", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap49() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap49", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap50() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap50", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap51() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap51", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap52() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap52", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap53() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap53", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap54() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap54", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap55() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap55", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap56() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap56", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap57() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap57", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap58() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap58", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap59() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap59", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap60() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap60", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function LoadBitmap61() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject("bitmap61", resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
End Module
