Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("QuadG.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe10a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe10a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe10b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe10b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe10c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe10c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe11a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe11a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe11b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe11b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe11c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe11c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe12a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe12a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe12b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe12b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe12c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe12c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe12c_L() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe12c_L", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe13a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe13a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe13b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe13b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe13c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe13c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe14a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe14a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe14b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe14b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe14c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe14c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe15a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe15a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe15b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe15b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe15c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe15c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe28a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe28a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe28b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe28b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe29a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe29a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe29b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe29b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe2a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe2a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe2b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe2b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe2b_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe2b_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe33b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe33b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe39a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe39a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe39b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe39b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe43a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe43a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe44b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe44b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe45a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe45a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe49a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe49a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe51a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe51a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe52a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe52a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe52b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe52b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe53a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe53a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe7a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe7a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe7b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe7b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe8a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe8a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe8b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe8b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe8c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe8c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe9a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe9a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe9b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe9b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Aufgabe9c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe9c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
