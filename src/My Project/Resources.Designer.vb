Namespace My.Resources

    'The game's pictures and its drag cursor. Each is a file of src/Resources, embedded under its own file name.
    'The pictures there are blank placeholders of the size the layout gives each one.
    Friend Module Resources

        Private Function Stream(ByVal fileName As String) As Global.System.IO.Stream
            Return GetType(Resources).Assembly.GetManifestResourceStream(fileName)
        End Function

        Private Function Picture(ByVal fileName As String) As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(Stream(fileName))
        End Function

        Friend ReadOnly Property board() As Global.System.Drawing.Bitmap
            Get
                Return Picture("board.png")
            End Get
        End Property

        Friend ReadOnly Property card3() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card3.png")
            End Get
        End Property

        Friend ReadOnly Property card4() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card4.png")
            End Get
        End Property

        Friend ReadOnly Property card5() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card5.png")
            End Get
        End Property

        Friend ReadOnly Property card6() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card6.png")
            End Get
        End Property

        Friend ReadOnly Property card7() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card7.png")
            End Get
        End Property

        Friend ReadOnly Property card8() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card8.png")
            End Get
        End Property

        Friend ReadOnly Property card9() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card9.png")
            End Get
        End Property

        Friend ReadOnly Property card10() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card10.png")
            End Get
        End Property

        Friend ReadOnly Property card11() As Global.System.Drawing.Bitmap
            Get
                Return Picture("card11.png")
            End Get
        End Property

        Friend ReadOnly Property Image1() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image1.png")
            End Get
        End Property

        Friend ReadOnly Property Image2() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image2.png")
            End Get
        End Property

        Friend ReadOnly Property Image3() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image3.png")
            End Get
        End Property

        Friend ReadOnly Property Image4() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image4.png")
            End Get
        End Property

        Friend ReadOnly Property Image5() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image5.png")
            End Get
        End Property

        Friend ReadOnly Property Image6() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image6.png")
            End Get
        End Property

        Friend ReadOnly Property Image7() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image7.png")
            End Get
        End Property

        Friend ReadOnly Property Image8() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image8.png")
            End Get
        End Property

        Friend ReadOnly Property Image9() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image9.png")
            End Get
        End Property

        Friend ReadOnly Property Image10() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image10.png")
            End Get
        End Property

        Friend ReadOnly Property Image11() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image11.png")
            End Get
        End Property

        Friend ReadOnly Property Image12() As Global.System.Drawing.Bitmap
            Get
                Return Picture("Image12.png")
            End Get
        End Property

        Friend ReadOnly Property Move() As Byte()
            Get
                Dim bytes As New Global.System.IO.MemoryStream
                Stream("Move.cur").CopyTo(bytes)
                Return bytes.ToArray()
            End Get
        End Property
    End Module
End Namespace
