' Resources2: the program's own images. z_diddy_64 is a blank 64x64 placeholder,
' z_diddy_64.png, embedded in the program.
Friend Module Resources2

    Friend ReadOnly Property z_diddy_64() As System.Drawing.Bitmap
        Get
            Return New System.Drawing.Bitmap(GetType(Resources2), "z_diddy_64.png")
        End Get
    End Property

End Module
