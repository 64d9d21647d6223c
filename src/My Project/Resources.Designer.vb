Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValreRix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        'The preset account image.
        Friend ReadOnly Property AccImg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AccImg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property warning_shield() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("warning_shield"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
