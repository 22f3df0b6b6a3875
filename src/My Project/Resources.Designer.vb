Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the bitmaps of My Project\Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SMP328U04.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property china_flag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("china_flag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property united_kingdom_great_britain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("united_kingdom_great_britain", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
