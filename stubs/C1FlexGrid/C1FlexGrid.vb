' Stands in for ComponentOne FlexGrid for WinForms, written from this program's callers:
' the grid control. It holds rows and columns of cell values, draws them with their styles,
' tree nodes and check boxes, edits cells (text box, check box, combo list) and raises the
' events the screens handle.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace C1.Win.C1FlexGrid

    Public Class C1FlexGrid
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _cols As ColumnCollection
        Private ReadOnly _rows As RowCollection
        Private ReadOnly _tree As GridTree
        Private ReadOnly _merged As New List(Of CellRange)
        Private ReadOnly _vbar As New VScrollBar()
        Private ReadOnly _hbar As New HScrollBar()
        Private _styles As New CellStyleCollection()
        Private _columnInfo, _styleInfo As String
        Private _row As Integer = -1
        Private _col As Integer = -1
        Private _mouseRow As Integer = -1
        Private _mouseCol As Integer = -1

        ' Layout, in content coordinates; fixed rows and columns do not scroll.
        Private _colX(), _colW(), _rowY(), _rowH() As Integer
        Private _fixedW, _fixedH, _totalW, _totalH, _viewW, _viewH, _scrollX, _scrollY As Integer

        ' Editing.
        Private _editor As Control
        Private _text As TextBox
        Private _combo As ComboBox
        Private _editRow, _editCol As Integer
        Private _finishing As Boolean

        ' The press that a mouse-up completes.
        Private _downRow, _downCol As Integer
        Private _dragRow As Integer = -1
        Private _downWasCurrent, _downOnCheck, _downOnSymbol, _skipClick As Boolean

        Public Event BeforeEdit As EventHandler(Of RowColEventArgs)
        Public Event AfterEdit As EventHandler(Of RowColEventArgs)
        Public Event ComboCloseUp As EventHandler(Of RowColEventArgs)
        Public Event CellChecked As EventHandler(Of RowColEventArgs)
        Public Event RowColChange As EventHandler
        Public Event BeforeMouseDown As EventHandler(Of BeforeMouseDownEventArgs)
        Public Event OwnerDrawCell As EventHandler(Of OwnerDrawCellEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            _cols = New ColumnCollection(Me)
            _rows = New RowCollection(Me)
            _tree = New GridTree(Me)
            _cols.Count = 10
            _rows.Count = 50
            BackColor = SystemColors.Window
            For Each bar As ScrollBar In New ScrollBar() {_vbar, _hbar}
                bar.Visible = False
                bar.TabStop = False
                AddHandler bar.Scroll, Sub(s, e) ScrollTo(_hbar.Value, _vbar.Value)
                Controls.Add(bar)
            Next
        End Sub

#Region " Properties "

        Public Property AllowEditing As Boolean = True
        Public Property AllowMerging As AllowMergingEnum
        ''' <summary>
        ''' AllowSorting is only stored here: clicking a column header never sorts the rows in this
        ''' stub, unlike ComponentOne, where a header click sorts on that column when sorting is
        ''' allowed.
        ''' </summary>
        Public Property AllowSorting As AllowSortingEnum
        ' Rows: a row is moved by dragging its cell in a fixed column onto another row.
        Public Property AllowDragging As AllowDraggingEnum
        Public Property DragMode As DragModeEnum
        Public Property DropMode As DropModeEnum
        ' OwnerDraw raises OwnerDrawCell for every cell drawn.
        Public Property DrawMode As DrawModeEnum
        ' ListBox lets Ctrl+click pick several rows.
        Public Property SelectionMode As SelectionModeEnum
        Public Property HighLight As HighLightEnum
        Public Property ExtendLastCol As Boolean
        Public Property ScrollBars As System.Windows.Forms.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Public Property AutoResize As Boolean
        ' "a|b|c": the next edit uses a combo with these items (a leading "|" lets the user type
        ' as well); empty leaves it to the column's list, or a text box.
        Public Property ComboList As String

        Public ReadOnly Property Rows As RowCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property Cols As ColumnCollection
            Get
                Return _cols
            End Get
        End Property

        Public ReadOnly Property Tree As GridTree
            Get
                Return _tree
            End Get
        End Property

        ' Cells merged when AllowMerging is Custom.
        Public ReadOnly Property MergedRanges As List(Of CellRange)
            Get
                Return _merged
            End Get
        End Property

        Public Property Styles As CellStyleCollection
            Get
                Return _styles
            End Get
            Set(ByVal value As CellStyleCollection)
                _styles = value
                Changed()
            End Set
        End Property

        Public Property StyleInfo As String
            Get
                Return _styleInfo
            End Get
            Set(ByVal value As String)
                _styleInfo = value
                _styles.Parse(value)
                Changed()
            End Set
        End Property

        ' "count,fixed columns,...,default width,Columns:0{Name:"a";Caption:"A";Width:40;...}<tab>1{...}<tab>"
        Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(ByVal value As String)
                _columnInfo = value
                If String.IsNullOrEmpty(value) Then Return
                Dim at As Integer = value.IndexOf("Columns:", StringComparison.Ordinal)
                Dim head() As String = If(at < 0, value, value.Substring(0, at)).Split(","c)
                Dim n As Integer
                If Integer.TryParse(head(0), n) Then
                    _cols.List.Clear()
                    _cols.Count = n
                End If
                If head.Length > 1 AndAlso Integer.TryParse(head(1), n) Then _cols.Fixed = n
                If head.Length > 5 AndAlso Integer.TryParse(head(5), n) AndAlso n > 0 Then _cols.DefaultWidth = n
                If at >= 0 Then ReadColumns(value.Substring(at + 8))
                Changed()
            End Set
        End Property

        Public Property Row As Integer
            Get
                Return _row
            End Get
            Set(ByVal value As Integer)
                SelectCell(value, _col, False)
            End Set
        End Property

        Public Property Col As Integer
            Get
                Return _col
            End Get
            Set(ByVal value As Integer)
                SelectCell(_row, value, False)
            End Set
        End Property

        ' The cell under the mouse; -1 outside the cells.
        Public ReadOnly Property MouseRow As Integer
            Get
                Return _mouseRow
            End Get
        End Property

        Public ReadOnly Property MouseCol As Integer
            Get
                Return _mouseCol
            End Get
        End Property

        ' The text box or combo box of the edit in progress; Nothing when not editing.
        Public ReadOnly Property Editor As Control
            Get
                Return _editor
            End Get
        End Property

#End Region

#Region " Data "

        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Return _rows(row).Data(col)
            End Get
            Set(ByVal value As Object)
                ' A value is stored as the column's data type when it converts; empty text in a
                ' non-text column is stored as Nothing.
                Dim t As Type = _cols(col).DataType
                If t IsNot Nothing AndAlso row >= _rows.Fixed AndAlso value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Not t.IsInstanceOfType(value) Then
                    If TypeOf value Is String AndAlso CStr(value) = "" Then
                        value = Nothing
                    Else
                        Try
                            value = Convert.ChangeType(value, t, CultureInfo.CurrentCulture)
                        Catch ex As Exception
                        End Try
                    End If
                End If
                _rows(row).Data(col) = value
                Changed()
            End Set
        End Property

        Default Public Property Item(ByVal row As Integer, ByVal colName As String) As Object
            Get
                Return Me(row, ColIndex(colName))
            End Get
            Set(ByVal value As Object)
                Me(row, ColIndex(colName)) = value
            End Set
        End Property

        ' The cell as text; the first fixed row shows the column caption when it holds nothing.
        Public Function GetDataDisplay(ByVal row As Integer, ByVal col As Integer) As String
            Dim v As Object = _rows(row).Data(col)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return If(row = 0 AndAlso _rows.Fixed > 0, _cols(col).Caption, "")
            Return v.ToString()
        End Function

        Public Function GetCellRange(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer) As CellRange
            Return New CellRange(Me, row1, col1, row2, col2)
        End Function

        ' Adds a row holding the tab-separated values of item, from the first column on.
        Public Sub AddItem(ByVal item As String)
            Dim r As Row = _rows.Add()
            Dim parts() As String = If(item, "").Split(ChrW(9))
            For c As Integer = 0 To Math.Min(parts.Length, _cols.Count) - 1
                Me(r.Idx, c) = parts(c)
            Next
        End Sub

        Public Sub SetCellCheck(ByVal row As Integer, ByVal col As Integer, ByVal check As CheckEnum)
            Dim r As Row = _rows(row)
            If r.Checks Is Nothing Then r.Checks = New Dictionary(Of Integer, CheckEnum)
            r.Checks(col) = check
            Changed()
        End Sub

        Friend Function GetCellCheck(ByVal row As Integer, ByVal col As Integer) As CheckEnum
            Dim v As CheckEnum = CheckEnum.Unchecked
            If _rows(row).Checks IsNot Nothing Then _rows(row).Checks.TryGetValue(col, v)
            Return v
        End Function

        Private Function HasCheck(ByVal row As Integer, ByVal col As Integer) As Boolean
            Return _rows(row).Checks IsNot Nothing AndAlso _rows(row).Checks.ContainsKey(col)
        End Function

        Private Function IsBoolCol(ByVal col As Integer) As Boolean
            Return _cols(col).DataType Is GetType(Boolean)
        End Function

        Private Shared Function IsTrue(ByVal v As Object) As Boolean
            Try
                Return v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso CBool(v)
            Catch ex As Exception
                Return False
            End Try
        End Function

        Private Function ColIndex(ByVal name As String) As Integer
            Dim i As Integer = _cols.IndexOf(name)
            If i < 0 Then Throw New ArgumentException("The grid has no column named '" & name & "'.", "colName")
            Return i
        End Function

        ' Sorts the rows below the fixed ones on the columns from col1 to col2, in that order;
        ' rows that compare equal keep their order.
        Public Sub Sort(ByVal flags As SortFlags, ByVal col1 As Integer, ByVal col2 As Integer)
            ' flags is ignored here, so the rows always come out in ascending order, unlike
            ' ComponentOne, which honours SortFlags such as Descending.
            FinishEditing(True)
            Dim keys As New List(Of Integer)
            For c As Integer = col1 To col2 Step If(col2 >= col1, 1, -1)
                keys.Add(c)
            Next
            Dim current As Row = If(_row >= 0 AndAlso _row < _rows.Count, _rows(_row), Nothing)
            Dim first As Integer = Math.Min(_rows.Fixed, _rows.Count)
            Dim body As List(Of Row) = _rows.List.GetRange(first, _rows.Count - first)
            Dim cmp As Comparer(Of Row) = Comparer(Of Row).Create(
                Function(a, b)
                    For Each c As Integer In keys
                        Dim n As Integer = CompareValues(a.Data(c), b.Data(c))
                        If n <> 0 Then Return n
                    Next
                    Return 0
                End Function)
            Dim sorted As List(Of Row) = body.OrderBy(Function(r) r, cmp).ToList()
            _rows.List.RemoveRange(first, body.Count)
            _rows.List.AddRange(sorted)
            _rows.Renumber(first)
            If current IsNot Nothing Then _row = current.Idx
            Changed()
        End Sub

        ' Empty first, then numbers by value, then text without regard to case.
        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim na As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim nb As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If na OrElse nb Then Return If(na, If(nb, 0, -1), 1)
            Dim da, db As Double
            If AsNumber(a, da) AndAlso AsNumber(b, db) Then Return da.CompareTo(db)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Shared Function AsNumber(ByVal v As Object, ByRef d As Double) As Boolean
            If TypeOf v Is String Then Return Double.TryParse(CStr(v), d)
            If TypeOf v Is Boolean OrElse TypeOf v Is Date Then Return False
            Try
                d = Convert.ToDouble(v, CultureInfo.InvariantCulture)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ' Reads "0{Name:"a";Caption:"A";Width:40;DataType:System.Boolean;...}<tab>1{...}".
        Private Sub ReadColumns(ByVal s As String)
            Dim i As Integer = 0
            While i < s.Length
                Dim b As Integer = s.IndexOf("{"c, i)
                If b < 0 Then Exit While
                Dim index As Integer
                Dim ok As Boolean = Integer.TryParse(s.Substring(i, b - i).Trim(ChrW(9), " "c), index)
                Dim e As Integer = b + 1
                Dim quoted As Boolean = False
                While e < s.Length AndAlso (quoted OrElse s(e) <> "}"c)
                    If s(e) = """"c Then quoted = Not quoted
                    e += 1
                End While
                If ok AndAlso index >= 0 AndAlso index < _cols.Count Then ReadColumn(_cols(index), s.Substring(b + 1, e - b - 1))
                i = e + 1
            End While
        End Sub

        Private Shared Sub ReadColumn(ByVal col As Column, ByVal body As String)
            Dim parts As New List(Of String)
            Dim start As Integer = 0
            Dim quoted As Boolean = False
            For i As Integer = 0 To body.Length
                If i = body.Length OrElse (body(i) = ";"c AndAlso Not quoted) Then
                    parts.Add(body.Substring(start, i - start))
                    start = i + 1
                ElseIf body(i) = """"c Then
                    quoted = Not quoted
                End If
            Next
            For Each part As String In parts
                Dim k As Integer = part.IndexOf(":"c)
                If k < 0 Then Continue For
                Dim v As String = part.Substring(k + 1).Trim().Trim(""""c)
                Dim yes As Boolean = Not v.Equals("False", StringComparison.OrdinalIgnoreCase)
                ' Only these keys are read. Any other column setting in the string is skipped in
                ' this stub, while ComponentOne applies every setting its ColumnInfo holds.
                Select Case part.Substring(0, k).Trim()
                    Case "Name" : col.Name = v
                    Case "Caption" : col.Caption = v
                    Case "Width" : Integer.TryParse(v, col.WidthValue)
                    Case "Visible" : col.Visible = yes
                    Case "AllowEditing" : col.AllowEditing = yes
                    Case "AllowMerging" : col.AllowMerging = yes
                    Case "DataType" : col.DataType = Type.GetType(v, False, True)
                    Case "ComboList" : col.ComboList = v
                    Case "TextAlign" : [Enum].TryParse(v, col.TextAlign)
                End Select
            Next
        End Sub

        ' Keeps the current row on the same row when rows are inserted (delta > 0) or removed.
        Friend Sub RowsMoved(ByVal index As Integer, ByVal delta As Integer)
            If delta < 0 Then FinishEditing(False)
            If _row >= index Then _row = If(delta > 0 OrElse _row >= index - delta, _row + delta, index)
            If _row >= _rows.Count Then _row = _rows.Count - 1
            If _row < _rows.Fixed AndAlso delta < 0 Then _row = -1
            Changed()
        End Sub

        Friend Sub Changed()
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Changed()
        End Sub

#End Region

#Region " Selection and layout "

        Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer)
            SelectCell(row, col, False)
        End Sub

        ' Makes (r, c) the current cell and its row the selected one; toggle (Ctrl+click in
        ' ListBox mode) flips the row's selection and keeps the others.
        Private Sub SelectCell(ByVal r As Integer, ByVal c As Integer, ByVal toggle As Boolean)
            r = Math.Min(r, _rows.Count - 1)
            c = Math.Min(c, _cols.Count - 1)
            Dim changed As Boolean = r <> _row OrElse c <> _col
            If changed Then FinishEditing(True)
            If r >= _rows.Fixed Then
                If toggle AndAlso SelectionMode = SelectionModeEnum.ListBox Then
                    _rows(r).Sel = Not _rows(r).Sel
                Else
                    For Each x As Row In _rows.List
                        x.Sel = False
                    Next
                    _rows(r).Sel = True
                End If
            End If
            _row = r
            _col = c
            Invalidate()
            If changed Then RaiseEvent RowColChange(Me, EventArgs.Empty)
        End Sub

        Private ReadOnly Property FixedX As Integer
            Get
                Return Math.Min(_cols.Count, _cols.Fixed + _cols.Frozen)
            End Get
        End Property

        ' Rows under a collapsed node are hidden.
        Private Function HiddenRows() As Boolean()
            Dim hidden(_rows.Count - 1) As Boolean
            Dim lvl As Integer = -1
            For r As Integer = _rows.Fixed To _rows.Count - 1
                Dim row As Row = _rows(r)
                Dim mine As Integer = If(row.IsNode, row.Lvl, Integer.MaxValue)
                If lvl >= 0 AndAlso mine > lvl Then
                    hidden(r) = True
                Else
                    lvl = If(row.IsNode AndAlso row.IsCollapsed, mine, -1)
                End If
            Next
            Return hidden
        End Function

        Private Sub CalcLayout()
            Dim nc As Integer = _cols.Count, nr As Integer = _rows.Count
            ReDim _colX(nc - 1), _colW(nc - 1), _rowY(nr - 1), _rowH(nr - 1)
            _totalW = 0
            _fixedW = 0
            For c As Integer = 0 To nc - 1
                _colW(c) = If(_cols(c).Visible, Math.Max(0, _cols(c).Width), 0)
                _colX(c) = _totalW
                _totalW += _colW(c)
                If c < FixedX Then _fixedW = _totalW
            Next
            Dim hidden() As Boolean = HiddenRows()
            _totalH = 0
            _fixedH = 0
            For r As Integer = 0 To nr - 1
                _rowH(r) = If(hidden(r), 0, _rows(r).Height)
                _rowY(r) = _totalH
                _totalH += _rowH(r)
                If r < _rows.Fixed Then _fixedH = _totalH
            Next

            Dim w As Integer = ClientSize.Width, h As Integer = ClientSize.Height
            Dim allowV As Boolean = ScrollBars = System.Windows.Forms.ScrollBars.Vertical OrElse ScrollBars = System.Windows.Forms.ScrollBars.Both
            Dim allowH As Boolean = ScrollBars = System.Windows.Forms.ScrollBars.Horizontal OrElse ScrollBars = System.Windows.Forms.ScrollBars.Both
            Dim needV As Boolean = allowV AndAlso _totalH > h
            Dim needH As Boolean = allowH AndAlso _totalW > w - If(needV, _vbar.Width, 0)
            If needH AndAlso Not needV Then needV = allowV AndAlso _totalH > h - _hbar.Height
            _viewW = w - If(needV, _vbar.Width, 0)
            _viewH = h - If(needH, _hbar.Height, 0)
            If ExtendLastCol AndAlso _totalW < _viewW Then
                Dim last As Integer = Array.FindLastIndex(_colW, Function(x) x > 0)
                If last >= 0 Then
                    _colW(last) += _viewW - _totalW
                    _totalW = _viewW
                End If
            End If
            _scrollX = Math.Max(0, Math.Min(_scrollX, _totalW - _viewW))
            _scrollY = Math.Max(0, Math.Min(_scrollY, _totalH - _viewH))
            SetBar(_vbar, needV, _totalH - _fixedH, _viewH - _fixedH, _scrollY, New Rectangle(w - _vbar.Width, 0, _vbar.Width, _viewH))
            SetBar(_hbar, needH, _totalW - _fixedW, _viewW - _fixedW, _scrollX, New Rectangle(0, h - _hbar.Height, _viewW, _hbar.Height))
        End Sub

        Private Sub SetBar(ByVal bar As ScrollBar, ByVal show As Boolean, ByVal content As Integer, ByVal view As Integer, ByVal value As Integer, ByVal bounds As Rectangle)
            If show Then
                bar.Minimum = 0
                bar.Maximum = Math.Max(0, content - 1)
                bar.LargeChange = Math.Max(1, view)
                bar.SmallChange = _rows.DefaultSize
                bar.Value = Math.Max(0, Math.Min(value, content - view))
                bar.Bounds = bounds
            End If
            If bar.Visible <> show Then bar.Visible = show
        End Sub

        Private Function ScreenX(ByVal c As Integer) As Integer
            Return If(c < FixedX, _colX(c), _colX(c) - _scrollX)
        End Function

        Private Function ScreenY(ByVal r As Integer) As Integer
            Return If(r < _rows.Fixed, _rowY(r), _rowY(r) - _scrollY)
        End Function

        Private Function CellRect(ByVal r As Integer, ByVal c As Integer) As Rectangle
            Return New Rectangle(ScreenX(c), ScreenY(r), _colW(c), _rowH(r))
        End Function

        Private Function RangeRect(ByVal m As CellRange) As Rectangle
            Return Rectangle.FromLTRB(ScreenX(m.LeftCol), ScreenY(m.TopRow), ScreenX(m.RightCol) + _colW(m.RightCol), ScreenY(m.BottomRow) + _rowH(m.BottomRow))
        End Function

        Private Sub HitTest(ByVal x As Integer, ByVal y As Integer, ByRef r As Integer, ByRef c As Integer)
            r = -1
            c = -1
            If x < 0 OrElse y < 0 OrElse x >= _viewW OrElse y >= _viewH Then Return
            For i As Integer = 0 To _rows.Count - 1
                If _rowH(i) > 0 AndAlso (i < _rows.Fixed) = (y < _fixedH) AndAlso y >= ScreenY(i) AndAlso y < ScreenY(i) + _rowH(i) Then r = i : Exit For
            Next
            For i As Integer = 0 To _cols.Count - 1
                If _colW(i) > 0 AndAlso (i < FixedX) = (x < _fixedW) AndAlso x >= ScreenX(i) AndAlso x < ScreenX(i) + _colW(i) Then c = i : Exit For
            Next
            If r < 0 OrElse c < 0 Then r = -1 : c = -1
        End Sub

        ' Scrolls so the cell is in view.
        Public Sub ShowCell(ByVal row As Integer, ByVal col As Integer)
            CalcLayout()
            If row >= _rows.Fixed AndAlso row < _rows.Count AndAlso _rowH(row) > 0 Then
                If _rowY(row) - _scrollY < _fixedH Then
                    _scrollY = _rowY(row) - _fixedH
                ElseIf _rowY(row) + _rowH(row) - _scrollY > _viewH Then
                    _scrollY = _rowY(row) + _rowH(row) - _viewH
                End If
            End If
            If col >= FixedX AndAlso col < _cols.Count AndAlso _colW(col) > 0 Then
                If _colX(col) - _scrollX < _fixedW Then
                    _scrollX = _colX(col) - _fixedW
                ElseIf _colX(col) + _colW(col) - _scrollX > _viewW Then
                    _scrollX = _colX(col) + _colW(col) - _viewW
                End If
            End If
            CalcLayout()
            Invalidate()
        End Sub

        Private Sub ScrollTo(ByVal x As Integer, ByVal y As Integer)
            FinishEditing(True)
            _scrollX = x
            _scrollY = y
            Invalidate()
        End Sub

        ' Sets the height of each row below the fixed ones to its tallest text at its column's width,
        ' wrapped where the cell's style wraps; never below the default height.
        Public Sub AutoSizeRows()
            CalcLayout()
            For r As Integer = _rows.Fixed To _rows.Count - 1
                Dim h As Integer = _rows.DefaultSize
                For c As Integer = 0 To _cols.Count - 1
                    Dim t As String = GetDataDisplay(r, c)
                    If t = "" OrElse _colW(c) = 0 Then Continue For
                    Dim st As CellStyle = ResolveStyle(r, c)
                    h = Math.Max(h, TextRenderer.MeasureText(t, st.Font, New Size(Math.Max(1, _colW(c) - 4), 0), TextFlags(st)).Height + 4)
                Next
                _rows(r).Height = h
            Next
        End Sub

        ' Sets the width of a column to its widest text, no wider than the grid.
        Public Sub AutoSizeCol(ByVal col As Integer)
            Dim w As Integer = 0
            For r As Integer = 0 To _rows.Count - 1
                Dim t As String = GetDataDisplay(r, col)
                If t <> "" Then w = Math.Max(w, TextRenderer.MeasureText(t, ResolveStyle(r, col).Font).Width)
            Next
            If ClientSize.Width > 0 Then w = Math.Min(w + 6, ClientSize.Width)
            _cols(col).WidthValue = w
            Changed()
        End Sub

#End Region

#Region " Drawing "

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            CalcLayout()
            Dim g As Graphics = e.Graphics
            Using b As New SolidBrush(If(_styles.EmptyArea.BackColor.IsEmpty, SystemColors.AppWorkspace, _styles.EmptyArea.BackColor))
                g.FillRectangle(b, ClientRectangle)
            End Using
            Dim fr As Integer = Math.Min(_rows.Fixed, _rows.Count), fc As Integer = FixedX
            PaintArea(g, fr, _rows.Count - 1, fc, _cols.Count - 1, Rectangle.FromLTRB(_fixedW, _fixedH, _viewW, _viewH))
            PaintArea(g, 0, fr - 1, fc, _cols.Count - 1, Rectangle.FromLTRB(_fixedW, 0, _viewW, _fixedH))
            PaintArea(g, fr, _rows.Count - 1, 0, fc - 1, Rectangle.FromLTRB(0, _fixedH, _fixedW, _viewH))
            PaintArea(g, 0, fr - 1, 0, fc - 1, Rectangle.FromLTRB(0, 0, _fixedW, _fixedH))
            g.ResetClip()
            If Focused AndAlso _editor Is Nothing AndAlso _row >= _rows.Fixed AndAlso _col >= 0 AndAlso _rowH(_row) > 0 AndAlso _colW(_col) > 0 Then
                ControlPaint.DrawFocusRectangle(g, CellRect(_row, _col))
            End If
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintArea(ByVal g As Graphics, ByVal r1 As Integer, ByVal r2 As Integer, ByVal c1 As Integer, ByVal c2 As Integer, ByVal clip As Rectangle)
            If r2 < r1 OrElse c2 < c1 OrElse clip.Width <= 0 OrElse clip.Height <= 0 Then Return
            g.SetClip(clip)
            Dim done As New HashSet(Of Long)
            For r As Integer = r1 To r2
                If _rowH(r) = 0 OrElse ScreenY(r) + _rowH(r) <= clip.Top Then Continue For
                If ScreenY(r) >= clip.Bottom Then Exit For
                For c As Integer = c1 To c2
                    If _colW(c) = 0 OrElse ScreenX(c) + _colW(c) <= clip.Left Then Continue For
                    If ScreenX(c) >= clip.Right Then Exit For
                    Dim m As CellRange = MergedRange(r, c)
                    If m Is Nothing Then
                        DrawCell(g, r, c, CellRect(r, c))
                    ElseIf done.Add(m.TopRow * 100000L + m.LeftCol) Then
                        DrawCell(g, m.TopRow, m.LeftCol, RangeRect(m))
                    End If
                Next
            Next
        End Sub

        ' The cells drawn as one with (r, c), or Nothing.
        Private Function MergedRange(ByVal r As Integer, ByVal c As Integer) As CellRange
            Select Case AllowMerging
                Case AllowMergingEnum.Custom
                    Return _merged.FirstOrDefault(Function(m) m.Contains(r, c))
                Case AllowMergingEnum.FixedOnly
                    ' Equal neighbours merge across a fixed row whose AllowMerging is set, and
                    ' down a column whose AllowMerging is set, within the fixed rows.
                    If r >= _rows.Fixed Then Return Nothing
                    Dim t As String = GetDataDisplay(r, c)
                    If t = "" Then Return Nothing
                    Dim a As Integer = c, b As Integer = c, top As Integer = r, bottom As Integer = r
                    If _rows(r).AllowMerging Then
                        While a > 0 AndAlso GetDataDisplay(r, a - 1) = t : a -= 1 : End While
                        While b < _cols.Count - 1 AndAlso GetDataDisplay(r, b + 1) = t : b += 1 : End While
                    End If
                    If _cols(c).AllowMerging Then
                        While top > 0 AndAlso GetDataDisplay(top - 1, c) = t : top -= 1 : End While
                        While bottom < _rows.Fixed - 1 AndAlso GetDataDisplay(bottom + 1, c) = t : bottom += 1 : End While
                    End If
                    Return If(a = b AndAlso top = bottom, Nothing, New CellRange(Me, top, a, bottom, b))
                Case AllowMergingEnum.Spill
                    ' Text too wide for its cell runs on over the empty cells to its right.
                    If r < _rows.Fixed OrElse c < _cols.Fixed Then Return Nothing
                    Dim s As Integer = c
                    While s >= _cols.Fixed AndAlso GetDataDisplay(r, s) = "" AndAlso CanSpillInto(r, s)
                        s -= 1
                    End While
                    If s < _cols.Fixed OrElse (s < c AndAlso GetDataDisplay(r, s) = "") Then Return Nothing
                    Dim need As Integer = TextRenderer.MeasureText(GetDataDisplay(r, s), ResolveStyle(r, s).Font).Width + 4
                    Dim e As Integer = s, w As Integer = _colW(s)
                    While w < need AndAlso e < _cols.Count - 1 AndAlso GetDataDisplay(r, e + 1) = "" AndAlso CanSpillInto(r, e + 1)
                        e += 1
                        w += _colW(e)
                    End While
                    Return If(e = s OrElse e < c, Nothing, New CellRange(Me, r, s, r, e))
            End Select
            Return Nothing
        End Function

        Private Function CanSpillInto(ByVal r As Integer, ByVal c As Integer) As Boolean
            Return Not IsBoolCol(c) AndAlso Not HasCheck(r, c)
        End Function

        ' The look of a cell: Normal, then Fixed for fixed cells; otherwise the alternate-row
        ' style, the column's alignment, the row's style and the highlight of a selected row.
        Friend Function ResolveStyle(ByVal r As Integer, ByVal c As Integer) As CellStyle
            Dim s As New CellStyle("")
            s.BackColor = BackColor
            s.ForeColor = ForeColor
            s.Font = Font
            s.Border.Style = BorderStyleEnum.Flat
            s.Merge(_styles.Normal)
            If r < _rows.Fixed OrElse c < _cols.Fixed Then
                s.Merge(_styles.Fixed)
            Else
                If (r - _rows.Fixed) Mod 2 = 1 Then s.Merge(_styles.Alternate)
                If _cols(c).TextAlign <> TextAlignEnum.General Then s.TextAlign = _cols(c).TextAlign
                s.Merge(_rows(r).Style)
                ' Only HighLightEnum.Always highlights a selected row here. With WithFocus the
                ' stub draws no highlight, while ComponentOne highlights the selection whenever
                ' the grid has focus.
                If HighLight = HighLightEnum.Always AndAlso _rows(r).Sel Then s.Merge(_styles("Highlight"))
            End If
            Return s
        End Function

        Private Sub DrawCell(ByVal g As Graphics, ByVal r As Integer, ByVal c As Integer, ByVal rect As Rectangle)
            Dim st As CellStyle = ResolveStyle(r, c)
            If DrawMode = DrawModeEnum.OwnerDraw Then
                Dim e As New OwnerDrawCellEventArgs(Me, g, r, c, st, rect)
                RaiseEvent OwnerDrawCell(Me, e)
                If e.Handled Then Return
                st = e.Style
            End If
            PaintCell(g, r, c, rect, st, True, True, True)
        End Sub

        Friend Sub PaintCell(ByVal g As Graphics, ByVal r As Integer, ByVal c As Integer, ByVal rect As Rectangle, ByVal st As CellStyle, ByVal background As Boolean, ByVal border As Boolean, ByVal content As Boolean)
            If background Then
                Using b As New SolidBrush(st.BackColor)
                    g.FillRectangle(b, rect)
                End Using
            End If
            If content Then
                Dim row As Row = _rows(r)
                Dim left As Integer = rect.Left + 2
                If c = _tree.Column AndAlso row.IsNode AndAlso r >= _rows.Fixed Then
                    left = TreeGlyphX(row, rect.Left)
                    DrawTreeGlyphs(g, r, left, rect)
                    left += 14
                End If
                If IsBoolCol(c) AndAlso r >= _rows.Fixed Then
                    DrawCheck(g, rect.Left + (rect.Width - 13) \ 2, rect, IsTrue(row.Data(c)))
                Else
                    If HasCheck(r, c) Then
                        DrawCheck(g, left, rect, GetCellCheck(r, c) = CheckEnum.Checked)
                        left += 17
                    End If
                    Dim box As Rectangle = Rectangle.FromLTRB(left, rect.Top + 1, rect.Right - 2, rect.Bottom - 1)
                    TextRenderer.DrawText(g, GetDataDisplay(r, c), st.Font, box, st.ForeColor, TextFlags(st))
                End If
            End If
            If border AndAlso st.Border.Style <> BorderStyleEnum.None Then
                Using p As New Pen(If(st.Border.Color.IsEmpty, SystemColors.ControlDark, st.Border.Color))
                    g.DrawLine(p, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
                    g.DrawLine(p, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
                End Using
            End If
        End Sub

        Private Shared Function TextFlags(ByVal st As CellStyle) As TextFormatFlags
            Dim f As TextFormatFlags = TextFormatFlags.NoPrefix Or If(st.WordWrap, TextFormatFlags.WordBreak, TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
            Dim a As String = st.TextAlign.ToString()
            If a.EndsWith("Top") Then
                f = f Or TextFormatFlags.Top
            ElseIf a.EndsWith("Bottom") Then
                f = f Or TextFormatFlags.Bottom
            Else
                f = f Or TextFormatFlags.VerticalCenter
            End If
            If a.StartsWith("Center") Then f = f Or TextFormatFlags.HorizontalCenter
            If a.StartsWith("Right") Then f = f Or TextFormatFlags.Right
            Return f
        End Function

        Private Shared Sub DrawCheck(ByVal g As Graphics, ByVal x As Integer, ByVal rect As Rectangle, ByVal checked As Boolean)
            ControlPaint.DrawCheckBox(g, New Rectangle(x, rect.Top + (rect.Height - 13) \ 2, 13, 13), If(checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
        End Sub

        Private Function TreeGlyphX(ByVal row As Row, ByVal cellLeft As Integer) As Integer
            Return cellLeft + 2 + Math.Max(0, row.Lvl) * GridTree.Indent
        End Function

        Private Function NodeHasKids(ByVal r As Integer) As Boolean
            If r + 1 >= _rows.Count Then Return False
            Return Not _rows(r + 1).IsNode OrElse _rows(r + 1).Lvl > _rows(r).Lvl
        End Function

        Private Function HasNextSibling(ByVal r As Integer) As Boolean
            For i As Integer = r + 1 To _rows.Count - 1
                If _rows(i).IsNode AndAlso _rows(i).Lvl <= _rows(r).Lvl Then Return _rows(i).Lvl = _rows(r).Lvl
            Next
            Return False
        End Function

        ' Lines to the parent, a +/- box on nodes with children, a dot on leaves, as Tree.Style asks.
        Private Sub DrawTreeGlyphs(ByVal g As Graphics, ByVal r As Integer, ByVal x As Integer, ByVal rect As Rectangle)
            Dim row As Row = _rows(r)
            Dim cx As Integer = x + 6, cy As Integer = rect.Top + rect.Height \ 2
            Dim kids As Boolean = NodeHasKids(r)
            Dim st As TreeStyleFlags = _tree.Style
            Using p As New Pen(_tree.LineColor)
                If (st And TreeStyleFlags.Lines) <> 0 AndAlso row.Lvl > 0 Then
                    p.DashStyle = DashStyle.Dot
                    Dim px As Integer = cx - GridTree.Indent
                    g.DrawLine(p, px, rect.Top, px, If(HasNextSibling(r), rect.Bottom, cy))
                    g.DrawLine(p, px, cy, cx - 5, cy)
                    ' The lines of ancestors that have siblings further down pass through this row.
                    Dim up As Node = row.Node.Parent
                    While up IsNot Nothing AndAlso up.Level > 0
                        px = cx - (row.Lvl - up.Level + 1) * GridTree.Indent
                        If HasNextSibling(up.Row.Idx) Then g.DrawLine(p, px, rect.Top, px, rect.Bottom)
                        up = up.Parent
                    End While
                    p.DashStyle = DashStyle.Solid
                End If
                If kids AndAlso (st And TreeStyleFlags.Symbols) <> 0 Then
                    Dim box As New Rectangle(cx - 4, cy - 4, 8, 8)
                    g.FillRectangle(Brushes.White, box)
                    g.DrawRectangle(p, box)
                    g.DrawLine(p, cx - 2, cy, cx + 2, cy)
                    If row.IsCollapsed Then g.DrawLine(p, cx, cy - 2, cx, cy + 2)
                ElseIf Not kids AndAlso (st And TreeStyleFlags.Leaf) <> 0 Then
                    Using b As New SolidBrush(_tree.LineColor)
                        g.FillEllipse(b, cx - 2, cy - 2, 5, 5)
                    End Using
                End If
            End Using
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

#End Region

#Region " Mouse and keys "

        Private Sub TrackMouse(ByVal x As Integer, ByVal y As Integer)
            CalcLayout()
            HitTest(x, y, _mouseRow, _mouseCol)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            FinishEditing(True)
            If CanFocus Then Focus()
            RaiseEvent BeforeMouseDown(Me, New BeforeMouseDownEventArgs(e))
            TrackMouse(e.X, e.Y)
            _downRow = _mouseRow
            _downCol = _mouseCol
            _downWasCurrent = _mouseRow = _row AndAlso _mouseCol = _col
            _downOnCheck = False
            _downOnSymbol = False
            _skipClick = False
            _dragRow = -1
            If _mouseRow >= _rows.Fixed AndAlso _mouseCol >= 0 AndAlso e.Button <> MouseButtons.Middle Then
                Dim row As Row = _rows(_mouseRow)
                Dim left As Integer = CellRect(_mouseRow, _mouseCol).Left + 2
                If _mouseCol = _tree.Column AndAlso row.IsNode Then
                    left = TreeGlyphX(row, left - 2)
                    ' A press on the +/- box opens or closes the node and is no click on the row.
                    If e.X >= left AndAlso e.X < left + 13 AndAlso NodeHasKids(_mouseRow) Then
                        row.IsCollapsed = Not row.IsCollapsed
                        _downOnSymbol = True
                        _skipClick = True
                        Changed()
                    End If
                    left += 14
                End If
                _downOnCheck = HasCheck(_mouseRow, _mouseCol) AndAlso e.X >= left AndAlso e.X < left + 15
                If AllowDragging = AllowDraggingEnum.Rows AndAlso _mouseCol < _cols.Fixed AndAlso e.Button = MouseButtons.Left Then _dragRow = _mouseRow
                SelectCell(_mouseRow, Math.Max(_mouseCol, Math.Min(_cols.Fixed, _cols.Count - 1)), (ModifierKeys And Keys.Control) <> 0)
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            TrackMouse(e.X, e.Y)
            MyBase.OnMouseMove(e)
        End Sub

        ' A release on the cell that was pressed ticks its check box, toggles a Boolean cell, or
        ' edits a cell that was already current.
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            TrackMouse(e.X, e.Y)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Left Then Return
            If _dragRow >= 0 Then
                Dim source As Integer = _dragRow
                _dragRow = -1
                If _mouseRow >= _rows.Fixed AndAlso _mouseRow <> source Then
                    _rows(source).Move(_mouseRow)
                    SelectCell(_mouseRow, _col, False)
                End If
                Return
            End If
            If _mouseRow <> _downRow OrElse _mouseCol <> _downCol OrElse _mouseRow < _rows.Fixed OrElse _mouseCol < _cols.Fixed OrElse _downOnSymbol Then Return
            If _downOnCheck Then
                If AllowEditing AndAlso _cols(_mouseCol).AllowEditing Then ToggleCheck(_mouseRow, _mouseCol)
            ElseIf IsBoolCol(_mouseCol) OrElse _downWasCurrent Then
                StartEditing(_mouseRow, _mouseCol)
            End If
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If _skipClick Then
                _skipClick = False
                Return
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            If Not _downOnSymbol AndAlso Not _downOnCheck AndAlso _mouseRow = _row AndAlso _mouseCol = _col AndAlso _row >= _rows.Fixed AndAlso _col >= 0 AndAlso Not IsBoolCol(_col) Then StartEditing(_row, _col)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            ScrollTo(_scrollX, _scrollY - Math.Sign(e.Delta) * 3 * _rows.DefaultSize)
        End Sub

        Private Sub ToggleCheck(ByVal r As Integer, ByVal c As Integer)
            SetCellCheck(r, c, If(GetCellCheck(r, c) = CheckEnum.Checked, CheckEnum.Unchecked, CheckEnum.Checked))
            RaiseEvent CellChecked(Me, New RowColEventArgs(r, c))
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        ' The screen's KeyDown handler runs first; a key it handles does nothing more here.
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Dim page As Integer = Math.Max(1, (_viewH - _fixedH) \ Math.Max(1, _rows.DefaultSize))
            Select Case e.KeyCode
                Case Keys.Up : MoveCursor(-1, 0)
                Case Keys.Down : MoveCursor(1, 0)
                Case Keys.PageUp : MoveCursor(-page, 0)
                Case Keys.PageDown : MoveCursor(page, 0)
                Case Keys.Home : MoveCursor(-_rows.Count, 0)
                Case Keys.End : MoveCursor(_rows.Count, 0)
                Case Keys.Left : MoveCursor(0, -1)
                Case Keys.Right : MoveCursor(0, 1)
                Case Keys.F2, Keys.Enter : StartEditing(_row, _col)
                Case Keys.Space
                    If _row < _rows.Fixed OrElse _col < 0 Then Return
                    If HasCheck(_row, _col) Then
                        If AllowEditing AndAlso _cols(_col).AllowEditing Then ToggleCheck(_row, _col)
                    ElseIf IsBoolCol(_col) Then
                        StartEditing(_row, _col)
                    Else
                        Return
                    End If
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        ' Typing on a text cell starts its editor with the typed character.
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = " "c OrElse _editor IsNot Nothing Then Return
            If _row < _rows.Fixed OrElse _col < _cols.Fixed OrElse IsBoolCol(_col) Then Return
            If StartEditing(_row, _col) AndAlso _editor Is _text Then
                _text.Text = e.KeyChar
                _text.SelectionStart = 1
                e.Handled = True
            End If
        End Sub

        ' Moves the current cell over rows and columns that are shown.
        Private Sub MoveCursor(ByVal dr As Integer, ByVal dc As Integer)
            CalcLayout()
            Dim r As Integer = If(_row < _rows.Fixed, _rows.Fixed - 1, _row), c As Integer = Math.Max(_col, _cols.Fixed)
            Dim i As Integer = r
            While dr <> 0
                i += Math.Sign(dr)
                If i < _rows.Fixed OrElse i >= _rows.Count Then Exit While
                If _rowH(i) > 0 Then
                    r = i
                    dr -= Math.Sign(dr)
                End If
            End While
            i = c
            While dc <> 0
                i += Math.Sign(dc)
                If i < _cols.Fixed OrElse i >= _cols.Count Then Exit While
                If _colW(i) > 0 Then
                    c = i
                    dc -= Math.Sign(dc)
                End If
            End While
            If r < _rows.Fixed OrElse c >= _cols.Count Then Return
            SelectCell(r, c, False)
            ShowCell(r, c)
        End Sub

#End Region

#Region " Editing "

        Public Function StartEditing() As Boolean
            Return StartEditing(_row, _col)
        End Function

        ' Raises BeforeEdit, which may cancel; a Boolean cell then flips and raises AfterEdit, any
        ' other cell opens a combo (grid or column ComboList) or a text box over it. False when
        ' no edit started.
        Public Function StartEditing(ByVal row As Integer, ByVal col As Integer) As Boolean
            If _editor IsNot Nothing AndAlso _editRow = row AndAlso _editCol = col Then Return True
            FinishEditing(True)
            If row < _rows.Fixed OrElse row >= _rows.Count OrElse col < _cols.Fixed OrElse col >= _cols.Count Then Return False
            ' A cell with a check box is edited through its box (click or space), not a text box.
            If Not AllowEditing OrElse Not _cols(col).AllowEditing OrElse HasCheck(row, col) Then Return False
            SelectCell(row, col, False)
            Dim e As New RowColEventArgs(row, col)
            RaiseEvent BeforeEdit(Me, e)
            If e.Cancel Then Return False
            If IsBoolCol(col) Then
                Me(row, col) = Not IsTrue(_rows(row).Data(col))
                RaiseEvent AfterEdit(Me, New RowColEventArgs(row, col))
                Return True
            End If
            Dim list As String = If(String.IsNullOrEmpty(ComboList), _cols(col).ComboList, ComboList)
            Dim value As String = GetDataDisplay(row, col)
            If String.IsNullOrEmpty(list) Then
                If _text Is Nothing Then
                    _text = New TextBox With {.Multiline = True, .BorderStyle = BorderStyle.None, .Visible = False}
                    AddEditor(_text)
                End If
                _text.Text = value
                _text.SelectAll()
                _editor = _text
            Else
                If _combo Is Nothing Then
                    _combo = New ComboBox With {.Visible = False}
                    AddHandler _combo.DropDownClosed, AddressOf ComboClosed
                    AddEditor(_combo)
                End If
                _combo.DropDownStyle = If(list.StartsWith("|"), ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                _combo.Items.Clear()
                For Each item As String In list.Split("|"c)
                    If item <> "" Then _combo.Items.Add(item)
                Next
                _combo.SelectedIndex = _combo.FindStringExact(value)
                If _combo.DropDownStyle = ComboBoxStyle.DropDown Then _combo.Text = value
                _editor = _combo
            End If
            _editRow = row
            _editCol = col
            ShowCell(row, col)
            Dim rc As Rectangle = CellRect(row, col)
            _editor.Font = ResolveStyle(row, col).Font
            _editor.SetBounds(rc.X, rc.Y, rc.Width - 1, rc.Height - 1)
            _editor.Visible = True
            _editor.BringToFront()
            _editor.Focus()
            Return True
        End Function

        Private Sub AddEditor(ByVal ed As Control)
            AddHandler ed.Leave, Sub(s, e) FinishEditing(True)
            AddHandler ed.KeyDown, AddressOf EditorKeyDown
            Controls.Add(ed)
        End Sub

        Private Sub EditorKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then
                FinishEditing(False)
            ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                FinishEditing(True)
            Else
                Return
            End If
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        ' Closing the list raises ComboCloseUp while the combo is still the editor, then ends the
        ' edit when an item was taken.
        Private Sub ComboClosed(ByVal sender As Object, ByVal e As EventArgs)
            If _editor IsNot _combo OrElse _finishing Then Return
            RaiseEvent ComboCloseUp(Me, New RowColEventArgs(_editRow, _editCol))
            If _editor Is _combo AndAlso (_combo.DropDownStyle = ComboBoxStyle.DropDownList OrElse _combo.SelectedIndex >= 0) Then FinishEditing(True)
        End Sub

        ' Ends the edit in progress, storing its text (commit) and raising AfterEdit, or dropping it.
        Private Sub FinishEditing(ByVal commit As Boolean)
            If _editor Is Nothing OrElse _finishing Then Return
            _finishing = True
            Dim ed As Control = _editor, r As Integer = _editRow, c As Integer = _editCol
            ' A list with no item taken keeps the cell as it was.
            commit = commit AndAlso r < _rows.Count AndAlso c < _cols.Count
            If commit AndAlso Not (ed Is _combo AndAlso _combo.DropDownStyle = ComboBoxStyle.DropDownList AndAlso _combo.SelectedIndex < 0) Then Me(r, c) = ed.Text
            _editor = Nothing
            Dim hadFocus As Boolean = ed.ContainsFocus
            ed.Visible = False
            If hadFocus Then Focus()
            _finishing = False
            Invalidate()
            If commit Then RaiseEvent AfterEdit(Me, New RowColEventArgs(r, c))
        End Sub

#End Region

    End Class

End Namespace
