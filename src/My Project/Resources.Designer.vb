Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SelriLia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_without_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background_without_logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fenvivel_9_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fenvivel_9_logo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
