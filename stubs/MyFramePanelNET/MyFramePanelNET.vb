' STAND-IN: the vendor's framed-panel control MyFramePanelNET.MyFramePanelNET, which no package
' registry serves. A small working replacement written from the sample's own calls, with only the
' members the sample uses: a rounded panel of three parts (header, body, footer), each drawn in its
' own look with its text, image and their effects.
Namespace MyFramePanelNET

    Public Class MyFramePanelNET
        Inherits Panel

        Public Enum ecAppearance
            NONE
            Solid
            ThemeTopDown
            ThemeBackgotCenter
            Office2007
            Sunset
            GradientPanel
            Glass
            Skin
            Disable
        End Enum

        Public Enum ecAppearanceThemes
            Theme1
            Theme2
            Theme3
            Theme4
            Theme5
            Theme6
        End Enum

        Public Enum ecAppearanceThemesDefault
            DefaultTheme_OfficeSilver
        End Enum

        Public Enum ecBorderStyle
            BorderClicked_Inside
        End Enum

        Public Enum ecEvents
            InitControl
            MouseOver
        End Enum

        Public Enum ecImageEffect
            None
            Shadowed
            Mirror
        End Enum

        Public Enum ecImageFilter
            None
        End Enum

        Public Enum ecTextEffect
            Shadowed
            Embossed
            Engraved
            Glow
            Mirror
        End Enum

        Public Enum emTooltipStyle
            UseOptions
        End Enum

        ' Light and dark colour of Theme1 to Theme6: XP blue, XP Olive, XP Silver, Royal, Black, Beige.
        Private Shared ReadOnly ThemeColors As Color(,) = {
            {Color.FromArgb(227, 239, 255), Color.FromArgb(110, 150, 220)},
            {Color.FromArgb(242, 245, 224), Color.FromArgb(150, 170, 100)},
            {Color.FromArgb(247, 247, 250), Color.FromArgb(160, 160, 185)},
            {Color.FromArgb(214, 226, 250), Color.FromArgb(40, 70, 160)},
            {Color.FromArgb(125, 125, 125), Color.FromArgb(15, 15, 15)},
            {Color.FromArgb(250, 244, 228), Color.FromArgb(190, 170, 130)}}

        Private ReadOnly _Header As New Part(Me)
        Private ReadOnly _Body As New Part(Me)
        Private ReadOnly _Footer As New Part(Me)
        Private ReadOnly _Tip As New ToolTip() With {.ShowAlways = True}
        Private WithEvents _FadeTimer As New Timer() With {.Interval = 60, .Enabled = True}
        Private _MouseOver As Boolean
        Private _Appearance As ecAppearance
        Private _AppearanceTheme As ecAppearanceThemes
        Private _BorderColor As Color = Color.Gray
        Private _CornerTopLeft, _CornerTopRight, _CornerBottomLeft, _CornerBottomRight As Short
        Private _SmoothingMode As SmoothingMode = SmoothingMode.AntiAlias

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property Header As Part
            Get
                Return _Header
            End Get
        End Property

        Public ReadOnly Property Body As Part
            Get
                Return _Body
            End Get
        End Property

        Public ReadOnly Property Footer As Part
            Get
                Return _Footer
            End Get
        End Property

        ''' <summary>A preset: sets the look of all three parts (NONE leaves them as they are).</summary>
        Public Property Appearance As ecAppearance
            Get
                Return _Appearance
            End Get
            Set(value As ecAppearance)
                _Appearance = value
                If value <> ecAppearance.NONE Then
                    For Each p In Parts()
                        p.Appearance = value
                    Next
                End If
            End Set
        End Property

        ''' <summary>Sets the theme of all three parts.</summary>
        Public Property AppearanceTheme As ecAppearanceThemes
            Get
                Return _AppearanceTheme
            End Get
            Set(value As ecAppearanceThemes)
                _AppearanceTheme = value
                For Each p In Parts()
                    p.AppearanceTheme = value
                Next
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _BorderColor
            End Get
            Set(value As Color)
                _BorderColor = value
                Invalidate()
            End Set
        End Property

        Public Property CornerTopLeft As Short
            Get
                Return _CornerTopLeft
            End Get
            Set(value As Short)
                _CornerTopLeft = value
                UpdateOutline()
            End Set
        End Property

        Public Property CornerTopRight As Short
            Get
                Return _CornerTopRight
            End Get
            Set(value As Short)
                _CornerTopRight = value
                UpdateOutline()
            End Set
        End Property

        Public Property CornerBottomLeft As Short
            Get
                Return _CornerBottomLeft
            End Get
            Set(value As Short)
                _CornerBottomLeft = value
                UpdateOutline()
            End Set
        End Property

        Public Property CornerBottomRight As Short
            Get
                Return _CornerBottomRight
            End Get
            Set(value As Short)
                _CornerBottomRight = value
                UpdateOutline()
            End Set
        End Property

        Public Property SmoothingMode As SmoothingMode
            Get
                Return _SmoothingMode
            End Get
            Set(value As SmoothingMode)
                _SmoothingMode = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Shown when the mouse rests on the panel; empty, no tooltip.</summary>
        Public Property ToolTipText As String
            Get
                Return _Tip.GetToolTip(Me)
            End Get
            Set(value As String)
                _Tip.SetToolTip(Me, value)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _Tip.ToolTipTitle
            End Get
            Set(value As String)
                _Tip.ToolTipTitle = value
            End Set
        End Property

        Public Property ToolTipIcon As ToolTipIcon
            Get
                Return _Tip.ToolTipIcon
            End Get
            Set(value As ToolTipIcon)
                _Tip.ToolTipIcon = value
            End Set
        End Property

        Public Property BorderDrawEvent As ecEvents
        Public Shadows Property BorderStyle As ecBorderStyle
        Public Property DefaultThemes As ecAppearanceThemesDefault
        Public Property ToolTipStyle As emTooltipStyle

        Private Function Parts() As Part()
            Return {_Header, _Body, _Footer}
        End Function

        Private Function Holds(ev As ecEvents) As Boolean
            Return ev = ecEvents.InitControl OrElse _MouseOver
        End Function

        Private Function Outline(r As Rectangle) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim corners As Short() = {_CornerTopLeft, _CornerTopRight, _CornerBottomRight, _CornerBottomLeft}
            For i = 0 To 3
                Dim d As Integer = corners(i) * 2
                Dim x As Integer = If(i = 1 OrElse i = 2, r.Right - d, r.X)
                Dim y As Integer = If(i >= 2, r.Bottom - d, r.Y)
                If d > 0 Then path.AddArc(x, y, d, d, 180 + i * 90, 90) Else path.AddLine(x, y, x, y)
            Next
            path.CloseFigure()
            Return path
        End Function

        Private Sub UpdateOutline()
            Using path = Outline(New Rectangle(0, 0, Width, Height))
                Region = New System.Drawing.Region(path)
            End Using
            Invalidate()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            UpdateOutline()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            _MouseOver = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _MouseOver = False
            For Each p In Parts()
                If p.TextFadeEvent = ecEvents.MouseOver Then p.FadeTicks = 0
            Next
            Invalidate()
        End Sub

        Private Sub _FadeTimer_Tick(sender As Object, e As EventArgs) Handles _FadeTimer.Tick
            For Each p In Parts()
                If p.Visible AndAlso Holds(p.TextFadeEvent) AndAlso Not p.FadeDone() Then
                    p.FadeTicks += 1
                    Invalidate()
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = _SmoothingMode
            Dim top As Integer = If(_Header.Visible, _Header.Height, 0)
            Dim bottom As Integer = Height - If(_Footer.Visible, _Footer.Height, 0)
            Dim areas As Rectangle() = {New Rectangle(0, 0, Width, top), New Rectangle(0, top, Width, bottom - top), New Rectangle(0, bottom, Width, Height - bottom)}
            Dim shown = Parts()
            Using path = Outline(New Rectangle(0, 0, Width - 1, Height - 1)), pen As New Pen(_BorderColor)
                g.SetClip(path)
                For i = 0 To 2
                    If shown(i).Visible Then Fill(g, shown(i), areas(i))
                Next
                For i = 0 To 2
                    If shown(i).Visible Then DrawContent(g, shown(i), areas(i))
                Next
                g.ResetClip()
                g.DrawPath(pen, path)
            End Using
        End Sub

        ' Each look draws the two colours of the part's theme its own way.
        Private Shared Sub Fill(g As Graphics, p As Part, r As Rectangle)
            Dim light = ThemeColors(p.AppearanceTheme, 0), dark = ThemeColors(p.AppearanceTheme, 1)
            Dim mid = Color.FromArgb((CInt(light.R) + dark.R) \ 2, (CInt(light.G) + dark.G) \ 2, (CInt(light.B) + dark.B) \ 2)
            Dim upper As New Rectangle(r.X, r.Y, r.Width, r.Height \ 2)
            Dim lower As New Rectangle(r.X, upper.Bottom, r.Width, r.Height - upper.Height)
            Select Case p.Appearance
                Case ecAppearance.Solid
                    Blend(g, r, p.BackColor, p.BackColor, LinearGradientMode.Vertical)
                Case ecAppearance.GradientPanel
                    Blend(g, r, p.GradientColor1, p.GradientColor2, p.GradientMode)
                Case ecAppearance.ThemeTopDown
                    Blend(g, r, light, dark, LinearGradientMode.Vertical)
                Case ecAppearance.ThemeBackgotCenter
                    Blend(g, r, dark, light, LinearGradientMode.Vertical, True)
                Case ecAppearance.Office2007
                    Blend(g, upper, light, mid, LinearGradientMode.Vertical)
                    Blend(g, lower, dark, mid, LinearGradientMode.Vertical)
                Case ecAppearance.Sunset
                    Blend(g, r, dark, light, LinearGradientMode.Vertical)
                Case ecAppearance.Glass
                    Blend(g, upper, Color.White, light, LinearGradientMode.Vertical)
                    Blend(g, lower, dark, light, LinearGradientMode.Vertical)
                Case ecAppearance.Skin
                    Blend(g, r, light, dark, LinearGradientMode.Horizontal)
            End Select
        End Sub

        Private Shared Sub Blend(g As Graphics, r As Rectangle, c1 As Color, c2 As Color, mode As LinearGradientMode, Optional centre As Boolean = False)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using b As New LinearGradientBrush(Rectangle.Inflate(r, 1, 1), c1, c2, mode)
                If centre Then b.SetBlendTriangularShape(0.5F)
                g.FillRectangle(b, r)
            End Using
        End Sub

        ' Where a box of this size stands in the area, by its alignment and offset.
        Private Shared Function Place(area As Rectangle, size As SizeF, align As ContentAlignment, offset As Point) As RectangleF
            Dim v As Integer = align
            Dim x As Single = area.X, y As Single = area.Y
            If (v And &H222) <> 0 Then x += (area.Width - size.Width) / 2 Else If (v And &H444) <> 0 Then x = area.Right - size.Width
            If (v And &H70) <> 0 Then y += (area.Height - size.Height) / 2 Else If (v And &H700) <> 0 Then y = area.Bottom - size.Height
            Return New RectangleF(x + offset.X, y + offset.Y, size.Width, size.Height)
        End Function

        ' Turns what is drawn next upside down about the line y.
        Private Shared Sub Flip(g As Graphics, y As Single)
            g.TranslateTransform(0, 2 * y)
            g.ScaleTransform(1, -1)
        End Sub

        Private Sub DrawContent(g As Graphics, p As Part, r As Rectangle)
            If p.Image IsNot Nothing Then
                Dim box As RectangleF = If(p.ImageStretch, r, Place(r, p.Image.Size, p.ImageAlign, p.ImageOffset))
                If Holds(p.ImageEffectEvent) AndAlso p.ImageEffect = ecImageEffect.Shadowed Then
                    DrawImage(g, p.Image, New RectangleF(box.X + 4, box.Y + 4, box.Width, box.Height), p.ImageAlpha * 0.4F, True)
                ElseIf Holds(p.ImageEffectEvent) AndAlso p.ImageEffect = ecImageEffect.Mirror Then
                    Dim state = g.Save()
                    Flip(g, box.Bottom)
                    DrawImage(g, p.Image, box, p.ImageAlpha * 0.3F, False)
                    g.Restore(state)
                End If
                DrawImage(g, p.Image, box, p.ImageAlpha, False)
            End If
            If String.IsNullOrEmpty(p.Text) Then Return
            Dim size = g.MeasureString(p.Text, p.Font)
            Dim spot = Place(r, size, p.TextAlign, p.TextOffset)
            Dim saved = g.Save()
            g.TranslateTransform(spot.X + size.Width / 2, spot.Y + size.Height / 2)
            g.RotateTransform(p.TextRotation)
            Dim at As New PointF(-size.Width / 2, -size.Height / 2)
            Dim alpha = p.ShownAlpha(Holds(p.TextFadeEvent))
            If Holds(p.TextEffectEvent) Then DrawTextEffect(g, p, at, size, alpha)
            DrawText(g, p, Color.FromArgb(alpha, p.ForeColor), at, 0)
            g.Restore(saved)
        End Sub

        Private Shared Sub DrawTextEffect(g As Graphics, p As Part, at As PointF, size As SizeF, alpha As Integer)
            Dim k As Single = p.TextEffectSize
            Dim light = Color.FromArgb(alpha, Color.White), dark = Color.FromArgb(alpha \ 2, Color.Black)
            Select Case p.TextEffect
                Case ecTextEffect.Shadowed
                    DrawText(g, p, dark, at, k)
                Case ecTextEffect.Embossed
                    DrawText(g, p, light, at, -k)
                    DrawText(g, p, dark, at, k)
                Case ecTextEffect.Engraved
                    DrawText(g, p, dark, at, -k)
                    DrawText(g, p, light, at, k)
                Case ecTextEffect.Glow
                    Using path As New GraphicsPath()
                        path.AddString(p.Text, p.Font.FontFamily, p.Font.Style, g.DpiY * p.Font.SizeInPoints / 72, at, StringFormat.GenericDefault)
                        For w = k To 1 Step -1
                            Using pen As New Pen(Color.FromArgb(Math.Max(1, alpha \ 6), Color.White), w * 2) With {.LineJoin = LineJoin.Round}
                                g.DrawPath(pen, path)
                            End Using
                        Next
                    End Using
                Case ecTextEffect.Mirror
                    Dim state = g.Save()
                    Flip(g, at.Y + size.Height * 0.85F)
                    DrawText(g, p, Color.FromArgb(alpha \ 3, p.ForeColor), at, 0)
                    g.Restore(state)
            End Select
        End Sub

        Private Shared Sub DrawText(g As Graphics, p As Part, colour As Color, at As PointF, shift As Single)
            Using b As New SolidBrush(colour)
                g.DrawString(p.Text, p.Font, b, at.X + shift, at.Y + shift)
            End Using
        End Sub

        Private Shared Sub DrawImage(g As Graphics, image As Image, box As RectangleF, alpha As Single, shadow As Boolean)
            Dim m As New ColorMatrix() With {.Matrix33 = alpha / 255}
            If shadow Then
                m.Matrix00 = 0
                m.Matrix11 = 0
                m.Matrix22 = 0
            End If
            Using attributes As New ImageAttributes()
                attributes.SetColorMatrix(m)
                g.DrawImage(image, Rectangle.Round(box), 0, 0, image.Width, image.Height, GraphicsUnit.Pixel, attributes)
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                _FadeTimer.Dispose()
                _Tip.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>One part of the panel: the header, the body or the footer.</summary>
        Public Class Part
            Private ReadOnly _Owner As Control
            Private _Appearance As ecAppearance
            Private _AppearanceTheme As ecAppearanceThemes
            Private _BackColor, _GradientColor1, _GradientColor2 As Color
            Private _ForeColor As Color = SystemColors.ControlText
            Private _Font As Font = Control.DefaultFont
            Private _GradientMode As LinearGradientMode
            Private _Height As Short = 30
            Private _Image As Image
            Private _ImageAlign, _TextAlign As ContentAlignment
            Private _ImageAlpha, _TextAlpha As Short
            Private _ImageEffect As ecImageEffect
            Private _ImageEffectEvent, _TextEffectEvent As ecEvents
            Private _ImageOffset, _TextOffset As Point
            Private _ImageStretch As Boolean
            Private _Text As String = ""
            Private _TextEffect As ecTextEffect
            Private _TextEffectSize, _TextRotation As Integer
            Private _Visible As Boolean = True
            ''' <summary>Ticks of the text's fade since it started.</summary>
            Friend FadeTicks As Integer

            Friend Sub New(owner As Control)
                _Owner = owner
                _ImageAlpha = 255
                _TextAlpha = 255
            End Sub

            Public Property BackColorDisabled As Color
            Public Property ForeColorDisabled As Color
            Public Property ImageDisabled As Image
            Public Property ImageDisabledFilter As ecImageFilter
            Public Property TextFadeCycle As Short = -1
            Public Property TextFadeEvent As ecEvents
            Public Property TextFadeSpeed As Short = 10
            Public Property TextImageRelation As TextImageRelation = TextImageRelation.Overlay

            Public Property Appearance As ecAppearance
                Get
                    Return _Appearance
                End Get
                Set(value As ecAppearance)
                    _Appearance = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property AppearanceTheme As ecAppearanceThemes
                Get
                    Return _AppearanceTheme
                End Get
                Set(value As ecAppearanceThemes)
                    _AppearanceTheme = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property BackColor As Color
                Get
                    Return _BackColor
                End Get
                Set(value As Color)
                    _BackColor = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property Font As Font
                Get
                    Return _Font
                End Get
                Set(value As Font)
                    _Font = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property ForeColor As Color
                Get
                    Return _ForeColor
                End Get
                Set(value As Color)
                    _ForeColor = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property GradientColor1 As Color
                Get
                    Return _GradientColor1
                End Get
                Set(value As Color)
                    _GradientColor1 = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property GradientColor2 As Color
                Get
                    Return _GradientColor2
                End Get
                Set(value As Color)
                    _GradientColor2 = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property GradientMode As LinearGradientMode
                Get
                    Return _GradientMode
                End Get
                Set(value As LinearGradientMode)
                    _GradientMode = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property Height As Short
                Get
                    Return _Height
                End Get
                Set(value As Short)
                    _Height = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property Image As Image
                Get
                    Return _Image
                End Get
                Set(value As Image)
                    _Image = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property ImageAlign As ContentAlignment
                Get
                    Return _ImageAlign
                End Get
                Set(value As ContentAlignment)
                    _ImageAlign = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property ImageAlpha As Short
                Get
                    Return _ImageAlpha
                End Get
                Set(value As Short)
                    _ImageAlpha = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property ImageEffect As ecImageEffect
                Get
                    Return _ImageEffect
                End Get
                Set(value As ecImageEffect)
                    _ImageEffect = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property ImageEffectEvent As ecEvents
                Get
                    Return _ImageEffectEvent
                End Get
                Set(value As ecEvents)
                    _ImageEffectEvent = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property ImageOffset As Point
                Get
                    Return _ImageOffset
                End Get
                Set(value As Point)
                    _ImageOffset = value
                    _Owner.Invalidate()
                End Set
            End Property

            ''' <summary>True: the image covers the whole part.</summary>
            Public Property ImageStretch As Boolean
                Get
                    Return _ImageStretch
                End Get
                Set(value As Boolean)
                    _ImageStretch = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property Text As String
                Get
                    Return _Text
                End Get
                Set(value As String)
                    _Text = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property TextAlign As ContentAlignment
                Get
                    Return _TextAlign
                End Get
                Set(value As ContentAlignment)
                    _TextAlign = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property TextAlpha As Short
                Get
                    Return _TextAlpha
                End Get
                Set(value As Short)
                    _TextAlpha = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property TextEffect As ecTextEffect
                Get
                    Return _TextEffect
                End Get
                Set(value As ecTextEffect)
                    _TextEffect = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property TextEffectEvent As ecEvents
                Get
                    Return _TextEffectEvent
                End Get
                Set(value As ecEvents)
                    _TextEffectEvent = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property TextEffectSize As Integer
                Get
                    Return _TextEffectSize
                End Get
                Set(value As Integer)
                    _TextEffectSize = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property TextOffset As Point
                Get
                    Return _TextOffset
                End Get
                Set(value As Point)
                    _TextOffset = value
                    _Owner.Invalidate()
                End Set
            End Property

            ''' <summary>Degrees the text is turned about its own centre.</summary>
            Public Property TextRotation As Integer
                Get
                    Return _TextRotation
                End Get
                Set(value As Integer)
                    _TextRotation = value
                    _Owner.Invalidate()
                End Set
            End Property

            Public Property Visible As Boolean
                Get
                    Return _Visible
                End Get
                Set(value As Boolean)
                    _Visible = value
                    _Owner.Invalidate()
                End Set
            End Property

            ' Ticks for the opacity to run down from TextAlpha to 0 (and as many back up).
            Private Function HalfCycle() As Integer
                Dim speed = Math.Max(1, CInt(TextFadeSpeed))
                Return Math.Max(1, (_TextAlpha + speed - 1) \ speed)
            End Function

            Friend Function FadeDone() As Boolean
                Return TextFadeCycle >= 0 AndAlso FadeTicks >= TextFadeCycle * 2 * HalfCycle()
            End Function

            ''' <summary>The text's opacity now: TextAlpha, or a step of its fade while it fades.</summary>
            Friend Function ShownAlpha(fading As Boolean) As Integer
                If Not fading OrElse FadeDone() Then Return _TextAlpha
                Dim pos = FadeTicks Mod (2 * HalfCycle())
                Return Math.Max(0, _TextAlpha - Math.Min(pos, 2 * HalfCycle() - pos) * Math.Max(1, CInt(TextFadeSpeed)))
            End Function
        End Class

    End Class

End Namespace
