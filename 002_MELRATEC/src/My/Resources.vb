Namespace My.Resources
    ''' <summary>
    ''' The program's images. The art is missing: each is a blank 16 x 16 placeholder.
    ''' </summary>
    Friend Module Resources
        ''' <summary>
        ''' A new bitmap is built on every call, so each property read returns a separate 16 x 16
        ''' image owned by the caller.
        ''' </summary>
        Private Function Blank() As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(16, 16)
        End Function

        ''' <summary>
        ''' All four properties return Blank(), so they give images of the same size and content.
        ''' </summary>
        Friend ReadOnly Property change() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property Edit() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property

        Friend ReadOnly Property dp2() As System.Drawing.Bitmap
            Get
                Return Blank()
            End Get
        End Property
    End Module
End Namespace
