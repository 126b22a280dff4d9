Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>Images of MenuSegu's screens (blank placeholders in My/Resources/Resources.resx).</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MenuSegu.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CS3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CS3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_Download_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder_Download_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HP_X11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HP_X11", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LANMEDEX_Logo_Contrast() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LANMEDEX_Logo_Contrast", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LanmedexTecla1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LanmedexTecla1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LanmedexTecla1a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LanmedexTecla1a", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoTelsaNor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoTelsaNor", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Recyclebin_Empty() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recyclebin_Empty", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refresh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Refresh", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
