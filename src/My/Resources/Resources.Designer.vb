Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DCS_Updater_GUI_Utility.Resources", GetType(Resources).Assembly)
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
        Public Property Culture() As Global.System.Globalization.CultureInfo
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
        Public ReadOnly Property Builds_Highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Builds_Highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Builds_Highlight_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Builds_Highlight_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Builds_Highlight_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Builds_Highlight_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Builds_Highlight_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Builds_Highlight_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Builds_Highlight_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Builds_Highlight_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Builds_Highlight_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Builds_Highlight_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DCS_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DCS_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DCS_LEGACY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DCS_LEGACY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DCSW_BANNER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DCSW_BANNER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property DULU_LOGO_2023A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DULU_LOGO_2023A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_MSN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_MSN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_UPDATER_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_UPDATER_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property FB_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FB_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property HOME_FOLDER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOME_FOLDER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property HOME_FOLDER_DELETE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOME_FOLDER_DELETE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property HOME_FOLDER_USER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOME_FOLDER_USER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property HOME_TAG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOME_TAG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property HOME_TAG_DELETE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HOME_TAG_DELETE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_BACKUP_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_BACKUP_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_BACKUP_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_BACKUP_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_BACKUP_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_BACKUP_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_BACKUP_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_BACKUP_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_BACKUP_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_BACKUP_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_BACKUP_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_BACKUP_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_MSN_EDTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_MSN_EDTR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_CLEAN_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_CLEAN_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_MSN_EDTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_MSN_EDTR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MDLVWER_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MDLVWER_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MODULE_INSTALLED_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MODULE_INSTALLED_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MODULE_INSTALLED_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MODULE_INSTALLED_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MODULE_INSTALLED_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MODULE_INSTALLED_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MODULE_INSTALLED_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MODULE_INSTALLED_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MODULE_INSTALLED_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MODULE_INSTALLED_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_MODULE_INSTALLED_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_MODULE_INSTALLED_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_CONNECTED_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_CONNECTED_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_CONNECTED_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_CONNECTED_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_CONNECTED_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_CONNECTED_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_CONNECTED_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_CONNECTED_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_CONNECTED_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_CONNECTED_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_CONNECTED_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_CONNECTED_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_NOT_CONNECTED_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_NOT_CONNECTED_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_NOT_CONNECTED_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_NOT_CONNECTED_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_NOT_CONNECTED_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_NOT_CONNECTED_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_NOT_CONNECTED_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_NOT_CONNECTED_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_NOT_CONNECTED_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_NOT_CONNECTED_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_NETWORK_NOT_CONNECTED_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_NETWORK_NOT_CONNECTED_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REFRESH_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REFRESH_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REFRESH_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REFRESH_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REFRESH_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REFRESH_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REFRESH_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REFRESH_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REFRESH_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REFRESH_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REFRESH_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REFRESH_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_MSN_EDTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_MSN_EDTR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_REPAIR_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_REPAIR_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SAVE_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SAVE_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SAVE_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SAVE_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SAVE_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SAVE_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SAVE_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SAVE_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SAVE_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SAVE_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SAVE_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SAVE_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_MSN_EDTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_MSN_EDTR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ONLINE_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ONLINE_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ONLINE_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ONLINE_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ONLINE_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ONLINE_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ONLINE_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ONLINE_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ONLINE_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ONLINE_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_ONLINE_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_ONLINE_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_MSN_EDTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_MSN_EDTR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_PROCESS_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_PROCESS_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SERVER_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SERVER_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_BUILDS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_BUILDS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_CLEAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_CLEAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_CLOSE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_CLOSE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_DOWNLOAD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_DOWNLOAD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_INFO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_INFO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_LAUNCH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_LAUNCH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_LAUNCH_2D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_LAUNCH_2D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_LAUNCH_VR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_LAUNCH_VR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_MINIMIZE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_MINIMIZE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_MODELVWR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_MODELVWR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_NOTIFICATION() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_NOTIFICATION", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_QUIT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_QUIT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_REPAIR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_REPAIR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_RESTART() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_RESTART", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_RESTORE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_RESTORE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_SERVER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_SERVER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_SETTINGS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_SETTINGS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_UPDATER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_UPDATER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_USERSETTINGS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_USERSETTINGS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SZS_SERVER_ONLINE_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SZS_SERVER_ONLINE_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SZS_SERVER_ONLINE_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SZS_SERVER_ONLINE_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SZS_SERVER_ONLINE_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SZS_SERVER_ONLINE_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SZS_SERVER_ONLINE_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SZS_SERVER_ONLINE_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SZS_SERVER_ONLINE_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SZS_SERVER_ONLINE_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SZS_SERVER_ONLINE_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SZS_SERVER_ONLINE_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_MSN_EDTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_MSN_EDTR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_UPDATE_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_UPDATE_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MAC_BANNER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAC_BANNER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MAC_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAC_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Public ReadOnly Property MetroSet_UI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("MetroSet_UI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODELVIEWER_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODELVIEWER_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_A10A_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_A10A_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_A10C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_A10C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_A10CV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_A10CV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_A4EC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_A4EC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AH_64D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AH_64D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AJS37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AJS37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AV8BNA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AV8BNA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_BF109K4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_BF109K4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_C101CCEB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_C101CCEB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CAUCASUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CAUCASUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CHRISTENEAGLE_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CHRISTENEAGLE_II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_COMBINEDARMS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_COMBINEDARMS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_AFT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_AFT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_BFT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_BFT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_IF1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_IF1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_OAS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_OAS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_OPF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_OPF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_PRF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_PRF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_RF162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_RF162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_SSC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_SSC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_TEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_TEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_TEWv3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_TEWv3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_A10C_TTQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_A10C_TTQ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_AH64D_MAD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_AH64D_MAD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_AJ37_RF162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_AJ37_RF162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_AV8B_OHF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_AV8B_OHF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_AV8B_SWC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_AV8B_SWC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_AV8B_TKC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_AV8B_TKC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_BF109_JAG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_BF109_JAG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_CARM_FLG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_CARM_FLG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_DUAL_MAD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_DUAL_MAD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_DUAL_MOH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_DUAL_MOH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_DUAL_TMR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_DUAL_TMR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F14A_FTB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F14A_FTB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F14A_OSW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F14A_OSW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F14A_SAA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F14A_SAA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F14A_ZN5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F14A_ZN5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F15C_ABM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F15C_ABM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F15C_RF162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F15C_RF162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F15C_TGW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F15C_TGW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F16C_RF211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F16C_RF211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_ABM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_ABM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_FS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_FS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_IRC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_IRC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_OCN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_OCN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_OPC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_OPC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_RDF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_RDF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_ROC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_ROC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_RPL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_RPL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_RPL_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_RPL_II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_RSC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_RSC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F18C_SH2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F18C_SH2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F5E3_AAM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F5E3_AAM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F5E3_ABM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F5E3_ABM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F5E3_BSR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F5E3_BSR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_F86F_HOY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_F86F_HOY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_FW190_HOR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_FW190_HOR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_JF17_MAD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_JF17_MAD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_KA50_TP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_KA50_TP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_KA50_TR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_KA50_TR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_L39Z_KUR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_L39Z_KUR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_M2KC_RF162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_M2KC_RF162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_MI8M_TBC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_MI8M_TBC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_MI8M_TC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_MI8M_TC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_MI8M_TOF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_MI8M_TOF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_MIG21_BOK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_MIG21_BOK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_MIG21_CPC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_MIG21_CPC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_MOS_VFV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_MOS_VFV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_P47D_TWP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_P47D_TWP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_P51D_BNB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_P51D_BNB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_P51D_CHR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_P51D_CHR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_P51D_HSC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_P51D_HSC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_SPIT_BWB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_SPIT_BWB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_SPIT_OEP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_SPIT_OEP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_SPIT_TBS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_SPIT_TBS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_SU27_TUA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_SU27_TUA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_UH1H_ARG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_UH1H_ARG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_UH1H_PLC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_UH1H_PLC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_UH1H_TLS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_UH1H_TLS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_CPN_UH1H_WAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_CPN_UH1H_WAC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_F14AB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_F14AB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_F15C_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_F15C_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_F15ES4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_F15ES4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_F16CM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_F16CM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_F5E3_DCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_F5E3_DCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_F86F_DCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_F86F_DCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FA18C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FA18C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FALKLANDS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FALKLANDS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FW190A8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FW190A8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FW190D9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FW190D9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_HAWK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_HAWK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_I16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_I16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_JF17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_JF17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_KA_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_KA_50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_KA_50v3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_KA_50v3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_L39ZA_DCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_L39ZA_DCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_M2KC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_M2KC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MAC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MARIANAISLANDS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MARIANAISLANDS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MB339A_DCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MB339A_DCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MB339APAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MB339APAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MF1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MF1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MI_24P() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MI_24P", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MI_8MTV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MI_8MTV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MIG15_DCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MIG15_DCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MIG19P() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MIG19P", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MIG21_DCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MIG21_DCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MIG29_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MIG29_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_MOSTQUITO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_MOSTQUITO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NEVADA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NEVADA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NORMANDY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NORMANDY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NORMANDY2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NORMANDY2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NS430_C101CC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NS430_C101CC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NS430_C101EB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NS430_C101EB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NS430_CORE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NS430_CORE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NS430_L39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NS430_L39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NS430_MI8MTV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NS430_MI8MTV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_NS430_SA342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_NS430_SA342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_P47D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_P47D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_P51D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_P51D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_PERSIANGULF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_PERSIANGULF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SA_342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SA_342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SINAI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SINAI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SPITFIRE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SPITFIRE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SRS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SRS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SU25A_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SU25A_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SU25T_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SU25T_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SU27_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SU27_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SU33_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SU33_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SUPERCARRIER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SUPERCARRIER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SUPERCARRIER_TEST() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SUPERCARRIER_TEST", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_SYRIA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_SYRIA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_T45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_T45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TACVIEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TACVIEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TF51D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TF51D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THECHANNEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THECHANNEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_A_10A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_A_10A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_CORE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_CORE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_F_15C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_F_15C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_KA_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_KA_50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_SU_25A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_SU_25A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_SU_25T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_SU_25T", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TRAIN_UH_1H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TRAIN_UH_1H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_UH_1H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_UH_1H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_UH60L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_UH60L", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_WWIIASSETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_WWIIASSETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_YAK52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_YAK52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULES_CART() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULES_CART", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULES_DOWNLOAD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULES_DOWNLOAD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULES_MANUAL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULES_MANUAL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULES_REMOVE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULES_REMOVE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULES_STEAM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULES_STEAM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Public ReadOnly Property Newtonsoft_Json() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Newtonsoft_Json", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property NONE_BANNER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NONE_BANNER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PP_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PP_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_DEF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_DEF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_NAVY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_NAVY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESETS_BANNER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESETS_BANNER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SERV_BANNER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SERV_BANNER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_ARMY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_ARMY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_DARK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_DARK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_LIGHT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_LIGHT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_MATRIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_MATRIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_MSN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_MSN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_STEEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_STEEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_TRON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_TRON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_USAF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_USAF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZ_SCANNER_USN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZ_SCANNER_USN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SZS_2023_LOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SZS_2023_LOGO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property UPDATE_AVAILABLE_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UPDATE_AVAILABLE_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property CAUCASUS_BoxArt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CAUCASUS_BoxArt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_DEFAULT_BOX_ART() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_DEFAULT_BOX_ART", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ED_DEFAULT_ICON() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ED_DEFAULT_ICON", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_OLYMPUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_OLYMPUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_CASHAPP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_CASHAPP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_CHAT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_CHAT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_FACEBOOK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_FACEBOOK", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_GAME() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_GAME", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_HELP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_HELP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_MANUAL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_MANUAL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_OLYMPUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_OLYMPUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_PAYPAL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_PAYPAL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_SAVE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_SAVE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property ICON_SYSTRAY_VIDEO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ICON_SYSTRAY_VIDEO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MARIANAS_MODERN_BoxArt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MARIANAS_MODERN_BoxArt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MENU_ICONS_INSTALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MENU_ICONS_INSTALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MENU_ICONS_MANUALS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MENU_ICONS_MANUALS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MENU_ICONS_SHOP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MENU_ICONS_SHOP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MENU_ICONS_STEAM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MENU_ICONS_STEAM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MENU_ICONS_UNINSTALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MENU_ICONS_UNINSTALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MENU_ICONS_YOUTUBE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MENU_ICONS_YOUTUBE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_A10A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_A10A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_A10CV1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_A10CV1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_A10CV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_A10CV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_A4E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_A4E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_AH64D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_AH64D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_AJS37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_AJS37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_AV8B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_AV8B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_BF109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_BF109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_C101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_C101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_CH47F() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_CH47F", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_CHRISTENEAGLEII() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_CHRISTENEAGLEII", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F14AB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F14AB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F15C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F15C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F15E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F15E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F16C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F16C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F18C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F18C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F4E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F4E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F5E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F5E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_F86F() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_F86F", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_FC24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_FC24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_FC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_FC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_FW190A8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_FW190A8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_FW190D9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_FW190D9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_HAWKT1A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_HAWKT1A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_I16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_I16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_JF17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_JF17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_KA50V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_KA50V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_KA50V3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_KA50V3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_L39CZA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_L39CZA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MB339() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MB339", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MI24P() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MI24P", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MI8MTV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MI8MTV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MIG15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MIG15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MIG19P() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MIG19P", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MIG21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MIG21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MIG29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MIG29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MIRAGE2000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MIRAGE2000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MIRAGEF1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MIRAGEF1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MOSQUITOFBVI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MOSQUITOFBVI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MULTI_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MULTI_01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MULTI_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MULTI_02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_MULTI_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_MULTI_03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_OH58D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_OH58D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_P47D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_P47D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_P51D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_P51D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_SA342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_SA342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_SPITFIRELFIX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_SPITFIRELFIX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_SU25A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_SU25A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_SU25T() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_SU25T", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_SU27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_SU27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_SU33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_SU33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_T45C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_T45C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_TF51D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_TF51D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_UH1H() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_UH1H", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_UH60L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_UH60L", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_AIRCRAFT_YAK52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_AIRCRAFT_YAK52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_CHINESE_ASSETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_CHINESE_ASSETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_COMBINEDARMS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_COMBINEDARMS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_COREWEAPONS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_COREWEAPONS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_FALKLANDS_ASSETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_FALKLANDS_ASSETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_HEAVYMETAL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_HEAVYMETAL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_KUZNETSOV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_KUZNETSOV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_MASSUN92_ASSETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_MASSUN92_ASSETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_RAILWAYS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_RAILWAYS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_SUPERCARRIER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_SUPERCARRIER", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_ASSETPACK_WWII_ASSETS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_ASSETPACK_WWII_ASSETS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FUNCTION_ICON_INSTALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FUNCTION_ICON_INSTALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FUNCTION_ICON_MANUALS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FUNCTION_ICON_MANUALS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FUNCTION_ICON_SHOP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FUNCTION_ICON_SHOP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FUNCTION_ICON_STEAM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FUNCTION_ICON_STEAM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_FUNCTION_ICON_UNINSTALL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_FUNCTION_ICON_UNINSTALL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TECH_NS430_C101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TECH_NS430_C101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TECH_NS430_CHRISTENEAGLEII() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TECH_NS430_CHRISTENEAGLEII", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TECH_NS430_CORE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TECH_NS430_CORE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TECH_NS430_L39C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TECH_NS430_L39C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TECH_NS430_MI8MTV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TECH_NS430_MI8MTV2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TECH_NS430_SA342() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TECH_NS430_SA342", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_TEST() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_TEST", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_AFGHANISTAN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_AFGHANISTAN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_CAUCASUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_CAUCASUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_CHANNEL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_CHANNEL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_FALKLANDS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_FALKLANDS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_IRAQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_IRAQ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_KOLA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_KOLA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_MARIANAS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_MARIANAS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_NEVADA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_NEVADA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_NORMANDY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_NORMANDY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_PERSIAN_GULF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_PERSIAN_GULF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_SINAI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_SINAI", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_THEATER_SYRIA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_THEATER_SYRIA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_UTILITY_OLYMPUS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_UTILITY_OLYMPUS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_UTILITY_SRS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_UTILITY_SRS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property MODULE_UTILITY_TACVIEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MODULE_UTILITY_TACVIEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PRESET_ACTIVE_TPS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRESET_ACTIVE_TPS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023_001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023_001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023_002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023_002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023_003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023_003", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023_004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023_004", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023_005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023_005", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SPLASH_BACKGROUND_2023_006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SPLASH_BACKGROUND_2023_006", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SU25T_BoxArt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SU25T_BoxArt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property SYSTEM_TRAY_BACKGROUND() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SYSTEM_TRAY_BACKGROUND", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property TELDEVIK_2023_LOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TELDEVIK_2023_LOGO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property TF51D_BoxArt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TF51D_BoxArt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
