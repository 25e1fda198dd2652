Namespace My.Resources
    ''' <summary>
    ''' The program's images, from My Project\Resources.resx.
    ''' </summary>
    Friend Module Resources
        Private ReadOnly Manager As New Global.System.Resources.ResourceManager("VelriRel.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property FindHS() As Global.System.Drawing.Bitmap
            Get
                Return CType(Manager.GetObject("FindHS"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
