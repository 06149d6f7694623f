Imports vebutton.WindowsApplication1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Buttons set up as Form1's designer sets them, on a magenta form so that what lies outside an
''' outline shows magenta, and read back by pixel from DrawToBitmap.
''' </summary>
Public Class GradientButtonTests

    ''' <summary>
    ''' The BackColor is transparent and the form behind it is magenta, so pixels outside the
    ''' button's outline come out magenta in the drawing. The form is only a parent and is not shown
    ''' here.
    ''' </summary>
    Private Shared Function OnForm(ByVal button As GradientButton) As GradientButton
        Dim host As New Form() With {.BackColor = Color.Magenta}
        button.BackColor = Color.Transparent
        host.Controls.Add(button)
        Return button
    End Function

    ''' <summary>
    ''' All three colours are blue, so every pixel inside the outline is blue whatever Position is.
    ''' Any pixel that is not blue lies outside the shape or belongs to the image or the text. The
    ''' linear brush is chosen because the default brush is the path gradient.
    ''' </summary>
    Private Shared Function Solid(ByVal shape As GradientButton.ButtonShape, ByVal size As Size) As GradientButton
        Return OnForm(New GradientButton() With {.Shape = shape, .Size = size, .ButtonBrushType = GradientButton.BrushType.LinearGradientBrush,
                                                 .ButtonGradientColor1 = Color.Blue, .ButtonGradientColor2 = Color.Blue, .ButtonGradientColor3 = Color.Blue, .Position = 0.5D})
    End Function

    ''' <summary>
    ''' Renders the control at its full size into a new bitmap; the tests read what lies outside the
    ''' outline as the host's magenta.
    ''' </summary>
    Private Shared Function Drawn(ByVal c As Control) As Bitmap
        Dim bmp As New Bitmap(c.Width, c.Height)
        c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
        Return bmp
    End Function

    ''' <summary>
    ''' Each channel may differ by up to 39 and alpha is ignored, so anti-aliased edges and gradient
    ''' ends still match. For example, (30, 0, 230) counts as blue (0, 0, 255).
    ''' </summary>
    Private Shared Function Near(ByVal actual As Color, ByVal expected As Color) As Boolean
        Return Math.Abs(CInt(actual.R) - expected.R) < 40 AndAlso Math.Abs(CInt(actual.G) - expected.G) < 40 AndAlso Math.Abs(CInt(actual.B) - expected.B) < 40
    End Function

    ''' <summary>
    ''' Compares exact colours, pixel by pixel over a's size; b must be at least as large, or
    ''' GetPixel throws.
    ''' </summary>
    Private Shared Function Same(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        For x = 0 To a.Width - 1
            For y = 0 To a.Height - 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>A 60x60 image, lime in its top-left quarter and clear elsewhere.</summary>
    Private Shared Function Marked() As Bitmap
        Dim bmp As New Bitmap(60, 60)
        Using g = Graphics.FromImage(bmp)
            ' Only the top-left quarter is lime, so a turn moves the lime to another quarter: 90
            ' degrees clockwise carries it to the top right.
            g.FillRectangle(Brushes.Lime, 0, 0, 30, 30)
        End Using
        Return bmp
    End Function

    <Fact>
    Public Sub ShapesShowTheFormOutsideTheirOutline()
        ' With no corner radii set, the Waist outline is a plain rectangle, so a pixel 2 in from
        ' its corner lies inside.
        Dim waist = Drawn(Solid(GradientButton.ButtonShape.Waist, New Size(60, 50)))
        Assert.True(Near(waist.GetPixel(2, 2), Color.Blue), "square corner")
        Dim rounded = Solid(GradientButton.ButtonShape.Waist, New Size(60, 50))
        ' A radius of 20 gives the upper-left arc a 40x40 box. (2,2) is about 25 pixels from the
        ' arc's centre at (20,20), so it falls outside the arc and shows magenta.
        rounded.UL = 20
        Dim roundedDrawn = Drawn(rounded)
        Assert.True(Near(roundedDrawn.GetPixel(2, 2), Color.Magenta), "rounded corner")
        ' UR is still 0, so that corner stays square.
        Assert.True(Near(roundedDrawn.GetPixel(57, 2), Color.Blue), "the other corners stay square")
        ' 80x77 gives w=79 and h=76, so the circle has diameter 76 at x offset (79-76)\2=1,
        ' centred near (39,38). (8,8) is about 43 from that centre, beyond the radius of 38, while
        ' (40,38) sits at the centre.
        Dim circle = Drawn(Solid(GradientButton.ButtonShape.Circle, New Size(80, 77)))
        Assert.True(Near(circle.GetPixel(8, 8), Color.Magenta))
        Assert.True(Near(circle.GetPixel(40, 38), Color.Blue))
        ' 46x64 gives an apex at (22,0) and base corners at (0,63) and (45,63). At y=3 the
        ' triangle spans only about x 21 to 23, so (3,3) is outside, while (23,6) and (3,60) are
        ' inside.
        Dim triangle = Drawn(Solid(GradientButton.ButtonShape.Triangular, New Size(46, 64)))
        Assert.True(Near(triangle.GetPixel(3, 3), Color.Magenta))
        Assert.True(Near(triangle.GetPixel(23, 6), Color.Blue))
        Assert.True(Near(triangle.GetPixel(3, 60), Color.Blue))
    End Sub

    <Fact>
    Public Sub LinearFillRunsDownAndPathFillRunsOutFromTheCentre()
        Dim linear = Solid(GradientButton.ButtonShape.Rectangle, New Size(60, 50))
        ' Only colour 1 turns red. Colour 2 is blue at Position 0.5, so the vertical fill goes
        ' from red at the top to blue by the lower half.
        linear.ButtonGradientColor1 = Color.Red
        Dim linearDrawn = Drawn(linear)
        Assert.True(Near(linearDrawn.GetPixel(30, 2), Color.Red))
        Assert.True(Near(linearDrawn.GetPixel(30, 47), Color.Blue))
        ' No brush type is set, so the default path gradient is used: white at the centre point
        ' (20,25), grey halfway by Position, and black at the outline, which (58,25) lies next to.
        Dim radial = OnForm(New GradientButton() With {.Shape = GradientButton.ButtonShape.Rectangle, .Size = New Size(60, 50),
                            .ButtonGradientColor1 = Color.White, .ButtonGradientColor2 = Color.Gray, .ButtonGradientColor3 = Color.Black,
                            .CenterPointX = 20, .CenterPointY = 25, .Position = 0.5D})
        Dim radialDrawn = Drawn(radial)
        Assert.True(Near(radialDrawn.GetPixel(20, 25), Color.White))
        Assert.True(Near(radialDrawn.GetPixel(58, 25), Color.Black))
    End Sub

    <Fact>
    Public Sub ImageStandsAtItsLocationAndTurnsClockwise()
        ' The image's 60x60 box sits at (10,20), so its lime quarter covers x 10 to 39 and y 20 to
        ' 49. (65,25) lies in the image's clear top-right quarter and shows the blue fill.
        Dim button = Solid(GradientButton.ButtonShape.Rectangle, New Size(100, 100))
        button.Image = Marked()
        button.ImageLocationX = 10
        button.ImageLocationY = 20
        button.ImageSize = New Size(60, 60)
        Dim upright = Drawn(button)
        Assert.True(Near(upright.GetPixel(15, 25), Color.Lime))
        Assert.True(Near(upright.GetPixel(65, 25), Color.Blue))
        ' A 90 degree turn about the box's centre at (40,50) carries the lime quarter to the box's
        ' top right, swapping which probe is lime.
        button.ImageRotationAngle = 90
        Dim turned = Drawn(button)
        Assert.True(Near(turned.GetPixel(15, 25), Color.Blue))
        Assert.True(Near(turned.GetPixel(65, 25), Color.Lime))
    End Sub

    <Fact>
    Public Sub SmallArrowsTurnTheBigArrow()
        Dim form As New Form1()
        Dim bigArrow = CType(form.Controls("GradientButton3"), GradientButton)
        bigArrow.Image = Marked()
        ' OnClick is protected, so reflection calls it on each named control to raise Click
        ' without any real input.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each arrow In {New With {.Name = "GradientButton6", .Angle = 90}, New With {.Name = "GradientButton5", .Angle = 180},
                           New With {.Name = "GradientButton7", .Angle = 270}, New With {.Name = "GradientButton4", .Angle = 0}}
            ' The angles 90, 180, 270 and 0 follow one another, so consecutive clicks set
            ' different angles and the drawing must change each time.
            Dim before = Drawn(bigArrow)
            onClick.Invoke(form.Controls(arrow.Name), {EventArgs.Empty})
            Assert.Equal(arrow.Angle, CInt(bigArrow.ImageRotationAngle))
            Assert.False(Same(before, Drawn(bigArrow)), arrow.Name)
        Next
    End Sub

    ''' <summary>
    ''' A blue 200x80 rectangle with 20-point black text, so only the style varies between calls. An
    ''' empty text draws just the fill, because DrawText returns early.
    ''' </summary>
    Private Shared Function Styled(ByVal style As GradientButton.Text_Style, ByVal text As String) As Bitmap
        Dim button = Solid(GradientButton.ButtonShape.Rectangle, New Size(200, 80))
        button.Font = New Font(FontFamily.GenericSansSerif, 20)
        button.ForeColor = Color.Black
        button.TextStyle = style
        button.Text = text
        Return Drawn(button)
    End Function

    ''' <summary>The box round the pixels where a drawing differs from the blank one.</summary>
    Private Shared Function Ink(ByVal drawing As Bitmap, ByVal blank As Bitmap) As Rectangle
        ' The box stays Empty while the two drawings match; the first differing pixel starts it,
        ' and each later one is joined with Rectangle.Union.
        Dim box = Rectangle.Empty
        For x = 0 To drawing.Width - 1
            For y = 0 To drawing.Height - 1
                If drawing.GetPixel(x, y) <> blank.GetPixel(x, y) Then
                    box = If(box.IsEmpty, New Rectangle(x, y, 1, 1), Rectangle.Union(box, New Rectangle(x, y, 1, 1)))
                End If
            Next
        Next
        Return box
    End Function

    <Fact>
    Public Sub EveryTextStyleHasItsOwnLook()
        ' Draws "Ab" in each of the ten Text_Style values and requires all 45 pairs of drawings to
        ' differ.
        Dim styles = CType([Enum].GetValues(GetType(GradientButton.Text_Style)), GradientButton.Text_Style())
        Dim drawings = styles.Select(Function(style) Styled(style, "Ab")).ToArray()
        Assert.Equal(10, drawings.Length)
        For i = 0 To drawings.Length - 1
            For j = i + 1 To drawings.Length - 1
                Assert.False(Same(drawings(i), drawings(j)), styles(i).ToString() & " = " & styles(j).ToString())
            Next
        Next
    End Sub

    <Fact>
    Public Sub ReflectionInksBelowTheTextAndShadowsDownRight()
        ' Bulge with no text gives the bare fill, so each Ink box covers only what a style adds;
        ' plain is the box of Bulge's own glyphs and their 1-pixel highlights.
        Dim blank = Styled(GradientButton.Text_Style.Bulge, "")
        Dim plain = Ink(Styled(GradientButton.Text_Style.Bulge, "Ab"), blank)
        ' The reflection is flipped about the glyphs' foot, so its ink reaches well below the
        ' plain text's bottom.
        Assert.True(Ink(Styled(GradientButton.Text_Style.Inverted, "Ab"), blank).Bottom > plain.Bottom + 5)
        For Each shadow In {GradientButton.Text_Style.Shadow, GradientButton.Text_Style.Shadow_line}
            ' Both shadow styles draw copies up to 4 pixels down and to the right, past Bulge's
            ' 1-pixel offset, so their boxes extend further on both sides.
            Dim box = Ink(Styled(shadow, "Ab"), blank)
            Assert.True(box.Right > plain.Right AndAlso box.Bottom > plain.Bottom, shadow.ToString())
        Next
    End Sub

    <Fact>
    Public Sub PointerOnTheBigArrowPlaysHalfASecondTurnThatEndsAtItsAngle()
        Dim form As New Form1()
        Dim bigArrow = CType(form.Controls("GradientButton3"), GradientButton)
        ' The final assertion expects this control not to animate on pointer entry.
        Dim still = CType(form.Controls("GradientButton2"), GradientButton)
        bigArrow.Image = Marked()
        still.Image = Marked()
        ' OnMouseEnter and OnClick are protected, so this helper invokes them by name through
        ' reflection.
        Dim invoke = Sub(c As Control, name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        ' The click is expected to set the angle to 90, the resting angle checked at the end.
        invoke(form.Controls("GradientButton6"), "OnClick")
        Dim resting, during, after, stillResting, stillDuring As Bitmap
        ' Each step runs on a Timer tick inside Application.Run, so the button's own Timer ticks between them.
        Dim steps As New Queue(Of Action)({
            Sub()
                resting = Drawn(bigArrow)
                stillResting = Drawn(still)
                invoke(bigArrow, "OnMouseEnter")
                invoke(still, "OnMouseEnter")
            End Sub,
            Sub()
                during = Drawn(bigArrow)
                stillDuring = Drawn(still)
            End Sub,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Sub() after = Drawn(bigArrow)})
        ' Ticks every 150 ms. The first step enters the pointer and the second captures about 150
        ' ms into the 500 ms turn. Seven empty ticks wait the turn out, and the last capture comes
        ' about 1.35 s after entry.
        Dim clock As New Windows.Forms.Timer() With {.Interval = 150}
        AddHandler clock.Tick, Sub()
                                   ' Once the queue is empty, the clock stops and closing the form
                                   ' returns Application.Run, so the assertions below run after
                                   ' the loop.
                                   If steps.Count = 0 Then
                                       clock.Stop()
                                       form.Close()
                                   Else
                                       Dim nextStep = steps.Dequeue()
                                       If nextStep IsNot Nothing Then nextStep()
                                   End If
                               End Sub
        ' Starting the clock on Shown makes the first step wait until the form is on screen.
        AddHandler form.Shown, Sub() clock.Start()
        Application.Run(form)
        Assert.False(Same(resting, during), "turning")
        ' The animation's last tick returns the step to 0, so the image must rest exactly at
        ' ImageRotationAngle again.
        Assert.True(Same(resting, after), "back at rest")
        Assert.Equal(90, CInt(bigArrow.ImageRotationAngle))
        Assert.True(Same(stillResting, stillDuring), "ImageAnimation False")
    End Sub
End Class
