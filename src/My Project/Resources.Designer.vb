Namespace My.Resources

    ''' <summary>
    ''' The project's resources, read from My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As System.Resources.ResourceManager

        ''' <summary>
        ''' The resource manager for this assembly, made on first use.
        ''' </summary>
        Friend ReadOnly Property ResourceManager() As System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New System.Resources.ResourceManager("Chailmail_Ring_Aspect_Ratio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The ring picture shown in frmMain's PictureBox1 (a blank placeholder image).
        ''' </summary>
        Friend ReadOnly Property ring() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ring"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
