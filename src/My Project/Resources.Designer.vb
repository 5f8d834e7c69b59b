Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Zugriff auf die Bilder und Symbole aus Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Tarifrechner.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property info() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info_rot() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info_rot"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property welrivex_Icon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("welrivex_Icon"), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
