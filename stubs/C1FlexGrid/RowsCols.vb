' Stands in for ComponentOne FlexGrid for WinForms, written from this program's callers:
' rows, columns, tree nodes and cell ranges.
Namespace C1.Win.C1FlexGrid

    ' What rows share with columns in the grid: the caller's own data.
    Public MustInherit Class RowCol
        Public Property UserData As Object
    End Class

    Public Class Row
        Inherits RowCol

        Friend ReadOnly Grid As C1FlexGrid
        Friend ReadOnly Data As New List(Of Object)
        Friend Checks As Dictionary(Of Integer, CheckEnum)
        Friend Idx As Integer
        Friend Lvl As Integer
        Friend IsCollapsed As Boolean
        Friend Sel As Boolean
        Private _node As Node
        Private _isNode As Boolean
        Private _height As Integer = -1
        Private _style As CellStyle

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal cols As Integer)
            Me.Grid = grid
            Data.AddRange(New Object(cols - 1) {})
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return Idx
            End Get
        End Property

        Public Property Height As Integer
            Get
                ' An unset height reads back here as the grid's default row height, whereas in
                ' C1FlexGrid the getter gives -1 for such a row and HeightDisplay gives the height
                ' drawn.
                Return If(_height < 0, Grid.Rows.DefaultSize, _height)
            End Get
            Set(ByVal value As Integer)
                _height = value
                Grid.Changed()
            End Set
        End Property

        ' Nothing until a style is given.
        Public Property Style As CellStyle
            Get
                Return _style
            End Get
            Set(ByVal value As CellStyle)
                _style = value
                Grid.Changed()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return Sel
            End Get
            Set(ByVal value As Boolean)
                Sel = value
                Grid.Changed()
            End Set
        End Property

        Public Property AllowMerging As Boolean

        Public Property IsNode As Boolean
            Get
                Return _isNode
            End Get
            Set(ByVal value As Boolean)
                _isNode = value
                Grid.Changed()
            End Set
        End Property

        ' Nothing unless the row is a node.
        Public ReadOnly Property Node As Node
            Get
                If Not _isNode Then Return Nothing
                If _node Is Nothing Then _node = New Node(Me)
                Return _node
            End Get
        End Property

        Default Public Property Item(ByVal col As Integer) As Object
            Get
                Return Grid(Idx, col)
            End Get
            Set(ByVal value As Object)
                Grid(Idx, col) = value
            End Set
        End Property

        Default Public Property Item(ByVal colName As String) As Object
            Get
                Return Grid(Idx, colName)
            End Get
            Set(ByVal value As Object)
                Grid(Idx, colName) = value
            End Set
        End Property

        Public Sub Move(ByVal index As Integer)
            Grid.Rows.MoveRow(Me, index)
        End Sub
    End Class

    Public Class RowCollection
        Implements IEnumerable

        Private ReadOnly _grid As C1FlexGrid
        Friend ReadOnly List As New List(Of Row)
        Private _fixed As Integer = 1
        Private _defaultSize As Integer = -1   ' below 0: the height of the grid's font and a margin

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public Property Count As Integer
            Get
                Return List.Count
            End Get
            Set(ByVal value As Integer)
                While List.Count < value
                    Add()
                End While
                If value < List.Count Then RemoveRange(value, List.Count - value)
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(ByVal value As Integer)
                _fixed = value
                If Count < value Then Count = value
                _grid.Changed()
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return If(_defaultSize < 0, _grid.Font.Height + 4, _defaultSize)
            End Get
            Set(ByVal value As Integer)
                _defaultSize = value
                _grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return List(index)
            End Get
        End Property

        Public Function Add() As Row
            Return Insert(List.Count)
        End Function

        Public Function Insert(ByVal index As Integer) As Row
            Dim r As New Row(_grid, _grid.Cols.Count)
            List.Insert(index, r)
            Renumber(index)
            _grid.RowsMoved(index, 1)
            Return r
        End Function

        Public Sub Remove(ByVal index As Integer)
            RemoveRange(index, 1)
        End Sub

        Public Sub Remove(ByVal row As Row)
            RemoveRange(row.Idx, 1)
        End Sub

        Public Sub RemoveRange(ByVal index As Integer, ByVal count As Integer)
            If count <= 0 Then Return
            List.RemoveRange(index, count)
            Renumber(index)
            _grid.RowsMoved(index, -count)
        End Sub

        Friend Sub MoveRow(ByVal r As Row, ByVal index As Integer)
            List.RemoveAt(r.Idx)
            List.Insert(index, r)
            Renumber(0)
            _grid.Changed()
        End Sub

        Friend Sub Renumber(ByVal from As Integer)
            For i As Integer = from To List.Count - 1
                List(i).Idx = i
            Next
        End Sub

        ' Walks a copy, so a loop may remove the row it is on.
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Column
        Friend ReadOnly Grid As C1FlexGrid
        ' Set from ColumnInfo; a width below 0 takes the grid's default column width.
        Friend WidthValue As Integer = -1
        ''' <summary>
        ''' Visible, DataType, AllowEditing, ComboList, TextAlign and the width are Friend in this
        ''' stub, so code outside the assembly can neither read nor set them, whereas C1FlexGrid's
        ''' Column has them as public properties.
        ''' </summary>
        Friend Visible As Boolean = True
        Friend DataType As Type
        Friend AllowEditing As Boolean = True
        Friend ComboList As String
        Friend TextAlign As TextAlignEnum

        Friend Sub New(ByVal grid As C1FlexGrid)
            Me.Grid = grid
        End Sub

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property AllowMerging As Boolean

        Friend ReadOnly Property Width As Integer
            Get
                Return If(WidthValue < 0, Grid.Cols.DefaultWidth, WidthValue)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Unlike C1FlexGrid's column collection, this one has no enumerator, so a For Each over Cols
    ''' does not compile against it.
    ''' </summary>
    Public Class ColumnCollection
        Private ReadOnly _grid As C1FlexGrid
        Friend ReadOnly List As New List(Of Column)
        Private _fixed As Integer = 1
        Private _frozen As Integer
        Friend DefaultWidth As Integer = 75

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public Property Count As Integer
            Get
                Return List.Count
            End Get
            Set(ByVal value As Integer)
                While List.Count < value
                    List.Add(New Column(_grid))
                End While
                If value < List.Count Then List.RemoveRange(value, List.Count - value)
                For Each r As Row In _grid.Rows.List
                    If r.Data.Count > value Then r.Data.RemoveRange(value, r.Data.Count - value)
                    While r.Data.Count < value
                        r.Data.Add(Nothing)
                    End While
                Next
                _grid.Changed()
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(ByVal value As Integer)
                _fixed = value
                _grid.Changed()
            End Set
        End Property

        ' Columns after the fixed ones that stay in view when the grid scrolls sideways.
        Public Property Frozen As Integer
            Get
                Return _frozen
            End Get
            Set(ByVal value As Integer)
                _frozen = value
                _grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return List(index)
            End Get
        End Property

        Friend Function IndexOf(ByVal name As String) As Integer
            Return List.FindIndex(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    ' A node is a row with IsNode set; its place in the tree comes from its level and the rows
    ' around it: its parent is the nearest row above with a lower level.
    Public Class Node
        Private ReadOnly _row As Row

        Friend Sub New(ByVal row As Row)
            _row = row
        End Sub

        Public ReadOnly Property Row As Row
            Get
                Return _row
            End Get
        End Property

        Public Property Level As Integer
            Get
                Return _row.Lvl
            End Get
            Set(ByVal value As Integer)
                _row.Lvl = value
                _row.Grid.Changed()
            End Set
        End Property

        ' A collapsed node hides the rows below it that are deeper than it.
        Public Property Collapsed As Boolean
            Get
                Return _row.IsCollapsed
            End Get
            Set(ByVal value As Boolean)
                _row.IsCollapsed = value
                _row.Grid.Changed()
            End Set
        End Property

        ' The check box in the tree column of the node's row.
        Public Property Checked As CheckEnum
            Get
                Return _row.Grid.GetCellCheck(_row.Idx, Math.Max(0, _row.Grid.Tree.Column))
            End Get
            Set(ByVal value As CheckEnum)
                _row.Grid.SetCellCheck(_row.Idx, Math.Max(0, _row.Grid.Tree.Column), value)
            End Set
        End Property

        Public ReadOnly Property Parent As Node
            Get
                Dim rows As RowCollection = _row.Grid.Rows
                For i As Integer = _row.Idx - 1 To rows.Fixed Step -1
                    If rows(i).IsNode AndAlso rows(i).Lvl < _row.Lvl Then Return rows(i).Node
                Next
                Return Nothing
            End Get
        End Property

        ' The direct children: node rows below, before the next row at this level or higher, with
        ' no shallower node between them and this one.
        Public ReadOnly Property Nodes As Node()
            Get
                Dim kids As New List(Of Node)
                Dim rows As RowCollection = _row.Grid.Rows
                Dim least As Integer = Integer.MaxValue
                For i As Integer = _row.Idx + 1 To rows.Count - 1
                    Dim r As Row = rows(i)
                    If Not r.IsNode Then Continue For
                    If r.Lvl <= _row.Lvl Then Exit For
                    If r.Lvl <= least Then
                        kids.Add(r.Node)
                        least = r.Lvl
                    End If
                Next
                Return kids.ToArray()
            End Get
        End Property
    End Class

    Public Class GridTree
        Private ReadOnly _grid As C1FlexGrid
        Private _column As Integer = -1
        Friend Const Indent As Integer = 16

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        ' The column that shows the tree; -1 shows none.
        Public Property Column As Integer
            Get
                Return _column
            End Get
            Set(ByVal value As Integer)
                _column = value
                _grid.Changed()
            End Set
        End Property

        Public Property Style As TreeStyleFlags = TreeStyleFlags.Complete
        Public Property LineColor As Color = Color.DarkGray

        ' Opens the nodes above the given level and closes those at or below it.
        Public Sub Show(ByVal level As Integer)
            For Each r As Row In _grid.Rows.List
                If r.IsNode Then r.IsCollapsed = r.Lvl >= level
            Next
            _grid.Changed()
        End Sub
    End Class

    Public Class CellRange
        Private ReadOnly _grid As C1FlexGrid
        Friend ReadOnly TopRow, LeftCol, BottomRow, RightCol As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer)
            _grid = grid
            TopRow = Math.Min(r1, r2)
            BottomRow = Math.Max(r1, r2)
            LeftCol = Math.Min(c1, c2)
            RightCol = Math.Max(c1, c2)
        End Sub

        ' Reads the top-left cell; writes every cell of the range.
        Public Property Data As Object
            Get
                Return _grid(TopRow, LeftCol)
            End Get
            Set(ByVal value As Object)
                For r As Integer = TopRow To BottomRow
                    For c As Integer = LeftCol To RightCol
                        _grid(r, c) = value
                    Next
                Next
            End Set
        End Property

        Friend Function Contains(ByVal r As Integer, ByVal c As Integer) As Boolean
            Return r >= TopRow AndAlso r <= BottomRow AndAlso c >= LeftCol AndAlso c <= RightCol
        End Function
    End Class

End Namespace
