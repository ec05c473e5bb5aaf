Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the project's images.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Easy_Gamer_Utility.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property egu_upgrade_image() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("egu_upgrade_image"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info_icon_blue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info_icon_blue"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
