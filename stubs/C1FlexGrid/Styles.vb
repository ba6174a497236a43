' Stands in for ComponentOne FlexGrid for WinForms, written from this program's callers:
' cell styles, and the style strings the designers write ("Name{Key:Value;...}" separated by tabs).
Imports System.ComponentModel

Namespace C1.Win.C1FlexGrid

    Public Class CellBorder
        Friend StyleValue As BorderStyleEnum?   ' Nothing: taken from the style underneath
        Friend Color As Color = Color.Empty

        Public Property Style As BorderStyleEnum
            Get
                Return StyleValue.GetValueOrDefault(BorderStyleEnum.Flat)
            End Get
            Set(ByVal value As BorderStyleEnum)
                StyleValue = value
            End Set
        End Property
    End Class

    ' A style sets only what its owner gave it (an empty colour, no font, General alignment leave
    ' the attribute to the style underneath); the grid lays styles over each other to draw a cell.
    Public Class CellStyle
        Private ReadOnly _name As String
        Private ReadOnly _border As New CellBorder
        Friend WrapValue As Boolean?

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property TextAlign As TextAlignEnum

        Public Property WordWrap As Boolean
            Get
                Return WrapValue.GetValueOrDefault()
            End Get
            Set(ByVal value As Boolean)
                WrapValue = value
            End Set
        End Property

        Public ReadOnly Property Border As CellBorder
            Get
                Return _border
            End Get
        End Property

        ' Lays the attributes that s sets over this style.
        Friend Sub Merge(ByVal s As CellStyle)
            If s Is Nothing Then Return
            If Not s.BackColor.IsEmpty Then BackColor = s.BackColor
            If Not s.ForeColor.IsEmpty Then ForeColor = s.ForeColor
            If s.Font IsNot Nothing Then Font = s.Font
            If s.TextAlign <> TextAlignEnum.General Then TextAlign = s.TextAlign
            If s.WrapValue.HasValue Then WrapValue = s.WrapValue
            If s.Border.StyleValue.HasValue Then _border.StyleValue = s.Border.StyleValue
            If Not s.Border.Color.IsEmpty Then _border.Color = s.Border.Color
        End Sub

        ' Reads "BackColor:Control;Font:Microsoft Sans Serif, 12pt;Border:Flat,1,ControlDark,Both;".
        ' What this stand-in cannot read is left unset.
        Friend Sub Parse(ByVal body As String)
            For Each part As String In body.Split(";"c)
                Dim k As Integer = part.IndexOf(":"c)
                If k < 0 Then Continue For
                Dim v As String = part.Substring(k + 1).Trim()
                Try
                    Select Case part.Substring(0, k).Trim()
                        Case "BackColor" : BackColor = ParseColor(v)
                        Case "ForeColor" : ForeColor = ParseColor(v)
                        Case "Font" : Font = CType(New FontConverter().ConvertFromInvariantString(v), Font)
                        Case "TextAlign" : TextAlign = CType([Enum].Parse(GetType(TextAlignEnum), v), TextAlignEnum)
                        Case "WordWrap" : WrapValue = Boolean.Parse(v)
                        Case "Border"
                            ' Only the style and the colour of a Border value are kept; the width
                            ' and direction parts are passed over, and this stub's CellBorder has
                            ' no Width or Direction, unlike C1FlexGrid's.
                            Dim a() As String = v.Split(","c)
                            If a.Length > 2 Then _border.Color = ParseColor(a(2))
                            _border.StyleValue = CType([Enum].Parse(GetType(BorderStyleEnum), a(0).Trim()), BorderStyleEnum)
                    End Select
                Catch ex As Exception
                End Try
            Next
        End Sub

        Private Shared Function ParseColor(ByVal v As String) As Color
            Return CType(New ColorConverter().ConvertFromInvariantString(v), Color)
        End Function
    End Class

    Public Class CellStyleCollection
        Private ReadOnly _styles As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New()
            ' Only five built-in styles are made, so Item gives Nothing for names such as Focus,
            ' Editor or Frozen, which C1FlexGrid's style collection always holds.
            Add("Normal")
            Add("Fixed").BackColor = SystemColors.Control
            Add("Highlight").BackColor = SystemColors.Highlight
            Item("Highlight").ForeColor = SystemColors.HighlightText
            Add("EmptyArea").BackColor = SystemColors.AppWorkspace
            Add("Alternate")
        End Sub

        Public Sub New(ByVal styleInfo As String)
            Me.New()
            Parse(styleInfo)
        End Sub

        Friend Sub Parse(ByVal info As String)
            If info Is Nothing Then Return
            For Each entry As String In info.Split(ChrW(9))
                Dim b As Integer = entry.IndexOf("{"c)
                Dim e As Integer = entry.LastIndexOf("}"c)
                If b <= 0 OrElse e < b Then Continue For
                Add(entry.Substring(0, b).Trim()).Parse(entry.Substring(b + 1, e - b - 1))
            Next
        End Sub

        ' Adding a name that is already there gives back the style already there.
        Public Function Add(ByVal name As String) As CellStyle
            Dim s As CellStyle = Nothing
            If Not _styles.TryGetValue(name, s) Then
                s = New CellStyle(name)
                _styles(name) = s
            End If
            Return s
        End Function

        ' Nothing when no style has that name.
        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                Dim s As CellStyle = Nothing
                If name IsNot Nothing Then _styles.TryGetValue(name, s)
                Return s
            End Get
        End Property

        Public ReadOnly Property Normal As CellStyle
            Get
                Return Item("Normal")
            End Get
        End Property

        Public ReadOnly Property Fixed As CellStyle
            Get
                Return Item("Fixed")
            End Get
        End Property

        Public ReadOnly Property EmptyArea As CellStyle
            Get
                Return Item("EmptyArea")
            End Get
        End Property

        Public ReadOnly Property Alternate As CellStyle
            Get
                Return Item("Alternate")
            End Get
        End Property
    End Class

End Namespace
