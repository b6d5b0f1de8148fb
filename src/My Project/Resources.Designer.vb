Namespace My.Resources

    ''' <summary>
    ''' The project's own images (Resources.resx): the comms LED, off and on.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("QMA.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property OFF_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OFF_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BLUE_ON2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BLUE_ON2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
