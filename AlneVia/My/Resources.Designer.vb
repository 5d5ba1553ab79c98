Namespace My.Resources

    'Clase de recurso fuertemente tipado para las imágenes de los botones (My/Resources.resx).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("AlneVia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property bookcase_48x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bookcase_48x48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calc_48x48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("calc_48x48"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
