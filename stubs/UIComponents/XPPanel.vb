' Stands in for the UIComponents XP panel library (third-party), written from this program's callers:
' a panel with a caption bar that holds its controls below the caption and collapses to the caption bar.
Imports System.Drawing.Drawing2D

Namespace UIComponents

    ''' <summary>Colour of the caption text.</summary>
    Public Class TextColors
        Public Property Foreground As Color = SystemColors.ControlText
    End Class

    ''' <summary>Images of the caption; the first one, if any, is drawn at the caption's left.</summary>
    Public Class ImageItems
        Public Property ImageSet As ImageList
    End Class

    ''' <summary>
    ''' A panel with a caption bar showing Caption; its controls lie below the caption. A click on the caption
    ''' collapses the panel to its caption bar or expands it back. In an XPPanelGroup it is stacked with the others.
    ''' </summary>
    Public Class XPPanel
        Inherits Panel

        Private Const CORNER_RADIUS As Integer = 6
        Private Const GLYPH_WIDTH As Integer = 16

        Private nExpandedHeight As Integer
        Private nCaptionHeight As Integer
        Private bExpanded As Boolean = True
        Private bVisible As Boolean = True
        Private bAllowVisible As Boolean = True
        Private bSingleLine As Boolean
        Private bHot As Boolean
        Private bSizing As Boolean
        Private sCaption As String = ""
        Private ptSpacing As New Point(4, 4)

        Public Property AnimationRate As Integer            ' kept; the panel changes height at once
        Public Property CaptionCornerType As CornerType = CornerType.Top
        Public Property CaptionGradient As New GradientColor(Color.White, Color.LightSteelBlue)
        Public Property CaptionGradientMode As LinearGradientMode = LinearGradientMode.Horizontal
        Public Property CaptionUnderline As Color = Color.Empty
        Public Property PanelGradient As New GradientColor(Color.AliceBlue, Color.AliceBlue)
        Public Property PanelGradientMode As LinearGradientMode = LinearGradientMode.Vertical
        Public Property HorzAlignment As StringAlignment = StringAlignment.Near
        Public Property VertAlignment As StringAlignment = StringAlignment.Center
        Public Property TextColors As New TextColors()
        Public Property TextHighlightColors As New TextColors()
        Public Property ImageItems As New ImageItems()

        ''' <param name="expandedHeight">Height of the panel when expanded.</param>
        Public Sub New(ByVal expandedHeight As Integer)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            nExpandedHeight = expandedHeight
            nCaptionHeight = MeasureCaption()
            Height = expandedHeight
        End Sub

        Public Property Caption As String
            Get
                Return sCaption
            End Get
            Set(ByVal value As String)
                sCaption = If(value, "")
                UpdateCaptionHeight()
                Invalidate()
            End Set
        End Property

        ''' <summary>True: the caption bar is one line high, longer text is cut; False: the text wraps.</summary>
        Public Property SingleLineCaptionHeight As Boolean
            Get
                Return bSingleLine
            End Get
            Set(ByVal value As Boolean)
                bSingleLine = value
                UpdateCaptionHeight()
            End Set
        End Property

        ''' <summary>Inset of the caption text from the caption bar's sides (X) and top and bottom (Y).</summary>
        Public Property Spacing As Point
            Get
                Return ptSpacing
            End Get
            Set(ByVal value As Point)
                ptSpacing = value
                UpdateCaptionHeight()
            End Set
        End Property

        ''' <summary>
        ''' The panel's own setting, whether or not its group or form is on screen: the screens set it to say a
        ''' panel is in use and read it back when they save. The panel shows when Visible and AllowVisible are both True.
        ''' </summary>
        Public Shadows Property Visible As Boolean
            Get
                Return bVisible And bAllowVisible
            End Get
            Set(ByVal value As Boolean)
                bVisible = value
                ApplyVisible()
            End Set
        End Property

        Public Property AllowVisible As Boolean
            Get
                Return bAllowVisible
            End Get
            Set(ByVal value As Boolean)
                bAllowVisible = value
                ApplyVisible()
            End Set
        End Property

        Private Sub ApplyVisible()
            MyBase.Visible = bVisible And bAllowVisible
            If Parent IsNot Nothing Then Parent.PerformLayout()
        End Sub

        ' The controls lie below the caption bar.
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(2, nCaptionHeight, Math.Max(0, ClientSize.Width - 4), Math.Max(0, ClientSize.Height - nCaptionHeight - 2))
            End Get
        End Property

        Private Function CaptionRectangle() As Rectangle
            Return New Rectangle(0, 0, ClientSize.Width, nCaptionHeight)
        End Function

        Private Function TextFlags() As TextFormatFlags
            Dim f As TextFormatFlags = If(bSingleLine, TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis, TextFormatFlags.WordBreak)
            Select Case HorzAlignment
                Case StringAlignment.Center : f = f Or TextFormatFlags.HorizontalCenter
                Case StringAlignment.Far : f = f Or TextFormatFlags.Right
            End Select
            Select Case VertAlignment
                Case StringAlignment.Center : f = f Or TextFormatFlags.VerticalCenter
                Case StringAlignment.Far : f = f Or TextFormatFlags.Bottom
            End Select
            Return f
        End Function

        ' Text area of the caption bar: inset by Spacing, room for the image on the left and the glyph on the right.
        Private Function TextRectangle() As Rectangle
            Dim nLeft As Integer = ptSpacing.X
            Dim il As ImageList = ImageItems.ImageSet
            If il IsNot Nothing AndAlso il.Images.Count > 0 Then nLeft += il.ImageSize.Width + ptSpacing.X
            Return New Rectangle(nLeft, ptSpacing.Y, Math.Max(1, ClientSize.Width - nLeft - ptSpacing.X - GLYPH_WIDTH), Math.Max(1, nCaptionHeight - 2 * ptSpacing.Y))
        End Function

        Private Function MeasureCaption() As Integer
            Dim nText As Integer = Font.Height
            If Not bSingleLine AndAlso sCaption <> "" Then
                Dim nWidth As Integer = TextRectangle().Width
                nText = Math.Max(nText, TextRenderer.MeasureText(sCaption, Font, New Size(nWidth, 0), TextFormatFlags.WordBreak).Height)
            End If
            Return nText + 2 * ptSpacing.Y + 2
        End Function

        ' A new caption height keeps the height below the caption: the panel grows or shrinks by the difference.
        Private Sub UpdateCaptionHeight()
            Dim nNew As Integer = MeasureCaption()
            If nNew = nCaptionHeight Then Return
            nExpandedHeight += nNew - nCaptionHeight
            nCaptionHeight = nNew
            ApplyHeight()
        End Sub

        Private Sub ApplyHeight()
            bSizing = True
            Height = If(bExpanded, nExpandedHeight, nCaptionHeight)
            bSizing = False
            PerformLayout()
            If Parent IsNot Nothing Then Parent.PerformLayout()
            Invalidate()
        End Sub

        ' A height set from outside is the expanded height; a collapsed panel stays as high as its caption.
        Protected Overrides Sub SetBoundsCore(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal specified As BoundsSpecified)
            If Not bSizing AndAlso (specified And BoundsSpecified.Height) <> 0 Then
                If bExpanded Then nExpandedHeight = height Else height = nCaptionHeight
            End If
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            If Not bSingleLine Then UpdateCaptionHeight()
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            UpdateCaptionHeight()
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button = MouseButtons.Left AndAlso e.Y < nCaptionHeight Then
                bExpanded = Not bExpanded
                ApplyHeight()
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            SetHot(e.Y < nCaptionHeight)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            SetHot(False)
        End Sub

        Private Sub SetHot(ByVal bNewHot As Boolean)
            If bNewHot = bHot Then Return
            bHot = bNewHot
            Cursor = If(bHot, Cursors.Hand, Cursors.Default)
            Invalidate(CaptionRectangle())
        End Sub

        ' The caption bar's outline, rounded at the corners CaptionCornerType names.
        Private Function CaptionPath(ByVal r As Rectangle) As GraphicsPath
            Dim d As Integer = Math.Min(2 * CORNER_RADIUS, Math.Min(r.Width, r.Height))
            Dim path As New GraphicsPath()
            Dim ct As CornerType = CaptionCornerType
            If d > 0 AndAlso (ct And CornerType.TopLeft) <> 0 Then path.AddArc(r.X, r.Y, d, d, 180, 90) Else path.AddLine(r.X, r.Y, r.X, r.Y)
            If d > 0 AndAlso (ct And CornerType.TopRight) <> 0 Then path.AddArc(r.Right - d, r.Y, d, d, 270, 90) Else path.AddLine(r.Right, r.Y, r.Right, r.Y)
            If d > 0 AndAlso (ct And CornerType.BottomRight) <> 0 Then path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90) Else path.AddLine(r.Right, r.Bottom, r.Right, r.Bottom)
            If d > 0 AndAlso (ct And 4) <> 0 Then path.AddArc(r.X, r.Bottom - d, d, d, 90, 90) Else path.AddLine(r.X, r.Bottom, r.X, r.Bottom)
            path.CloseFigure()
            Return path
        End Function

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim g As Graphics = e.Graphics
            If PanelGradient IsNot Nothing AndAlso bExpanded Then
                PanelGradient.Fill(g, New Rectangle(0, nCaptionHeight, ClientSize.Width, ClientSize.Height - nCaptionHeight), PanelGradientMode)
            End If
            Dim rCaption As Rectangle = CaptionRectangle()
            If CaptionGradient IsNot Nothing AndAlso rCaption.Width > 0 AndAlso rCaption.Height > 0 Then
                g.SmoothingMode = SmoothingMode.AntiAlias
                Using path As GraphicsPath = CaptionPath(rCaption)
                    CaptionGradient.Fill(g, rCaption, CaptionGradientMode, path)
                End Using
                g.SmoothingMode = SmoothingMode.Default
            End If
            If Not CaptionUnderline.IsEmpty Then
                Using pen As New Pen(CaptionUnderline)
                    g.DrawLine(pen, 0, nCaptionHeight - 1, ClientSize.Width, nCaptionHeight - 1)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim il As ImageList = ImageItems.ImageSet
            If il IsNot Nothing AndAlso il.Images.Count > 0 Then
                g.DrawImage(il.Images(0), ptSpacing.X, (nCaptionHeight - il.ImageSize.Height) \ 2, il.ImageSize.Width, il.ImageSize.Height)
            End If
            Dim cText As Color = If(bHot, TextHighlightColors.Foreground, TextColors.Foreground)
            TextRenderer.DrawText(g, sCaption, Font, TextRectangle(), cText, TextFlags())
            ' A chevron at the right: up while expanded (a click collapses), down while collapsed.
            Dim x As Integer = ClientSize.Width - GLYPH_WIDTH \ 2 - ptSpacing.X
            Dim y As Integer = nCaptionHeight \ 2
            Dim pts() As Point = If(bExpanded,
                New Point() {New Point(x - 4, y + 2), New Point(x, y - 2), New Point(x + 4, y + 2)},
                New Point() {New Point(x - 4, y - 2), New Point(x, y + 2), New Point(x + 4, y - 2)})
            Using pen As New Pen(cText, 2)
                g.DrawLines(pen, pts)
            End Using
        End Sub

    End Class

End Namespace
