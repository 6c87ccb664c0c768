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
    Friend Class CDImages
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Drive_Director.CDImages", GetType(CDImages).Assembly)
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
        
        Friend Shared ReadOnly Property analyze() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("analyze", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property burn2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("burn2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property burn21() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("burn21", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property calc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calc", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cancel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cancel", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property delete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property disc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disc", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property file() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property folder() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property progress() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("progress", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property refresh() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property restore() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("restore", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
