' Stand-in for the Tablet PC ink API (Microsoft.Ink), which needs the pen services of Windows. The pen
' is a device and is not rebuilt: ink here is strokes drawn with the mouse on the control an InkOverlay
' is attached to, kept as lists of points, painted over the control and saved to bytes and back.
' Sizes are in ink units (0.01 mm), as the designers give them.
Imports System.Drawing.Drawing2D
Imports System.IO

Namespace Microsoft.Ink

    Public Enum PenTip
        Ball = 0
        Rectangle = 1
    End Enum

    Public Enum RasterOperation
        CopyPen = 13
        MaskPen = 9
    End Enum

    ''' <summary>
    ''' How a stroke is drawn. MaskPen with a Transparency (0 opaque .. 255 clear) is the highlighter.
    ''' </summary>
    Public Class DrawingAttributes
        Public Property AntiAliased As Boolean = True
        Public Property Color As Color = Color.Black
        Public Property FitToCurve As Boolean
        Public Property Height As Single = 53
        Public Property IgnorePressure As Boolean
        Public Property PenTip As PenTip = PenTip.Ball
        Public Property RasterOperation As RasterOperation = RasterOperation.CopyPen
        Public Property Transparency As Byte
        Public Property Width As Single = 53

        Public Function Clone() As DrawingAttributes
            Return DirectCast(Me.MemberwiseClone(), DrawingAttributes)
        End Function

        ''' <summary>The pen that draws a stroke with these attributes on a screen of the given resolution.</summary>
        Friend Function MakePen(ByVal nDpi As Single) As Pen
            Dim oPen As New Pen(Color.FromArgb(255 - Transparency, Color), Math.Max(1.0F, Width * nDpi / 2540.0F))
            oPen.StartCap = If(PenTip = PenTip.Ball, LineCap.Round, LineCap.Square)
            oPen.EndCap = oPen.StartCap
            oPen.LineJoin = LineJoin.Round
            Return oPen
        End Function
    End Class

    ''' <summary>
    ''' One stroke: the points the pen passed, in the attached control's pixels, and how it is drawn.
    ''' </summary>
    Public Class Stroke
        Public Property DrawingAttributes As DrawingAttributes
        Friend ReadOnly Points As New List(Of Point)
    End Class

    ''' <summary>
    ''' The strokes of one picture. Save gives them as bytes; Load reads such bytes into an empty Ink.
    ''' </summary>
    Public Class Ink
        Private ReadOnly aStrokes As New List(Of Stroke)
        Friend Event Changed As EventHandler

        Public ReadOnly Property Strokes As IList(Of Stroke)
            Get
                Return aStrokes.AsReadOnly()
            End Get
        End Property

        Friend Sub AddStroke(ByVal oStroke As Stroke)
            aStrokes.Add(oStroke)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub DeleteStrokes()
            aStrokes.Clear()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Function Save() As Byte()
            Using ms As New MemoryStream(), w As New BinaryWriter(ms)
                w.Write(aStrokes.Count)
                For Each s As Stroke In aStrokes
                    Dim da = s.DrawingAttributes
                    w.Write(da.Color.ToArgb()) : w.Write(da.Width) : w.Write(da.Height) : w.Write(da.Transparency)
                    w.Write(CInt(da.PenTip)) : w.Write(CInt(da.RasterOperation))
                    w.Write(s.Points.Count)
                    For Each p As Point In s.Points
                        w.Write(p.X) : w.Write(p.Y)
                    Next
                Next
                w.Flush()
                Return ms.ToArray()
            End Using
        End Function

        Public Sub Load(ByVal aData As Byte())
            If aStrokes.Count > 0 Then Throw New InvalidOperationException("Ink can be loaded only into an empty Ink object")
            Using r As New BinaryReader(New MemoryStream(aData))
                For i As Integer = 1 To r.ReadInt32()
                    Dim s As New Stroke With {.DrawingAttributes = New DrawingAttributes With {
                        .Color = Color.FromArgb(r.ReadInt32()), .Width = r.ReadSingle(), .Height = r.ReadSingle(), .Transparency = r.ReadByte(),
                        .PenTip = CType(r.ReadInt32(), PenTip), .RasterOperation = CType(r.ReadInt32(), RasterOperation)}}
                    For j As Integer = 1 To r.ReadInt32()
                        s.Points.Add(New Point(r.ReadInt32(), r.ReadInt32()))
                    Next
                    aStrokes.Add(s)
                Next
            End Using
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Collects ink on a control: while Enabled, a drag with the left mouse button draws a stroke with
    ''' DefaultDrawingAttributes. The strokes are painted over the control's own painting.
    ''' </summary>
    Public Class InkOverlay
        Implements IDisposable

        Private WithEvents oControl As Control
        Private WithEvents oInk As New Ink
        Private oStroke As Stroke

        Public Property Enabled As Boolean
        Public Property DefaultDrawingAttributes As New DrawingAttributes

        Public Sub New(ByVal oAttachedControl As Control)
            oControl = oAttachedControl
        End Sub

        Public ReadOnly Property Ink As Ink
            Get
                Return oInk
            End Get
        End Property

        Private Sub oControl_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles oControl.MouseDown
            If Not Enabled OrElse e.Button <> MouseButtons.Left Then Exit Sub
            oStroke = New Stroke With {.DrawingAttributes = DefaultDrawingAttributes.Clone()}
            oStroke.Points.Add(e.Location)
        End Sub

        Private Sub oControl_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles oControl.MouseMove
            If oStroke Is Nothing Then Exit Sub
            oStroke.Points.Add(e.Location)
            oControl.Invalidate()
        End Sub

        Private Sub oControl_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles oControl.MouseUp
            If oStroke Is Nothing Then Exit Sub
            oStroke.Points.Add(e.Location)
            oInk.AddStroke(oStroke)
            oStroke = Nothing
        End Sub

        Private Sub oInk_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles oInk.Changed
            If oControl IsNot Nothing Then oControl.Invalidate()
        End Sub

        Private Sub oControl_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles oControl.Paint
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As Stroke In oInk.Strokes.Concat(If(oStroke Is Nothing, {}, {oStroke}))
                Using oPen As Pen = s.DrawingAttributes.MakePen(e.Graphics.DpiX)
                    If s.Points.Count = 1 Then
                        e.Graphics.DrawLine(oPen, s.Points(0), New Point(s.Points(0).X + 1, s.Points(0).Y))
                    Else
                        e.Graphics.DrawLines(oPen, s.Points.ToArray())
                    End If
                End Using
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Enabled = False
            oControl = Nothing
        End Sub
    End Class

End Namespace
