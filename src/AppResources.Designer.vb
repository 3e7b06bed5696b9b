'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module AppResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("A.Resources", GetType(AppResources).Assembly)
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
    Friend ReadOnly Property about_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("about_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property adateoccurring_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("adateoccurring_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property add_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("add_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property add_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("add_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property add_16x162() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("add_16x162", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property add_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("add_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property add_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("add_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property additem_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("additem_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property AjaxGenel() As String
        Get
            Return ResourceManager.GetString("AjaxGenel", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property AjaxSonucFoto() As String
        Get
            Return ResourceManager.GetString("AjaxSonucFoto", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property AjaxSonucFoto2() As String
        Get
            Return ResourceManager.GetString("AjaxSonucFoto2", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property AjaxSonucYDS() As String
        Get
            Return ResourceManager.GetString("AjaxSonucYDS", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend ReadOnly Property Aktif() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Aktif", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property apply_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("apply_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property bocontact2_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bocontact2_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property bocontact2_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bocontact2_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property bodepartment_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bodepartment_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property bodepartment_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bodepartment_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property bodepartment_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bodepartment_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property boemployee_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("boemployee_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property bofolder_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bofolder_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property boperson_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("boperson_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property calculatenow_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("calculatenow_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property cancel_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cancel_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property cancel_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cancel_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property chartsshowlegend_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("chartsshowlegend_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property chartsshowlegend_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("chartsshowlegend_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property checkbox_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checkbox_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property checkbox_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("checkbox_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property close_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("close_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property customerlocation_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("customerlocation_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property customers_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("customers_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property deletelist_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("deletelist_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property devameden() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("devameden", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property differentoddevenpages_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("differentoddevenpages_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property differentoddevenpages_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("differentoddevenpages_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property documentmap_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("documentmap_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property documentmap_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("documentmap_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property documentmap_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("documentmap_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property doublenext_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("doublenext_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property doublenext_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("doublenext_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend ReadOnly Property Dur() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Dur", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property Dravatra() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Dravatra", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property Dravatra_MbScripts() As String
        Get
            Return ResourceManager.GetString("Dravatra_MbScripts", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property Durujs() As String
        Get
            Return ResourceManager.GetString("Durujs", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property edit_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("edit_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property edit_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("edit_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property editcomment_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("editcomment_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property editcomment_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("editcomment_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property editcontact_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("editcontact_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property editcontact_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("editcontact_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property editname_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("editname_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property editname_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("editname_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property employee_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("employee_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property Excel_2_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Excel_2_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property expandcollapse_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("expandcollapse_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property expandcollapse_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("expandcollapse_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property exporttoxlsx_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exporttoxlsx_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property FN_BirimFiyat() As String
        Get
            Return ResourceManager.GetString("FN_BirimFiyat", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property FN_DAC_BirimFiyatVer() As String
        Get
            Return ResourceManager.GetString("FN_DAC_BirimFiyatVer", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property FN_DenetimYuzde() As String
        Get
            Return ResourceManager.GetString("FN_DenetimYuzde", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property FN_Muellifler() As String
        Get
            Return ResourceManager.GetString("FN_Muellifler", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property FN_Muhendisler() As String
        Get
            Return ResourceManager.GetString("FN_Muhendisler", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property forcetesting_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("forcetesting_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property forcetesting_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("forcetesting_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property formatastable_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("formatastable_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property formatastable_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("formatastable_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property grandtotalsoffrowscolumnspivottable_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("grandtotalsoffrowscolumnspivottable_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property hide_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hide_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property hide_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hide_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property hight_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hight_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property hight_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("hight_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property home() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property home_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property home_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property home_16x162() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_16x162", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property home_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property home_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property inbox_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("inbox_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property inbox_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("inbox_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property index_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("index_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property insert_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("insert_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property insert_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("insert_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property insertpagecount_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("insertpagecount_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property insertpagecount_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("insertpagecount_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property knowledgebasearticle_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("knowledgebasearticle_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property knowledgebasearticle_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("knowledgebasearticle_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property lan_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lan_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property language_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("language_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property language_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("language_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property legendnone_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("legendnone_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property legendnone_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("legendnone_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property linenumbering_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("linenumbering_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property linenumbering_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("linenumbering_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property listnumbers_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("listnumbers_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property listnumbers_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("listnumbers_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property loadfrom_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loadfrom_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property new_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("new_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property newgroup_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("newgroup_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property newgroup_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("newgroup_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property newgroup_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("newgroup_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property newmail_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("newmail_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property newmail_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("newmail_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property newopportunities_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("newopportunities_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property next_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("next_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property next_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("next_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property notes_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notes_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property notes_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notes_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property notes_16x162() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notes_16x162", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property notes_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notes_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property notes_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notes_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property notes_32x322() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("notes_32x322", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property open_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("open_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property open_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("open_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property open_16x162() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("open_16x162", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend ReadOnly Property Pasif() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Pasif", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property phone_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("phone_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property phone_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("phone_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property picturebox_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("picturebox_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property picturebox_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("picturebox_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property previewchart_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("previewchart_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property print_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("print_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property printexcludeevaluations_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("printexcludeevaluations_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reading_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reading_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property readinglayoutview_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("readinglayoutview_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property readinglayoutview_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("readinglayoutview_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property refresh_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property refreshpivottable_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refreshpivottable_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reportlayoutpivottable_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reportlayoutpivottable_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reportlayoutpivottable_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reportlayoutpivottable_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reportlayoutpivottable_16x162() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reportlayoutpivottable_16x162", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reportlayoutpivottable_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reportlayoutpivottable_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reportlayoutpivottable_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reportlayoutpivottable_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reportlayoutpivottable_32x322() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reportlayoutpivottable_32x322", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property reset2_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("reset2_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property role_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("role_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property role_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("role_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property save_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("save_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property save_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("save_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property save_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("save_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property save_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("save_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property saveas_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("saveas_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property saveas_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("saveas_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property send_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("send_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property send_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("send_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property show_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("show_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property sortbyinvoice_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sortbyinvoice_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property sortbyinvoice_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sortbyinvoice_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property sortbyinvoice_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sortbyinvoice_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property SP_YD2000BankaAktarim() As String
        Get
            Return ResourceManager.GetString("SP_YD2000BankaAktarim", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property SP_YD2000CariAktarim() As String
        Get
            Return ResourceManager.GetString("SP_YD2000CariAktarim", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property status_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("status_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property subreport_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("subreport_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property subreport_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("subreport_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property tableofcontent_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tableofcontent_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property tableofcontent_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tableofcontent_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property task_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("task_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property task_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("task_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property topbottomrules_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("topbottomrules_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property topbottomrules_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("topbottomrules_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_Hakedis_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_Hakedis_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_Hakedis_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_Hakedis_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_Santiye_DurumDegisim() As String
        Get
            Return ResourceManager.GetString("TR_Santiye_DurumDegisim", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_Santiye_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_Santiye_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_Santiye_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_Santiye_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_Santiye_SeviyeDegisim() As String
        Get
            Return ResourceManager.GetString("TR_Santiye_SeviyeDegisim", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeBilgi_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeBilgi_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeBilgi_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeBilgi_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeFoto_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeFoto_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeGorev_MobilGuncelleSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeGorev_MobilGuncelleSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeGorev_MobilNotGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeGorev_MobilNotGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeImalat_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeImalat_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeImalat_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeImalat_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeKontrol_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeKontrol_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeKontrol_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeKontrol_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeNot_MobilEkleSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeNot_MobilEkleSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeRehber_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeRehber_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeRehber_MobilSil() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeRehber_MobilSil", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property TR_SantiyeTarih_MobilGuncelle() As String
        Get
            Return ResourceManager.GetString("TR_SantiyeTarih_MobilGuncelle", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property user_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("user_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property user_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("user_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property usergroup_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("usergroup_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property usergroup_16x161() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("usergroup_16x161", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property usergroup_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("usergroup_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property usergroup_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("usergroup_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property videocontent_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("videocontent_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property videocontent_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("videocontent_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewFatura() As String
        Get
            Return ResourceManager.GetString("ViewFatura", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewHakedis() As String
        Get
            Return ResourceManager.GetString("ViewHakedis", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewHakedisOzet() As String
        Get
            Return ResourceManager.GetString("ViewHakedisOzet", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewInsaat() As String
        Get
            Return ResourceManager.GetString("ViewInsaat", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewKullanici() As String
        Get
            Return ResourceManager.GetString("ViewKullanici", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewMalMudurlugu() As String
        Get
            Return ResourceManager.GetString("ViewMalMudurlugu", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewMobilImalat() As String
        Get
            Return ResourceManager.GetString("ViewMobilImalat", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiye() As String
        Get
            Return ResourceManager.GetString("ViewSantiye", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeDenetimciler() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeDenetimciler", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeImalat() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeImalat", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeImalatKontrol() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeImalatKontrol", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeImalatListe() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeImalatListe", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeMuellif() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeMuellif", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeMuellifler() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeMuellifler", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyePersonel() As String
        Get
            Return ResourceManager.GetString("ViewSantiyePersonel", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyePersonelTarih() As String
        Get
            Return ResourceManager.GetString("ViewSantiyePersonelTarih", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyePersonelTarihce() As String
        Get
            Return ResourceManager.GetString("ViewSantiyePersonelTarihce", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeTum() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeTum", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewSantiyeYazisma() As String
        Get
            Return ResourceManager.GetString("ViewSantiyeYazisma", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewTumPersonel() As String
        Get
            Return ResourceManager.GetString("ViewTumPersonel", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property ViewYdsDataFoto() As String
        Get
            Return ResourceManager.GetString("ViewYdsDataFoto", resourceCulture)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property walking_16x16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("walking_16x16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property windows_32x32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("windows_32x32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property windows_32x321() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("windows_32x321", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property Word_2_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Word_2_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend ReadOnly Property YDSFonksiyonlar() As String
        Get
            Return ResourceManager.GetString("YDSFonksiyonlar", resourceCulture)
        End Get
    End Property
End Module
