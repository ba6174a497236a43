' Stands in for ComponentOne FlexGrid for WinForms, written from this program's callers:
' the enums and event arguments the screens use.
Namespace C1.Win.C1FlexGrid

    Public Enum AllowMergingEnum
        None
        Spill
        FixedOnly
        Custom
    End Enum

    Public Enum AllowSortingEnum
        None
    End Enum

    Public Enum AllowDraggingEnum
        None
        Rows
    End Enum

    Public Enum DragModeEnum
        Automatic
    End Enum

    Public Enum DropModeEnum
        Manual
        Automatic
    End Enum

    Public Enum DrawModeEnum
        Normal
        OwnerDraw
    End Enum

    Public Enum SelectionModeEnum
        Row
        ListBox
    End Enum

    Public Enum HighLightEnum
        Always
        Never
    End Enum

    Public Enum BorderStyleEnum
        None
        Flat
    End Enum

    ' General leaves the alignment to the style below; the rest are what ColumnInfo and StyleInfo strings carry.
    Public Enum TextAlignEnum
        General
        LeftTop
        LeftCenter
        LeftBottom
        CenterTop
        CenterCenter
        CenterBottom
        RightTop
        RightCenter
        RightBottom
    End Enum

    Public Enum CheckEnum
        Unchecked
        Checked
    End Enum

    <Flags()> Public Enum TreeStyleFlags
        Lines = 1
        Symbols = 2
        Leaf = 4
        Complete = Lines Or Symbols
        SimpleLeaf = Symbols Or Leaf
        CompleteLeaf = Complete Or Leaf
    End Enum

    Public Enum SortFlags
        Ascending
    End Enum

    <Flags()> Public Enum DrawCellFlags
        Background = 1
        Border = 2
    End Enum

    Public Class RowColEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As Integer, ByVal col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Col As Integer
        Public Property Cancel As Boolean
    End Class

    Public Class BeforeMouseDownEventArgs
        Inherits MouseEventArgs

        Public Sub New(ByVal e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        End Sub
    End Class

    Public Class OwnerDrawCellEventArgs
        Inherits EventArgs

        Private ReadOnly _grid As C1FlexGrid

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal g As Graphics, ByVal row As Integer, ByVal col As Integer, ByVal style As CellStyle, ByVal bounds As Rectangle)
            _grid = grid
            Graphics = g
            Me.Row = row
            Me.Col = col
            Me.Style = style
            Me.Bounds = bounds
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Col As Integer
        Public ReadOnly Property Bounds As Rectangle
        ' A copy made for this cell, so changing it changes only this drawing.
        Public Property Style As CellStyle
        Public Property Handled As Boolean

        ' Draws the named parts of the cell the way the grid would.
        Public Sub DrawCell(ByVal flags As DrawCellFlags)
            _grid.PaintCell(Graphics, Row, Col, Bounds, Style, (flags And DrawCellFlags.Background) <> 0, (flags And DrawCellFlags.Border) <> 0, False)
        End Sub
    End Class

End Namespace
