Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("JALVOLIN.Resources", GetType(Resources).Assembly)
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
        '''  A System.Drawing.Bitmap that looks like (Bitmap).
        '''</summary>
        Friend ReadOnly Property Cut2016_0223_1627_41() As System.Drawing.Bitmap
            Get
                Dim e As Object = ResourceManager.GetObject("Cut2016_0223_1627_41", resourceCulture)
                Return CType(e,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A System.Drawing.Bitmap that looks like (Bitmap).
        '''</summary>
        Friend ReadOnly Property Cut2016_0223_1631_08() As System.Drawing.Bitmap
            Get
                Dim e As Object = ResourceManager.GetObject("Cut2016_0223_1631_08", resourceCulture)
                Return CType(e,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A System.Drawing.Bitmap that looks like (Bitmap).
        '''</summary>
        Friend ReadOnly Property Cut2016_0223_1631_33() As System.Drawing.Bitmap
            Get
                Dim e As Object = ResourceManager.GetObject("Cut2016_0223_1631_33", resourceCulture)
                Return CType(e,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A System.Drawing.Bitmap that looks like (Bitmap).
        '''</summary>
        Friend ReadOnly Property DXCCmap() As System.Drawing.Bitmap
            Get
                Dim e As Object = ResourceManager.GetObject("DXCCmap", resourceCulture)
                Return CType(e,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  A System.Drawing.Bitmap that looks like (Bitmap).
        '''</summary>
        Friend ReadOnly Property WORLD1() As System.Drawing.Bitmap
            Get
                Dim e As Object = ResourceManager.GetObject("WORLD1", resourceCulture)
                Return CType(e,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
