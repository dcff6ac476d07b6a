Namespace My.Resources
    ''' <summary>
    ''' The program's pictures, read from the NCov.Resources resources of this assembly.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("NCov.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property News() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("News"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
