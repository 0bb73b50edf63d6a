Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly typed access to the images in My Project\Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("draftsman.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property handasa1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("handasa1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
