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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Expo.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Unbenannt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Unbenannt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W28a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W28a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W28a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W28a1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W28b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W28b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W28c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W28c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W28cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W28cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W28cL1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W28cL1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W29a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W29a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W29aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W29aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W29b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W29b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W29c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W29c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W29cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W29cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W30a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W30a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W30b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W30b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W30c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W30c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W30cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W30cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W31a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W31a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W31b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W31b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W31c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W31c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W32a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W32a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W32aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W32aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W32b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W32b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W32bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W32bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W32c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W32c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33aL1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33aL1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W33cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W33cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W34a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W34a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W34aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W34aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W34b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W34b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W34bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W34bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W34c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W34c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W34cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W34cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W35a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W35a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W35aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W35aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W35b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W35b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W35bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W35bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W35c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W35c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W35cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W35cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W36a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W36a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W36aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W36aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W36b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W36b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W36bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W36bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W36c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W36c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W36cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W36cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W37a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W37a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W37aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W37aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W37b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W37b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W37bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W37bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W37c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W37c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W38a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W38a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W38aL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W38aL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W38b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W38b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W38bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W38bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W38c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W38c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W38cL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W38cL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W39a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W39a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W39b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W39b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W39c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W39c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W40a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W40a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W40b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W40b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W40c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W40c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W41a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W41a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W41b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W41b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W41bL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W41bL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W41c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W41c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W42a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W42a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W42b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W42b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W42c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W42c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W43a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W43a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W43b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W43b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W43c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W43c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W50a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W50a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W50c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W50c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W53b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("W53b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
