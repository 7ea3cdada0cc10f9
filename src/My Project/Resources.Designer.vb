Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JalvaDor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property icon() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("icon"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property 正面() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("正面"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 側面() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("側面"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
