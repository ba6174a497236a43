' Stands in for the UIComponents XP panel library (third-party), written from this program's callers:
' the start and end colours of a panel's gradient, the designers' enums, and the gradient painting.
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace UIComponents

    ''' <summary>Start and end colour of a gradient. Readable from a .resx string "Start, End".</summary>
    <TypeConverter(GetType(GradientColorConverter))>
    Public Class GradientColor

        Public Property Start As Color
        Public Property [End] As Color

        Public Sub New()
            Me.New(Color.White, Color.White)
        End Sub

        Public Sub New(ByVal cStart As Color, ByVal cEnd As Color)
            Start = cStart
            [End] = cEnd
        End Sub

        ' Fills rect (or the path inside it) from Start to End in the given direction.
        Friend Sub Fill(ByVal g As Graphics, ByVal rect As Rectangle, ByVal mode As LinearGradientMode, Optional ByVal path As GraphicsPath = Nothing)
            If rect.Width <= 0 OrElse rect.Height <= 0 Then Return
            Using br As New LinearGradientBrush(rect, Start, [End], mode)
                br.WrapMode = WrapMode.TileFlipXY
                If path Is Nothing Then g.FillRectangle(br, rect) Else g.FillPath(br, path)
            End Using
        End Sub

    End Class

    ''' <summary>
    ''' Reads a GradientColor from text: "White, LightSteelBlue" or "255, 255, 255, 176, 196, 222" (the first
    ''' half of the comma-separated parts is Start, the second half End). One colour alone sets both.
    ''' </summary>
    Public Class GradientColorConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            Dim sValue As String = TryCast(value, String)
            If sValue Is Nothing Then Return MyBase.ConvertFrom(context, culture, value)
            Dim sParts() As String = sValue.Split(","c)
            If sParts.Length Mod 2 = 1 Then
                Dim c As Color = ToColor(sValue)
                Return New GradientColor(c, c)
            End If
            Dim nHalf As Integer = sParts.Length \ 2
            Return New GradientColor(ToColor(String.Join(",", sParts, 0, nHalf)), ToColor(String.Join(",", sParts, nHalf, nHalf)))
        End Function

        Private Shared Function ToColor(ByVal sColor As String) As Color
            Return CType(New ColorConverter().ConvertFromInvariantString(sColor.Trim()), Color)
        End Function

    End Class

    ''' <summary>
    ''' Which corners of an XPPanel's caption bar are rounded. The designers spell one look many ways: names
    ''' that name corners round those corners, the rest share the designers' usual value, Top.
    ''' </summary>
    <Flags>
    Public Enum CornerType
        RightAngle = 0
        TopLeft = 1
        TopRight = 2
        BottomRight = 8
        DownRight = BottomRight
        Top = TopLeft Or TopRight
        TopLeftandTopRight = Top
        Top_Only = Top
        Rounded = 15
        Tapered = Top
        Material = Top
        PopUp = Top
        ControlBox = Top
        Custom = Top
    End Enum

    ''' <summary>How an ItemLayoutPanel paints its background; the designers' spellings share four meanings.</summary>
    Public Enum BackgroundStyle
        ' PanelGradient from top to bottom
        Normal = 0
        [Default] = 0
        XpBase = 0
        Style1 = 0
        PanelType = 0
        Panel = 0
        Tab = 0
        Custom = 0
        ' PanelGradient from left to right
        HorizontalCaption = 1
        ' PanelGradient.Start alone
        Flat = 2
        Plain = 2
        Fill = 2
        Color = 2
        ' BackColor alone (what lies behind shows through a Transparent one)
        Transparent = 3
        None = 3
        Clear = 3
        Alpha = 3
        ControlBackground = 3
    End Enum

End Namespace
