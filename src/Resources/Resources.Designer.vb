Option Strict On
Option Explicit On

Imports Drive_Director
Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Resources
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Drive_Director.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ADD24_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ADD24_2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property About() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("About", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Apply() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Apply", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ArrowDownCircleBlue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ArrowDownCircleBlue", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Delete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delete", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeleteRed() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeleteRed", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Drive_Director_Main_Icon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Drive_Director_Main_Icon", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Email() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Email", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LogoutHS() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoutHS", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProgramIcon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("ProgramIcon", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Reload() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Reload", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property [erase]() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("erase", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property app_icon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("app_icon", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property
        
        Friend Shared ReadOnly Property arrow_refresh_16x16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_refresh_16x16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property burn_32x() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("burn_32x", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cancel_16x16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel_16x16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property copy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property delete24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete24", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property device_harddisk_16x16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("device_harddisk_16x16", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property eraser24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eraser24", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property file_add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_add", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property file_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file_icon", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property folder_add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_add", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property music_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("music_icon", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property paste_plain() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste_plain", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property play() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("play", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property profile() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("profile", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property refresh24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh24", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property remove() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("remove", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property stop2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
