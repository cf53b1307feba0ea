Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The images of My Project\Resources.resx (BlankPhoto, asset, info32).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ezAssets.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property BlankPhoto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlankPhoto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property asset() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("asset"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info32"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
