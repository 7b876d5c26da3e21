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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Blicks.Resources", GetType(Resources).Assembly)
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
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _10_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_10_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _2_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _3_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _4_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _6_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_6_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _7_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_7_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _8_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_8_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _9_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_9_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property a_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property j_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("j_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property k_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("k_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property q_sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("q_sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tr_j1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tr_j1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tr_j2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tr_j2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tr_r3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tr_r3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
