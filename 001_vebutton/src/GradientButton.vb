Namespace WindowsApplication1

    ''' <summary>
    ''' A control that draws itself: an outline (Shape) filled with a linear or a path gradient, an
    ''' optional image turned about its own centre, and its text centred on top. Every setter
    ''' redraws the button.
    ''' </summary>
    Public Class GradientButton
        Inherits Control

        Public Enum ButtonShape
            Waist
            Circle
            Triangular
            Elli_
            Rectangle
            FanShaped
        End Enum

        Public Enum Text_Style
            Bulge
            Hulun
            Relief
            Three
            Distortion
            Inverted
            Shadow
            Gradient
            Shadow_line
            DoWork
        End Enum

        Public Enum GradientDirection
            Vertical = LinearGradientMode.Vertical
        End Enum

        ''' <summary>The path gradient comes first: it is the fill of a button that sets no brush type.</summary>
        Public Enum BrushType
            PathGradientBrush
            LinearGradientBrush
        End Enum

        Private mAll, mUL, mUR, mLL, mLR As Integer
        Private mBrushType As BrushType
        Private mColor1, mColor2, mColor3 As Color
        Private mCenterPointX, mCenterPointY, mFocusPointX, mFocusPointY, mPosition As Decimal
        Private mImage As Image
        Private mImageAnimation As Boolean
        Private mImageLocationX, mImageLocationY As Integer
        Private mImageRotationAngle As Short
        Private mImageSize As Size
        Private mDirection As GradientDirection = GradientDirection.Vertical
        Private mShape As ButtonShape
        Private mTextStyle As Text_Style

        ''' <summary>Turns the image one full turn clockwise in ten steps of 50 ms, about half a second.</summary>
        Private WithEvents mAnimation As New Timer() With {.Interval = 50}
        Private Const AnimationSteps As Integer = 10
        Private mAnimationStep As Integer

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Private Sub Change(Of T)(ByRef field As T, ByVal value As T)
            field = value
            Invalidate()
        End Sub

        ''' <summary>Sets the radius of all four corners of a Waist button at once.</summary>
        Public Property All() As Integer
            Get
                Return mAll
            End Get
            Set(ByVal value As Integer)
                mAll = value
                mUL = value
                mUR = value
                mLL = value
                Change(mLR, value)
            End Set
        End Property

        Public Property UL() As Integer
            Get
                Return mUL
            End Get
            Set(ByVal value As Integer)
                Change(mUL, value)
            End Set
        End Property

        Public Property UR() As Integer
            Get
                Return mUR
            End Get
            Set(ByVal value As Integer)
                Change(mUR, value)
            End Set
        End Property

        Public Property LL() As Integer
            Get
                Return mLL
            End Get
            Set(ByVal value As Integer)
                Change(mLL, value)
            End Set
        End Property

        Public Property LR() As Integer
            Get
                Return mLR
            End Get
            Set(ByVal value As Integer)
                Change(mLR, value)
            End Set
        End Property

        Public Property ButtonBrushType() As BrushType
            Get
                Return mBrushType
            End Get
            Set(ByVal value As BrushType)
                Change(mBrushType, value)
            End Set
        End Property

        Public Property ButtonGradientColor1() As Color
            Get
                Return mColor1
            End Get
            Set(ByVal value As Color)
                Change(mColor1, value)
            End Set
        End Property

        Public Property ButtonGradientColor2() As Color
            Get
                Return mColor2
            End Get
            Set(ByVal value As Color)
                Change(mColor2, value)
            End Set
        End Property

        Public Property ButtonGradientColor3() As Color
            Get
                Return mColor3
            End Get
            Set(ByVal value As Color)
                Change(mColor3, value)
            End Set
        End Property

        ''' <summary>The path gradient's centre, in pixels of the button.</summary>
        Public Property CenterPointX() As Decimal
            Get
                Return mCenterPointX
            End Get
            Set(ByVal value As Decimal)
                Change(mCenterPointX, value)
            End Set
        End Property

        Public Property CenterPointY() As Decimal
            Get
                Return mCenterPointY
            End Get
            Set(ByVal value As Decimal)
                Change(mCenterPointY, value)
            End Set
        End Property

        ''' <summary>The path gradient's focus scales.</summary>
        Public Property FocusPointX() As Decimal
            Get
                Return mFocusPointX
            End Get
            Set(ByVal value As Decimal)
                Change(mFocusPointX, value)
            End Set
        End Property

        Public Property FocusPointY() As Decimal
            Get
                Return mFocusPointY
            End Get
            Set(ByVal value As Decimal)
                Change(mFocusPointY, value)
            End Set
        End Property

        ''' <summary>Where ButtonGradientColor2 stands between the first colour (0) and the third (1).</summary>
        Public Property Position() As Decimal
            Get
                Return mPosition
            End Get
            Set(ByVal value As Decimal)
                Change(mPosition, value)
            End Set
        End Property

        Public Property Image() As Image
            Get
                Return mImage
            End Get
            Set(ByVal value As Image)
                Change(mImage, value)
            End Set
        End Property

        Public Property ImageAnimation() As Boolean
            Get
                Return mImageAnimation
            End Get
            Set(ByVal value As Boolean)
                Change(mImageAnimation, value)
            End Set
        End Property

        Public Property ImageLocationX() As Integer
            Get
                Return mImageLocationX
            End Get
            Set(ByVal value As Integer)
                Change(mImageLocationX, value)
            End Set
        End Property

        Public Property ImageLocationY() As Integer
            Get
                Return mImageLocationY
            End Get
            Set(ByVal value As Integer)
                Change(mImageLocationY, value)
            End Set
        End Property

        ''' <summary>Degrees clockwise that the image is turned about its own centre.</summary>
        Public Property ImageRotationAngle() As Short
            Get
                Return mImageRotationAngle
            End Get
            Set(ByVal value As Short)
                Change(mImageRotationAngle, value)
            End Set
        End Property

        Public Property ImageSize() As Size
            Get
                Return mImageSize
            End Get
            Set(ByVal value As Size)
                Change(mImageSize, value)
            End Set
        End Property

        Public Property LinearGradientDirection() As GradientDirection
            Get
                Return mDirection
            End Get
            Set(ByVal value As GradientDirection)
                Change(mDirection, value)
            End Set
        End Property

        Public Property Shape() As ButtonShape
            Get
                Return mShape
            End Get
            Set(ByVal value As ButtonShape)
                Change(mShape, value)
            End Set
        End Property

        Public Property TextStyle() As Text_Style
            Get
                Return mTextStyle
            End Get
            Set(ByVal value As Text_Style)
                Change(mTextStyle, value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        ''' <summary>Plays the image animation when the pointer comes in, unless it is playing already.</summary>
        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            MyBase.OnMouseEnter(e)
            If mImageAnimation AndAlso mImage IsNot Nothing AndAlso Not mAnimation.Enabled Then mAnimation.Start()
        End Sub

        ''' <summary>The last step brings the turn back to 0, so the image rests at ImageRotationAngle.</summary>
        Private Sub mAnimation_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mAnimation.Tick
            mAnimationStep = (mAnimationStep + 1) Mod AnimationSteps
            If mAnimationStep = 0 Then mAnimation.Stop()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using outline = MakeOutline(), fill = MakeFill(outline)
                g.FillPath(fill, outline)
                DrawImage(g, mImageRotationAngle + 360.0F * mAnimationStep / AnimationSteps)
                DrawText(g, fill)
            End Using
        End Sub

        ''' <summary>The button's shape, filling the control; outside it the parent shows through.</summary>
        Private Function MakeOutline() As GraphicsPath
            Dim path As New GraphicsPath()
            Dim w = Width - 1, h = Height - 1
            Select Case mShape
                Case ButtonShape.Circle
                    Dim d = Math.Min(w, h)
                    path.AddEllipse((w - d) \ 2, (h - d) \ 2, d, d)
                Case ButtonShape.Elli_
                    path.AddEllipse(0, 0, w, h)
                Case ButtonShape.Rectangle
                    path.AddRectangle(New Rectangle(0, 0, w, h))
                Case ButtonShape.Triangular
                    path.AddPolygon({New Point(w \ 2, 0), New Point(w, h), New Point(0, h)})
                Case ButtonShape.FanShaped
                    path.AddPie(0, 0, w, h * 2, 180, 180)
                Case Else
                    ' Waist: each corner rounded by its own radius, no larger than half the
                    ' shorter side; a radius of 0 leaves the corner square.
                    Dim most = Math.Min(w, h) \ 2
                    Dim ul = Math.Min(mUL, most), ur = Math.Min(mUR, most)
                    Dim lr = Math.Min(mLR, most), ll = Math.Min(mLL, most)
                    AddCorner(path, 0, 0, ul, 180)
                    AddCorner(path, w - ur * 2, 0, ur, 270)
                    AddCorner(path, w - lr * 2, h - lr * 2, lr, 0)
                    AddCorner(path, 0, h - ll * 2, ll, 90)
                    path.CloseFigure()
            End Select
            Return path
        End Function

        ''' <summary>
        ''' Adds a quarter arc whose box starts at (x, y); with no radius that point is the corner.
        ''' </summary>
        Private Shared Sub AddCorner(ByVal path As GraphicsPath, ByVal x As Integer, ByVal y As Integer, ByVal radius As Integer, ByVal angle As Single)
            If radius > 0 Then
                path.AddArc(x, y, radius * 2, radius * 2, angle, 90)
            Else
                path.AddLine(x, y, x, y)
            End If
        End Sub

        ''' <summary>
        ''' Colour 1, then colour 2 at Position, then colour 3: down the button for the linear
        ''' gradient, from the centre point out to the outline for the path gradient.
        ''' </summary>
        Private Function MakeFill(ByVal outline As GraphicsPath) As Brush
            Dim blend As New ColorBlend(3)
            If mBrushType = BrushType.LinearGradientBrush Then
                Dim linear As New LinearGradientBrush(New Rectangle(0, 0, Width, Height), mColor1, mColor3, CType(mDirection, LinearGradientMode))
                blend.Colors = {mColor1, mColor2, mColor3}
                blend.Positions = {0, CSng(mPosition), 1}
                linear.InterpolationColors = blend
                Return linear
            End If
            Dim radial As New PathGradientBrush(outline)
            radial.CenterPoint = New PointF(mCenterPointX, mCenterPointY)
            radial.FocusScales = New PointF(mFocusPointX, mFocusPointY)
            ' A path gradient's blend runs from the outline (0) to the centre (1).
            blend.Colors = {mColor3, mColor2, mColor1}
            blend.Positions = {0, 1 - CSng(mPosition), 1}
            radial.InterpolationColors = blend
            Return radial
        End Function

        ''' <summary>Draws the image at its location and size, turned angle degrees clockwise about its centre.</summary>
        Private Sub DrawImage(ByVal g As Graphics, ByVal angle As Single)
            If mImage Is Nothing Then Return
            Dim state = g.Save()
            g.TranslateTransform(mImageLocationX + mImageSize.Width / 2.0F, mImageLocationY + mImageSize.Height / 2.0F)
            g.RotateTransform(angle)
            g.DrawImage(mImage, -mImageSize.Width / 2.0F, -mImageSize.Height / 2.0F, mImageSize.Width, mImageSize.Height)
            g.Restore(state)
        End Sub

        ''' <summary>
        ''' Draws the text centred in the button's Font, in its TextStyle: copies of the glyphs
        ''' behind the face (ForeColor unless the style says otherwise), shifted, shaded or turned;
        ''' fill is the button's own.
        ''' </summary>
        Private Sub DrawText(ByVal g As Graphics, ByVal fill As Brush)
            If String.IsNullOrEmpty(Text) Then Return
            Using glyphs As New GraphicsPath(), format As New StringFormat(), face As New SolidBrush(ForeColor)
                format.Alignment = StringAlignment.Center
                format.LineAlignment = StringAlignment.Center
                glyphs.AddString(Text, Font.FontFamily, Font.Style, g.DpiY * Font.SizeInPoints / 72, ClientRectangle, format)
                Select Case mTextStyle
                    Case Text_Style.Bulge
                        ' Carved out of the button: lit from the top left, so raised.
                        FillAt(g, glyphs, Brushes.White, -1, -1)
                        FillAt(g, glyphs, Brushes.Black, 1, 1)
                    Case Text_Style.DoWork
                        ' Chiselled into it: the reverse light, so sunk.
                        FillAt(g, glyphs, Brushes.Black, -1, -1)
                        FillAt(g, glyphs, Brushes.White, 1, 1)
                    Case Text_Style.Relief
                        ' Embossed: only the edges show, the face is the button's own fill.
                        FillAt(g, glyphs, Brushes.White, -1, -1)
                        FillAt(g, glyphs, Brushes.Black, 1, 1)
                        g.FillPath(fill, glyphs)
                        Return
                    Case Text_Style.Three
                        ' Solid: a stack of darker copies stepping down to the right.
                        Using side As New SolidBrush(ControlPaint.Dark(ForeColor))
                            For depth = 4 To 1 Step -1
                                FillAt(g, glyphs, side, depth, depth)
                            Next
                        End Using
                    Case Text_Style.Distortion
                        ' Twisted: the glyphs leaned over about the button's centre, and squeezed.
                        Dim twist As New Matrix()
                        twist.Translate(-Width / 2.0F, -Height / 2.0F)
                        twist.Shear(-0.6F, 0, MatrixOrder.Append)
                        twist.Rotate(-8, MatrixOrder.Append)
                        twist.Scale(1, 0.8F, MatrixOrder.Append)
                        twist.Translate(Width / 2.0F, Height / 2.0F, MatrixOrder.Append)
                        glyphs.Transform(twist)
                    Case Text_Style.Inverted
                        ' Reflection: a fainter copy mirrored below the text's foot.
                        Dim foot = glyphs.GetBounds().Bottom
                        Using mirrored = CType(glyphs.Clone(), GraphicsPath), faint As New SolidBrush(Color.FromArgb(70, ForeColor))
                            mirrored.Transform(New Matrix(1, 0, 0, -1, 0, foot * 2))
                            g.FillPath(faint, mirrored)
                        End Using
                    Case Text_Style.Shadow
                        ' A soft shadow: faint copies spread about a point down to the right.
                        Using soft As New SolidBrush(Color.FromArgb(40, Color.Black))
                            For Each spread In {New Point(2, 2), New Point(4, 2), New Point(2, 4), New Point(4, 4), New Point(3, 3)}
                                FillAt(g, glyphs, soft, spread.X, spread.Y)
                            Next
                        End Using
                    Case Text_Style.Gradient
                        ' The glyphs run from ForeColor at their top to the button's first colour.
                        Dim bounds = glyphs.GetBounds()
                        bounds.Inflate(0, 1)
                        Using shaded As New LinearGradientBrush(bounds, ForeColor, mColor1, LinearGradientMode.Vertical)
                            g.FillPath(shaded, glyphs)
                        End Using
                        Return
                    Case Text_Style.Shadow_line
                        ' A shadow down to the right drawn in hatch lines.
                        Using hatch As New HatchBrush(HatchStyle.LightUpwardDiagonal, ForeColor, Color.Transparent)
                            FillAt(g, glyphs, hatch, 4, 4)
                        End Using
                    Case Text_Style.Hulun
                        ' A halo: a wide light outline round the glyphs.
                        Using halo As New Pen(Color.White, 6)
                            halo.LineJoin = LineJoin.Round
                            g.DrawPath(halo, glyphs)
                        End Using
                End Select
                g.FillPath(face, glyphs)
            End Using
        End Sub

        Private Shared Sub FillAt(ByVal g As Graphics, ByVal glyphs As GraphicsPath, ByVal ink As Brush, ByVal dx As Single, ByVal dy As Single)
            g.TranslateTransform(dx, dy)
            g.FillPath(ink, glyphs)
            g.TranslateTransform(-dx, -dy)
        End Sub
    End Class
End Namespace
