Namespace My.Resources

    ''' <summary>
    ''' The project's own resources, from My Project\Resources.resx.
    ''' </summary>
    Friend Module Resources

        Friend ReadOnly Property Icon() As System.Drawing.Bitmap
            Get
                Return CType(New Global.System.Resources.ResourceManager("RenvaRia.Resources", GetType(Resources).Assembly).GetObject("Icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
