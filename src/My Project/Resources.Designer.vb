Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Cool_Mail_Formatter.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property disket() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("disket", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dosya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dosya", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ekle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ekle", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sil() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sil", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property line() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("line", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Enable_image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Enable_image", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Enable_image1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Enable_image1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start_en() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start_en", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start_fr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start_fr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start_ger() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start_ger", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start_it() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start_it", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start_sp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start_sp", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_en() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_en", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_fr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_fr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_it() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_it", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stop_sp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stop_sp", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stoppen_ger() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stoppen_ger", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
