Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Fix_File_Association.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property avifix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("avifix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property batfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("batfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property bmp_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("bmp_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property bmpfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("bmpfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property com_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("com_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property comfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("comfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property directory_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("directory_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property dirfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("dirfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property drive_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("drive_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property drivefix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("drivefix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property dvr_ms_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("dvr_ms_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property exefix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("exefix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property folder_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property folderfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("folderfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property gif_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("gif_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property giffix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("giffix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property ico_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ico_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property icofix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("icofix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property img_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("img_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property inf_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("inf_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property inffix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("inffix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property jpefix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("jpefix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property jpeg_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("jpeg_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property jpegfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("jpegfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property jpgfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("jpgfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property js_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("js_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property jsfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("jsfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property lnkfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("lnkfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property mp3fix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mp3fix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property mpefix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mpefix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property mpegfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mpegfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property mpgfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mpgfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property msc_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("msc_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property mscfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("mscfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property reg_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("reg_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property regfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("regfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property scr_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("scr_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property scrfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("scrfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property tiff_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("tiff_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property tifffix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("tifffix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property tiffix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("tiffix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property txt_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("txt_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property txtfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("txtfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property vbs_fix_w7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("vbs_fix_w7", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property vbsfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("vbsfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property wmafix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("wmafix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property wmvfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("wmvfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property wsffix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("wsffix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property xmlfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("xmlfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property Zip() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Zip", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property zipfix_vista() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("zipfix_vista", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Module
End Namespace
