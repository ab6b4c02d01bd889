Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TextHexDecoder.Resources", GetType(Resources).Assembly)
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
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property _1416338773_134227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1416338773_134227", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property _1420474893_298822() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("_1420474893_298822", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property _1421014655_search_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1421014655_search-128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property _1421014659_298865() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1421014659_298865", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property _1421019988_103173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1421019988_103173", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property _1421020314_211614() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1421020314_211614", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property _1421020343_211620() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1421020343_211620", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property bg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property boxpoint1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("boxpoint1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("f", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property facebook_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook_icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("g", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property git() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("git", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property git_16x16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("git_16x16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property git_16x161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("git_16x161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property git2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("git2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property gmail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gmail", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("h", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property histo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("histo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property ico_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ico_img", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property icon18_edit_allbkg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon18_edit_allbkg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property icon18_wrench_allbkg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon18_wrench_allbkg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property icon18_wrench_allbkg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon18_wrench_allbkg1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property info() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pclogodraft_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pclogodraft-small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_calc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_calc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_clear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_clear", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_convrt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_convrt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_exit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_File() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_File", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_guide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_guide", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property pic_openINI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pic_openINI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property refresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property sf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tools", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property twitter_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter_icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property u() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("u", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property update() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("update", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property update2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("update2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type Bitmap.
        '''</summary>
        Friend ReadOnly Property yahoo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yahoo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
