Option Strict On
Option Explicit On

Imports System

'''<summary>
'''  A strongly-typed resource module, for looking up localized images and icons.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module ImageResources
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this module.
    '''</summary>
    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BriteRen.My_Resources", GetType(ImageResources).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function
    
    '''<summary>
    '''  Returns the culture used for all resource lookups in this module.
    '''</summary>
    Friend Function GetResourceCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function
    
    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource module.
    '''</summary>
    Friend Sub SetResourceCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function Get2DoWithPicturesBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("2Do_With_Pictures", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetFoldersExplorerBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1428071459_folders_explorer", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetChecklistBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("Checklist", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend Function GetCoolRedGlobePressIcon() As System.Drawing.Icon
        Return CType(GetResourceManager().GetObject("Cool_Red_Globe_Press_Icon", resourceCulture), System.Drawing.Icon)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend Function GetGlossyFilmIcon() As System.Drawing.Icon
        Return CType(GetResourceManager().GetObject("Glossy_Film", resourceCulture), System.Drawing.Icon)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon.
    '''</summary>
    Friend Function GetIcon() As System.Drawing.Icon
        Return CType(GetResourceManager().GetObject("Icon", resourceCulture), System.Drawing.Icon)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetFinancialRecord12Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1424672855_finnacial-record-12", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetFinancialRecord13Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1424672853_finnacial-record-13", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetArticleSearch256Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("Article_Search_256", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetSurveyBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("Survey", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetCancel2CRed32Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("Cancel_2C_red32", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetNew32x32Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("new_32x32", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetReturn32x32Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("return_32x32", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetStateBlueBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1424672942_state_blue", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetAcceptBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1428071344_Accept", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBackBlueBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1428071349_back_blue", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetAcceptDatabaseBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1428071317_acceptdatabase", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetDatabaseGearBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("1428071304_database_gear", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetEdit48x48Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("edit_48x48", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetNew48x48Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("new_48x48", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetReturn48x48Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("return_48x48", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetRemove48x48Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("remove_48x48", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetRemoveBlue24Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("remove_blue_24", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetNew24x24Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("new_24x24", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetProp16x16Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("prop_16x16", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetSearch24x24Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("Search_24x24", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBack16x16Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("back_16x16", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetBlueHome32x32Bitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("Blue_home_32x32", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetPencilBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("140844122224849201pencil1", resourceCulture), System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Function GetFolderClosedBlueBitmap() As System.Drawing.Bitmap
        Return CType(GetResourceManager().GetObject("140844119124849201Folder_Closed_Blue", resourceCulture), System.Drawing.Bitmap)
    End Function
End Module
