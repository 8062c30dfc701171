Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>The project's images, from My Project\Resources.resx.</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DeltaWave2Param.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deltawaveC_F() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("deltawaveC_F"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Freigestellt_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Freigestellt_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
