Namespace My.Resources

    ''' <summary>
    ''' Reads the images kept in My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("telreria.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property icon0011() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon0011"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
