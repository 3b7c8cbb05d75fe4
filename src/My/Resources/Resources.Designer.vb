Option Strict On
Option Explicit On

Imports System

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property backoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property backon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property barlong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("barlong", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exitoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property exiton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exiton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property forwardoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forwardoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property forwardon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forwardon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gooff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gooff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property goon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property maxon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maxon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property minusoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("minusoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property minuson() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("minuson", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property mixoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mixoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property notes() As String
            Get
                Return ResourceManager.GetString("notes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property numbers() As String
            Get
                Return ResourceManager.GetString("numbers", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property stopoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stopoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property stopon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stopon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property taskbarUNKNOWN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taskbarUNKNOWN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property taskbarUNKNOWNb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taskbarUNKNOWNb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property taskbarUNKNOWNr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taskbarUNKNOWNr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property taskbarUNKNOWNt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taskbarUNKNOWNt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property trans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property webpage() As String
            Get
                Return ResourceManager.GetString("webpage", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
