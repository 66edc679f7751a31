Namespace My.Resources
    ''' <summary>
    ''' The project's resources, embedded in the assembly by LED.vbproj.
    ''' </summary>
    Friend Module Resources
        ''' <summary>
        ''' The About box's background picture.
        ''' </summary>
        Friend ReadOnly Property Resistor_Divider() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("Resistor_Divider.png"))
            End Get
        End Property
    End Module
End Namespace
