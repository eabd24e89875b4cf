Namespace My.Resources
    ' The images that the designer reads, from Resources.resx.
    Friend Module Resources
        Private ReadOnly Manager As New Global.System.Resources.ResourceManager("SampleForInfragistics.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property Add1() As System.Drawing.Bitmap
            Get
                Return CType(Manager.GetObject("Add1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Return CType(Manager.GetObject("Delete"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Find() As System.Drawing.Bitmap
            Get
                Return CType(Manager.GetObject("Find"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
