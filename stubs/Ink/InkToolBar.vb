' Stand-in for the ink toolbar (Leszynski.Ink.InkToolBar) that sits over an ink picture: its Pen and
' Highlighter buttons choose how the bound InkOverlay draws, with InkDrawingAttributes (the pen, from
' DefaultPenSettings) or DefaultHighlighterSettings. Binding an overlay turns its ink collection on.
Imports Microsoft.Ink

Namespace Leszynski.Ink

    Public Class InkToolBar
        Inherits ToolStrip

        Private WithEvents btnPen As New ToolStripButton("Pen") With {.CheckOnClick = True, .Checked = True, .AutoSize = False}
        Private WithEvents btnHighlighter As New ToolStripButton("Hilite") With {.CheckOnClick = True, .AutoSize = False}
        Private oOverlay As InkOverlay
        Private oPen As New DrawingAttributes

        Public Sub New()
            MyBase.New()
            Me.GripStyle = ToolStripGripStyle.Hidden
            Me.Items.AddRange(New ToolStripItem() {btnPen, btnHighlighter})
            Me.ButtonSize = New Size(31, 30)
        End Sub

        Public Property ButtonSize As Size
            Get
                Return btnPen.Size
            End Get
            Set(ByVal value As Size)
                btnPen.Size = New Size(value.Width * 3 \ 2, value.Height)
                btnHighlighter.Size = btnPen.Size
            End Set
        End Property

        ''' <summary>The picture the toolbar serves (on a tablet the pen writes to it directly).</summary>
        Public Property InkPictureBinding As Control

        Public Property DefaultHighlighterSettings As New DrawingAttributes With {.Color = Color.Yellow, .Transparency = 178, .RasterOperation = RasterOperation.MaskPen}

        Public Property DefaultPenSettings As DrawingAttributes
            Get
                Return oPen
            End Get
            Set(ByVal value As DrawingAttributes)
                oPen = value
                Apply()
            End Set
        End Property

        ''' <summary>The attributes the pen draws with.</summary>
        Public ReadOnly Property InkDrawingAttributes As DrawingAttributes
            Get
                Return oPen
            End Get
        End Property

        Public Property InkOverlayBinding As InkOverlay
            Get
                Return oOverlay
            End Get
            Set(ByVal value As InkOverlay)
                oOverlay = value
                If oOverlay IsNot Nothing Then oOverlay.Enabled = True
                Apply()
            End Set
        End Property

        Private Sub btnPen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPen.Click
            btnPen.Checked = True
            btnHighlighter.Checked = False
            Apply()
        End Sub

        Private Sub btnHighlighter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighlighter.Click
            btnHighlighter.Checked = True
            btnPen.Checked = False
            Apply()
        End Sub

        ''' <summary>The overlay draws with the chosen tool's attributes (the same object, so later changes to them count).</summary>
        Private Sub Apply()
            If oOverlay Is Nothing Then Exit Sub
            oOverlay.DefaultDrawingAttributes = If(btnHighlighter.Checked, DefaultHighlighterSettings, oPen)
        End Sub

    End Class

End Namespace
