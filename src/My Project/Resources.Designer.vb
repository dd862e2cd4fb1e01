Namespace My.Resources
    ''' <summary>
    ''' The project's resources, from Resources.resx.
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DalveLin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property jalvezo_perf_logo_200x105() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jalvezo_perf_logo_200x105"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
