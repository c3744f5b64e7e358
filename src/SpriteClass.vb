Public Class SpriteClass
    Protected ConstantImage As Bitmap  'the original image
    Protected img As Bitmap      'current image. can rotate the image.
                                'To get back to original, must rotate to 0.
    Public x As Integer = 0       'x,y coordinates
    Public y As Integer = 0
    Protected rot As Integer = 0
    ''' <summary>
    ''' When True, every draw call replaces img with the next frame from the list, discarding any
    ''' rotation or transparency applied to img.
    ''' </summary>
    Protected animate As Boolean   'do you animate (change picture
    'in set frequency)?
    Protected imgList As New ArrayList()    'list of all pictures to show
    'if I'm animating (blinking for example)
    Protected imgListPtr As Integer    'ptr to current image in list
    Public Vx As Integer = 0
    Public Vy As Integer = 0
    Public rect As Rectangle
    Public reDraw As Boolean = True


    Public Sub New()  'constructor
        'no commands, used to initialize something else.
    End Sub

    Public Sub New(ByVal iList As ArrayList, ByVal draw As Boolean)
        'given a list of pictures, make a sprite of these pics.
        Dim i As Integer

        ' An empty list throws here. The first frame becomes the base image that rotate works
        ' from.
        ConstantImage = DirectCast(iList.Item(0), Bitmap)
        img = New Bitmap(ConstantImage)
        rect = New Rectangle(x, y, img.Width, img.Height)
        reDraw = draw

        'copy all the images into the imgList array list
        For i = 0 To iList.Count - 1
            imgList.Add(iList.Item(i))
        Next

        animate = True
        imgListPtr = 0  'start with the first image

    End Sub

    ''' <summary>
    ''' This and the later constructors leave animate False and imgList empty, so drawing such a
    ''' sprite with animate True indexes the empty list and throws.
    ''' </summary>
    Public Sub New(ByVal i As Bitmap, ByVal draw As Boolean)
        'create sprite from a bitmap image
        ConstantImage = i
        img = New Bitmap(ConstantImage)
        rect = New Rectangle(x, y, img.Width, img.Height)
        reDraw = draw
    End Sub

    'Name: New
    'Description: Constructor. Gets a bmp file name & create an image from it.
    Public Sub New(ByVal f As String)
        ConstantImage = New Bitmap(f)   'get image
        img = New Bitmap(ConstantImage)
        rect = New Rectangle(x, y, img.Width, img.Height)   'get rect. coordinates
    End Sub

    'Name: New
    'Description: same but adds drawflag (Should be time not flag)
    Public Sub New(ByVal f As String, ByVal draw As Boolean)
        ConstantImage = New Bitmap(f)   'get image
        img = New Bitmap(ConstantImage)
        rect = New Rectangle(x, y, img.Width, img.Height)   'get rect. coordinates
        reDraw = draw
    End Sub

    'Name: New
    'Description: same but sets position (x and y)
    Public Sub New(ByVal f As String, ByVal x As Integer, ByVal y As Integer)
        ConstantImage = New Bitmap(f)   'get image
        img = New Bitmap(ConstantImage)
        Me.x = x        'set x, y position
        Me.y = y
        rect = New Rectangle(Me.x, Me.y, img.Width, img.Height)   'get rect. coordinates
    End Sub

    'Name: updateRect / redefine Rectangle
    'Description: Redefines Rectangle Object (to get current x,y & image h & W)
    'Needs to be called after sprite is moved, animated or rotated.
    Public Overridable Sub updateRect()
        rect.X = x
        rect.Y = y
        rect.Width = img.Width
        rect.Height = img.Height
    End Sub

    'Name: loadImage
    'Description: same as new, bring bit map from file and stuff it into
    'ConstantImage and image
    Public Overridable Sub loadImage(ByVal f As String)
        ' Does not refresh rect, so call updateRect afterwards to match the new size.
        ConstantImage = New Bitmap(f)   'get image
        img = New Bitmap(ConstantImage)
    End Sub

    'Name: MakeTransparentColor
    'Description: Calls Bitmap.MakeTransparent(color) to make
    'certain color on a bitmap transparent
    Public Overridable Sub MakeTransparentColor(ByVal c As Color)
        ' Affects only the current img. rotate rebuilds img from ConstantImage, so this must be
        ' called again after each rotation.
        img.MakeTransparent(c)
    End Sub

    'Name: h
    'Description: returns height of picture
    Public Overridable Function h() As Integer
        Return img.Height
    End Function

    'Name: w
    'Description: returns width of image
    Public Overridable Function w() As Integer
        Return img.Width
    End Function

    'Name: i
    'Description: Returns image
    Public Overridable Function i() As Bitmap
        Return img
    End Function

    'Name: rotate
    'Description: uses a trig formula to find points at different
    'positions and then rotates the image / points around.
    Public Overridable Sub rotate(ByVal angle As Integer)
        'Stretch drawing bitmap to fit desired size (because 
        'rotating can make some corners go outside of photo)
        Dim p As Point()
        ' Always starts from ConstantImage, so the angle is absolute, not added to the last
        ' rotation, and rotate(0) gives back an unrotated copy.
        Dim a As Bitmap = New Bitmap(ConstantImage)
        Dim w As Single = a.Width + 1
        Dim h As Single = a.Height + 1

        p = New Point(3) {New Point(0, 0), New Point(w, 0), _
          New Point(0, h), New Point(w, h)}
        ' Corners go in the order top-left, top-right, bottom-left, bottom-right, and are then
        ' shifted so the image center sits at the origin.
        Dim cx As Single = w / 2
        Dim cy As Single = h / 2
        Dim i As Long
        For i = 0 To 3
            p(i).X -= cx
            p(i).Y -= cy
        Next i

        ' The angle is in degrees. With screen y pointing down, a positive angle turns the image
        ' clockwise.
        Dim theta As Single = -angle * Math.PI / 180

        Dim sin_t As Single = CSng(Math.Sin(theta))
        Dim cos_t As Single = CSng(Math.Cos(theta))

        Dim x As Single
        Dim y As Single
        Dim xmin As Single
        Dim ymin As Single
        For i = 0 To 3
            x = p(i).X
            y = p(i).Y
            p(i).X = x * cos_t + y * sin_t
            p(i).Y = -x * sin_t + y * cos_t
        Next i

        xmin = p(0).X
        ymin = p(0).Y
        For i = 1 To 3
            If xmin > p(i).X Then xmin = p(i).X
            If ymin > p(i).Y Then ymin = p(i).Y
        Next i
        For i = 0 To 3
            p(i).X -= xmin
            p(i).Y -= ymin
        Next i

        ' The corners are symmetric about the center, so the bounds span twice the most negative
        ' coordinate. A 99 by 49 image turned 90 degrees gives a 50 by 100 bitmap.
        Dim rotated_bm As Bitmap = New Bitmap( _
            CInt(-2 * xmin), CInt(-2 * ymin))
        Dim gfx As Graphics = _
            Graphics.FromImage(rotated_bm)
        ' DrawImage with a point array takes exactly three points: the destination's upper-left,
        ' upper-right and lower-left. The fourth corner follows from them.
        ReDim Preserve p(2)
        gfx.SmoothingMode = Drawing2D.SmoothingMode.HighSpeed
        gfx.DrawImage(a, p)
        gfx.Dispose()
        a.Dispose()
        'now the sprite is the rotated bit map img
        img = rotated_bm
        updateRect()

    End Sub

    'Name: Draw
    'Description: Draws image
    Public Overridable Sub draw(ByVal canvas As Graphics, ByVal x As Integer, ByVal y As Integer)
        ' The x and y arguments, not the fields, set where the image is drawn, and rect is not
        ' updated here. Each animated call advances one frame and wraps to the first frame after
        ' the last.
        'If I'm animating, get next image.
        If animate = True Then
            img = CType(imgList.Item(imgListPtr), Bitmap)
            imgListPtr += 1
            If imgListPtr > imgList.Count - 1 Then imgListPtr = 0  'back to beginning
        End If
        canvas.DrawImage(i(), x, y)
    End Sub

    Public Overridable Sub draw(ByVal canvas As Graphics, ByVal x As Integer, ByVal y As Integer, ByVal animate As Boolean)
        ' The flag is stored, so later calls to the three-argument draw keep animating or not to
        ' match it.
        Me.animate = animate
        'If I'm animating, get next image.
        If animate = True Then
            img = CType(imgList.Item(imgListPtr), Bitmap)
            imgListPtr += 1
            If imgListPtr > imgList.Count - 1 Then imgListPtr = 0  'back to beginning
        End If
        canvas.DrawImage(i(), x, y)
    End Sub
End Class
