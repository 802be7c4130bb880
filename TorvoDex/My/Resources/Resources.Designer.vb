Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TorvoDex.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property back() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("back", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Control_Panel3() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Control Panel3", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DD_logo() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("DD_logo", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ddlogo() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("ddlogo", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property drive_disk() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("drive_disk", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property drive_net_of() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("drive_net_of", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property find() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("find", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_documents() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("folder_documents", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_edit() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("folder_edit", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property folder_lock() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("folder lock", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property forward() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("forward", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Log_Off() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Log Off", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mc2_viper() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("mc2_viper", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property My_Documents() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("My Documents", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property My_Pictures2() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("My Pictures2", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Network() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Network", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Networked_Printers() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Networked Printers", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Printer() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Printer", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Printers_And_Faxes() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Printers And Faxes", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Recycle_Bin_Full4() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Recycle Bin Full4", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Removable_Drive() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Removable Drive", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property web_down() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("web_down", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Write_Doc2() As System.Drawing.Bitmap
            Get
                Dim obj1 As Object = ResourceManager.GetObject("Write Doc2", resourceCulture)
                Return CType(obj1,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
