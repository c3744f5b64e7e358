''' <summary>
''' Checks SpriteClass against solid-colour bitmaps, built in memory by Filled or written as BMP
''' temp files by BitmapFile for the path constructors, and compares single pixels, sizes and the
''' rect.
''' </summary>
Public Class SpriteClassTests

    Private Shared Function Filled(ByVal w As Integer, ByVal h As Integer, ByVal c As Color) As Bitmap
        Dim bmp As New Bitmap(w, h)
        Using g = Graphics.FromImage(bmp)
            g.Clear(c)
        End Using
        Return bmp
    End Function

    Private Shared Function BitmapFile(ByVal w As Integer, ByVal h As Integer, ByVal c As Color) As String
        Dim path = IO.Path.GetTempFileName()
        Using bmp = Filled(w, h, c)
            bmp.Save(path, Imaging.ImageFormat.Bmp)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub FramesAreDrawnInTurnAndWrapToTheFirst()
        Dim frames As New ArrayList From {Filled(2, 2, Color.Red), Filled(2, 2, Color.Lime), Filled(2, 2, Color.Blue)}
        Dim sprite As New SpriteClass(frames, True)
        Using canvas As New Bitmap(2, 2), g = Graphics.FromImage(canvas)
            ' Each draw shows the next frame, so the fourth wraps back to red.
            For Each expected In {Color.Red, Color.Lime, Color.Blue, Color.Red}
                sprite.draw(g, 0, 0)
                g.Flush()
                Assert.Equal(expected.ToArgb(), canvas.GetPixel(1, 1).ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SpriteFromFileDrawsAtTheGivenPoint()
        Dim sprite As New SpriteClass(BitmapFile(3, 3, Color.Blue))
        Using canvas = Filled(10, 10, Color.White), g = Graphics.FromImage(canvas)
            sprite.draw(g, 4, 5)
            g.Flush()
            ' A 3 by 3 sprite at (4, 5) covers x 4 to 6 and y 5 to 7, so (6, 7) is its far corner
            ' and (3, 5) and (7, 8) lie just outside.
            Assert.Equal(Color.Blue.ToArgb(), canvas.GetPixel(4, 5).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), canvas.GetPixel(6, 7).ToArgb())
            Assert.Equal(Color.White.ToArgb(), canvas.GetPixel(3, 5).ToArgb())
            Assert.Equal(Color.White.ToArgb(), canvas.GetPixel(7, 8).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub MakeTransparentColorClearsThatColour()
        Dim sprite As New SpriteClass(Filled(2, 2, Color.Red), True)
        sprite.MakeTransparentColor(Color.Red)
        Assert.Equal(0, sprite.i().GetPixel(0, 0).A)
    End Sub

    <Fact>
    Public Sub UpdateRectAfterLoadImageTakesTheNewSizeAndPosition()
        Dim sprite As New SpriteClass(BitmapFile(2, 2, Color.Red), 7, 9)
        sprite.loadImage(BitmapFile(5, 3, Color.Red))
        sprite.updateRect()
        ' The rect keeps the 7, 9 given to the constructor but takes the 5 by 3 size of the newly
        ' loaded image.
        Assert.Equal(New Rectangle(7, 9, 5, 3), sprite.rect)
    End Sub

    <Fact>
    Public Sub RotateTurnsFromTheOriginalImageEachTime()
        Dim sprite As New SpriteClass(Filled(99, 49, Color.Red), True)
        sprite.rotate(90)
        ' Turning 99 by 49 through 90 degrees is expected to give 50 by 100. rotate(0) then
        ' expects 100 by 50, which fits turning the untouched 99 by 49 original.
        Assert.Equal(New Size(50, 100), New Size(sprite.w(), sprite.h()))
        Assert.Equal(New Size(50, 100), sprite.rect.Size)
        sprite.rotate(0)
        Assert.Equal(New Size(100, 50), sprite.i().Size)
    End Sub
End Class
