Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The program's own images, from My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("projAwardStatistics.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The program logo, shown on the splash and About screens.
        ''' </summary>
        Friend ReadOnly Property ProgramLogo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ProgramLogo"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
