' Stand-in for the third-party grid control C1.Win.C1FlexGrid: the grid (C1FlexGrid), its Row and
' Column, their collections, CellStyle, the enums and event args the screens use, and printing the
' grid through the print-preview stand-in (C1.Win.C1Preview). Only the members the screens call.
' The grid paints its own cells: fixed (header) rows at the top, the cursor row or cell highlighted,
' cells edited in place where AllowEditing allows, Boolean columns shown and toggled as check boxes,
' a click on a header sorts by that column unless AllowSorting is None.
'
' ColumnInfo, the text form that the designers and the .resx files give (the shape of the
' designers' own inline strings):
'     <cols>,<fixedCols>,<ignored numbers>,Columns:<i>{Key:value;Key:value;}<TAB><i>{...}<TAB>
' <cols> is the number of columns, <fixedCols> the number of fixed columns at the left; the other
' header numbers are ignored. Each column that needs anything has an entry, entries are separated by a
' TAB. Keys: Name:"x"; Caption:"x"; Width:n; Visible:False; AllowEditing:False; DataType:System.Boolean;
' (DataType may also stand inside Style:"...";). Other keys are ignored. Fixed rows are not part of
' it: a new grid has Rows.Fixed = 1 (row 0 shows the captions) and Rows.Count = 1.
' StyleInfo: entries <StyleName>{BackColor:<color>;ForeColor:<color>;WordWrap:True;} separated by a
' TAB (colors by name or #RRGGBB); everything else is ignored.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Namespace C1.Win.C1FlexGrid

    ''' <summary>
    ''' Imitates a data grid control: cell values are kept per row in a dictionary keyed by Column
    ''' object, except that row 0 reads and writes the column captions while there is a fixed row.
    ''' Every change calls Changed, which only invalidates, so OnPaint lays out the visible rows and
    ''' columns again on each repaint. Adding, removing, moving or sorting rows renumbers them and
    ''' calls RowsChanged, which pulls the cursor back onto a data row. Printing runs through
    ''' GridPrintDocument, which splits the visible data rows into pages on the first page it prints
    ''' and repeats the fixed rows on each page.
    ''' </summary>
    Public Enum AllowSortingEnum
        None
        SingleColumn
    End Enum

    Public Enum AllowDraggingEnum
        None
        Columns
    End Enum

    Public Enum AllowMergingEnum
        None
        FixedOnly
    End Enum

    Public Enum SelectionModeEnum
        [Default]
        Cell
        Row
    End Enum

    Public Enum HighLightEnum
        Always
        Never
    End Enum

    ''' <summary>FitToPageWidth shrinks the columns to the page width.</summary>
    <Flags()>
    Public Enum PrintGridFlags
        None = 0
        FitToPageWidth = 8
    End Enum

    Public Class BeforeMouseDownEventArgs
        Inherits MouseEventArgs

        Public Property Cancel As Boolean

        Public Sub New(ByVal e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        End Sub
    End Class

    Public Structure CellRange
        Public r1 As Integer
        Public c1 As Integer
        Public r2 As Integer
        Public c2 As Integer
    End Structure

    Public Class CellStyle
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
        Public Property BackColor As Color = SystemColors.Window
        Public Property ForeColor As Color = SystemColors.WindowText
        Public Property WordWrap As Boolean
    End Class

    ''' <summary>The grid's named styles. Add and Item give the existing style of that name, or a new one.</summary>
    Public Class CellStyleCollection
        Private ReadOnly _styles As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New()
            Add("Fixed").BackColor = SystemColors.Control
            Add("Highlight").BackColor = SystemColors.Highlight
            Item("Highlight").ForeColor = SystemColors.HighlightText
            Add("EmptyArea").BackColor = SystemColors.ControlDark
        End Sub

        Public Function Add(ByVal name As String) As CellStyle
            If Not _styles.ContainsKey(name) Then _styles(name) = New CellStyle(name)
            Return _styles(name)
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                Return Add(name)
            End Get
        End Property

        Public ReadOnly Property Normal As CellStyle
            Get
                Return Add("Normal")
            End Get
        End Property

        Public ReadOnly Property Fixed As CellStyle
            Get
                Return Add("Fixed")
            End Get
        End Property

        Public ReadOnly Property Highlight As CellStyle
            Get
                Return Add("Highlight")
            End Get
        End Property

        Public ReadOnly Property EmptyArea As CellStyle
            Get
                Return Add("EmptyArea")
            End Get
        End Property
    End Class

    Public Class Column
        Friend _grid As C1FlexGrid
        Friend _index As Integer
        Private _caption As String = ""
        Private _width As Integer = -1
        Private _visible As Boolean = True

        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property

        Public Property Name As String = ""
        Public Property AllowEditing As Boolean = True
        Public Property DataType As Type

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                _grid?.Changed()
            End Set
        End Property

        ''' <summary>Width in pixels; -1 takes the collection's DefaultSize.</summary>
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                _grid?.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _grid?.Changed()
            End Set
        End Property

        Friend ReadOnly Property IsBoolean As Boolean
            Get
                Return DataType Is GetType(Boolean)
            End Get
        End Property
    End Class

    Public Class Row
        Friend _grid As C1FlexGrid
        Friend _index As Integer
        Friend ReadOnly _data As New Dictionary(Of Column, Object)
        Private _style As CellStyle
        Private _height As Integer = -1
        Private _visible As Boolean = True

        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property

        Default Public Property Item(ByVal col As Integer) As Object
            Get
                Return _grid(_index, col)
            End Get
            Set(ByVal value As Object)
                _grid(_index, col) = value
            End Set
        End Property

        Default Public Property Item(ByVal colName As String) As Object
            Get
                Return _grid(_index, colName)
            End Get
            Set(ByVal value As Object)
                _grid(_index, colName) = value
            End Set
        End Property

        ''' <summary>The row's own style, or the grid's Normal style when it has none.</summary>
        Public Property Style As CellStyle
            Get
                Return If(_style, _grid.Styles.Normal)
            End Get
            Set(ByVal value As CellStyle)
                _style = value
                _grid.Changed()
            End Set
        End Property

        ''' <summary>Height in pixels; -1 takes Rows.DefaultSize.</summary>
        Public Property Height As Integer
            Get
                Return _height
            End Get
            Set(ByVal value As Integer)
                _height = value
                _grid.Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _grid.Changed()
            End Set
        End Property
    End Class

    Public Class RowCollection
        Implements IEnumerable(Of Row)

        Private ReadOnly _grid As C1FlexGrid
        Private ReadOnly _rows As New List(Of Row)
        Private _fixed As Integer = 1

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
            _rows.Add(New Row() With {._grid = grid})
        End Sub

        Public Property DefaultSize As Integer = 20

        Public Property Count As Integer
            Get
                Return _rows.Count
            End Get
            Set(ByVal value As Integer)
                If value > _rows.Count Then
                    While _rows.Count < value
                        _rows.Add(New Row() With {._grid = _grid, ._index = _rows.Count})
                    End While
                    _grid.RowsChanged()
                ElseIf value < _rows.Count Then
                    RemoveRange(value, _rows.Count - value)
                End If
            End Set
        End Property

        ''' <summary>The number of fixed (header) rows at the top.</summary>
        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(ByVal value As Integer)
                _fixed = value
                If Count < value Then Count = value
                _grid.RowsChanged()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Row
            Get
                Return _rows(index)
            End Get
        End Property

        Public Function Add() As Row
            Return Insert(_rows.Count)
        End Function

        Public Function Insert(ByVal index As Integer) As Row
            Dim r As New Row() With {._grid = _grid}
            _rows.Insert(index, r)
            Renumber()
            Return r
        End Function

        Public Sub Remove(ByVal index As Integer)
            RemoveRange(index, 1)
        End Sub

        Public Sub RemoveRange(ByVal index As Integer, ByVal count As Integer)
            _rows.RemoveRange(index, count)
            Renumber()
        End Sub

        ''' <summary>Moves a row to another position; the cursor follows the row it was on.</summary>
        Public Sub Move(ByVal indexFrom As Integer, ByVal indexTo As Integer)
            Dim cursor As Row = If(_grid.Row >= 0 AndAlso _grid.Row < _rows.Count, _rows(_grid.Row), Nothing)
            Dim r As Row = _rows(indexFrom)
            _rows.RemoveAt(indexFrom)
            _rows.Insert(indexTo, r)
            Renumber()
            If cursor IsNot Nothing Then _grid.Row = cursor.Index
        End Sub

        ''' <summary>Orders the rows below the fixed ones by the values of one column.</summary>
        Friend Sub Sort(ByVal col As Column, ByVal ascending As Boolean)
            Dim cursor As Row = If(_grid.Row >= _fixed AndAlso _grid.Row < _rows.Count, _rows(_grid.Row), Nothing)
            Dim compare As Comparer(Of Object) = Comparer(Of Object).Create(AddressOf CompareValues)
            Dim sorted As List(Of Row) = _rows.Skip(_fixed).OrderBy(Function(r) Value(r, col), compare).ToList()
            If Not ascending Then sorted.Reverse()
            _rows.RemoveRange(_fixed, sorted.Count)
            _rows.AddRange(sorted)
            Renumber()
            If cursor IsNot Nothing Then _grid.Row = cursor.Index
        End Sub

        Private Shared Function Value(ByVal r As Row, ByVal col As Column) As Object
            Dim v As Object = Nothing
            r._data.TryGetValue(col, v)
            Return v
        End Function

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, 0, 1) - If(b Is Nothing, 0, 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Sub Renumber()
            For i As Integer = 0 To _rows.Count - 1
                _rows(i)._index = i
            Next
            _grid.RowsChanged()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Row) Implements IEnumerable(Of Row).GetEnumerator
            Return _rows.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _rows.GetEnumerator()
        End Function
    End Class

    Public Class ColumnCollection
        Implements IEnumerable(Of Column)

        Private ReadOnly _grid As C1FlexGrid
        Private ReadOnly _cols As New List(Of Column)

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
        End Sub

        Public Property DefaultSize As Integer = 75

        ''' <summary>The number of fixed columns at the left.</summary>
        Public Property Fixed As Integer

        Public Property Count As Integer
            Get
                Return _cols.Count
            End Get
            Set(ByVal value As Integer)
                While _cols.Count < value
                    _cols.Add(New Column() With {._grid = _grid, ._index = _cols.Count})
                End While
                If _cols.Count > value Then _cols.RemoveRange(value, _cols.Count - value)
                _grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Column
            Get
                Return _cols(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Column
            Get
                Dim i As Integer = IndexOf(name)
                If i < 0 Then Throw New ArgumentException("The grid " & _grid.Name & " has no column named " & name)
                Return _cols(i)
            End Get
        End Property

        Public Function IndexOf(ByVal name As String) As Integer
            Return _cols.FindIndex(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function Add() As Column
            Count += 1
            Return _cols(_cols.Count - 1)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Column) Implements IEnumerable(Of Column).GetEnumerator
            Return _cols.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _cols.GetEnumerator()
        End Function
    End Class

    ''' <summary>What PrintGrid and the grid's print document print: page header, footer, flags.</summary>
    Public Class GridPrinter
        Public Property Header As String = ""
        Public Property Footer As String = ""
        Public Property PrintGridFlags As PrintGridFlags
        Public ReadOnly Property PrintDocument As GridPrintDocument

        Friend Sub New(ByVal grid As C1FlexGrid)
            PrintDocument = New GridPrintDocument(grid, Me)
        End Sub
    End Class

    Public Class C1FlexGrid
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private _row As Integer = -1
        Private _col As Integer = -1
        Private _rowSel As Integer = -1
        Private _colSel As Integer = -1
        Private _sortCol As Integer = -1
        Private _sortAscending As Boolean
        Private _columnInfo As String = ""
        Private _styleInfo As String = ""
        Private _scrollBars As ScrollBars = ScrollBars.Both
        Private _editor As TextBox
        Private _editRow As Integer
        Private _editCol As Integer

        Public Event BeforeMouseDown As EventHandler(Of BeforeMouseDownEventArgs)

        ''' <summary>
        ''' A new grid here has no columns and no fixed columns, unlike C1FlexGrid, which starts
        ''' with 50 rows, 10 columns and one fixed column; screens that never set ColumnInfo or
        ''' Cols.Count get an empty grid in this stub.
        ''' </summary>
        Public Sub New()
            Styles = New CellStyleCollection()
            Cols = New ColumnCollection(Me)
            Rows = New RowCollection(Me)
            PrintParameters = New GridPrinter(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            AutoScroll = True
        End Sub

        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        Public ReadOnly Property Styles As CellStyleCollection
        Public ReadOnly Property PrintParameters As GridPrinter

        Public Property AllowEditing As Boolean = True
        Public Property AllowSorting As AllowSortingEnum = AllowSortingEnum.SingleColumn
        Public Property AllowDragging As AllowDraggingEnum
        Public Property AllowMerging As AllowMergingEnum
        Public Property SelectionMode As SelectionModeEnum
        Public Property HighLight As HighLightEnum
        Public Property ExtendLastCol As Boolean

        ''' <summary>The row and column under the mouse, -1 outside the cells.</summary>
        Public ReadOnly Property MouseRow As Integer = -1
        Public ReadOnly Property MouseCol As Integer = -1

        Public Property ScrollBars As ScrollBars
            Get
                Return _scrollBars
            End Get
            Set(ByVal value As ScrollBars)
                _scrollBars = value
                AutoScroll = value <> ScrollBars.None
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

#Region " Cells "

        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Dim c As Column = Cols(col)
                If row = 0 AndAlso Rows.Fixed > 0 Then Return c.Caption
                Dim v As Object = Nothing
                Rows(row)._data.TryGetValue(c, v)
                Return v
            End Get
            Set(ByVal value As Object)
                Dim c As Column = Cols(col)
                If row = 0 AndAlso Rows.Fixed > 0 Then
                    c.Caption = If(value Is Nothing, "", value.ToString())
                Else
                    Rows(row)._data(c) = value
                    Changed()
                End If
            End Set
        End Property

        Default Public Property Item(ByVal row As Integer, ByVal colName As String) As Object
            Get
                Return Item(row, Cols(colName).Index)
            End Get
            Set(ByVal value As Object)
                Item(row, Cols(colName).Index) = value
            End Set
        End Property

        Public Function GetData(ByVal row As Integer, ByVal col As Integer) As Object
            Return Item(row, col)
        End Function

        ''' <summary>
        ''' The value is stored exactly as given and True is always returned, unlike C1FlexGrid,
        ''' which converts the value to the column's DataType and returns False when that conversion
        ''' fails.
        ''' </summary>
        Public Function SetData(ByVal row As Integer, ByVal col As Integer, ByVal value As Object) As Boolean
            Item(row, col) = value
            Return True
        End Function

#End Region

#Region " ColumnInfo and StyleInfo "

        ''' <summary>The columns, in the text form described at the top of this file.</summary>
        Public Property ColumnInfo As String
            Get
                ' Gives back the string last assigned, even after columns have been renamed,
                ' resized or hidden through code, unlike C1FlexGrid, which builds ColumnInfo from
                ' the columns as they are at that moment.
                Return _columnInfo
            End Get
            Set(ByVal value As String)
                _columnInfo = If(value, "")
                Dim at As Integer = _columnInfo.IndexOf("Columns:", StringComparison.Ordinal)
                Dim head() As String = If(at < 0, _columnInfo, _columnInfo.Substring(0, at)).Split(","c)
                Cols.Count = 0
                Cols.Count = CInt(Val(head(0)))
                Cols.Fixed = If(head.Length > 1, CInt(Val(head(1))), 0)
                If at < 0 Then Return
                For Each entry As Match In Regex.Matches(_columnInfo.Substring(at + 8), "(\d+)\{([^}]*)\}")
                    Dim i As Integer = CInt(entry.Groups(1).Value)
                    If i >= Cols.Count Then Continue For
                    Dim c As Column = Cols(i)
                    For Each pair As Match In Regex.Matches(entry.Groups(2).Value, "(\w+):(""[^""]*""|[^;]*);")
                        Dim v As String = pair.Groups(2).Value.Trim(""""c)
                        Select Case pair.Groups(1).Value
                            Case "Name" : c.Name = v
                            Case "Caption" : c.Caption = v
                            Case "Width" : c.Width = CInt(Val(v))
                            Case "Visible" : c.Visible = CBool(v)
                            Case "AllowEditing" : c.AllowEditing = CBool(v)
                        End Select
                    Next
                    Dim dataType As Match = Regex.Match(entry.Groups(2).Value, "DataType:([\w.]+)")
                    If dataType.Success Then c.DataType = Type.GetType(dataType.Groups(1).Value)
                Next
            End Set
        End Property

        ''' <summary>Named styles, in the text form described at the top of this file.</summary>
        Public Property StyleInfo As String
            Get
                Return _styleInfo
            End Get
            Set(ByVal value As String)
                _styleInfo = If(value, "")
                For Each entry As Match In Regex.Matches(_styleInfo, "(\w+)\{([^}]*)\}")
                    Dim s As CellStyle = Styles(entry.Groups(1).Value)
                    For Each pair As Match In Regex.Matches(entry.Groups(2).Value, "(\w+):([^;]*);")
                        Dim v As String = pair.Groups(2).Value.Trim()
                        Select Case pair.Groups(1).Value
                            Case "BackColor" : s.BackColor = ColorTranslator.FromHtml(v)
                            Case "ForeColor" : s.ForeColor = ColorTranslator.FromHtml(v)
                            Case "WordWrap" : s.WordWrap = CBool(v)
                        End Select
                    Next
                Next
                Changed()
            End Set
        End Property

#End Region

#Region " Selection "

        ''' <summary>The cursor row; -1 when there is none. Setting it also sets RowSel.</summary>
        Public Property Row As Integer
            Get
                Return _row
            End Get
            Set(ByVal value As Integer)
                CommitEdit()
                _row = value
                _rowSel = value
                If _col < 0 AndAlso value >= 0 Then _col = FirstCol()
                _colSel = _col
                ShowRow(value)
                Changed()
            End Set
        End Property

        ''' <summary>Scrolls a data row into view.</summary>
        Private Sub ShowRow(ByVal row As Integer)
            If Not IsHandleCreated OrElse row < Rows.Fixed OrElse row >= Rows.Count Then Return
            UpdateScrollSize()
            Dim top As Integer = Enumerable.Range(Rows.Fixed, row - Rows.Fixed).Where(Function(i) Rows(i).Visible).Sum(Function(i) RowHeight(Rows(i)))
            Dim view As Integer = ClientSize.Height - FixedHeight()
            Dim offset As Integer = -AutoScrollPosition.Y
            If top < offset Then
                offset = top
            ElseIf top + RowHeight(Rows(row)) > offset + view Then
                offset = top + RowHeight(Rows(row)) - view
            Else
                Return
            End If
            AutoScrollPosition = New Point(-AutoScrollPosition.X, offset)
        End Sub

        Public Property Col As Integer
            Get
                Return _col
            End Get
            Set(ByVal value As Integer)
                CommitEdit()
                _col = value
                _colSel = value
                Changed()
            End Set
        End Property

        Public Property RowSel As Integer
            Get
                Return _rowSel
            End Get
            Set(ByVal value As Integer)
                _rowSel = value
                Changed()
            End Set
        End Property

        Public Property ColSel As Integer
            Get
                Return _colSel
            End Get
            Set(ByVal value As Integer)
                _colSel = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property Selection As CellRange
            Get
                Return New CellRange() With {.r1 = Math.Min(_row, _rowSel), .r2 = Math.Max(_row, _rowSel),
                                             .c1 = Math.Min(_col, _colSel), .c2 = Math.Max(_col, _colSel)}
            End Get
        End Property

        ''' <summary>The first visible column right of the fixed ones, -1 if none.</summary>
        Private Function FirstCol() As Integer
            Dim c As Column = Cols.FirstOrDefault(Function(x) x.Visible AndAlso x.Index >= Cols.Fixed)
            Return If(c Is Nothing, -1, c.Index)
        End Function

        ''' <summary>After rows come or go: the cursor stays on a data row while there is one.</summary>
        Friend Sub RowsChanged()
            If _row >= Rows.Count OrElse _rowSel >= Rows.Count OrElse (_row < Rows.Fixed AndAlso Rows.Count > Rows.Fixed) Then
                _row = If(Rows.Count > Rows.Fixed, Math.Max(Rows.Fixed, Math.Min(_row, Rows.Count - 1)), -1)
                _rowSel = _row
                If _col < 0 AndAlso _row >= 0 Then _col = FirstCol()
                _colSel = _col
            End If
            Changed()
        End Sub

        Friend Sub Changed()
            Invalidate()
        End Sub

        ''' <summary>Sets the scrolled area to the size of the visible cells.</summary>
        Private Sub UpdateScrollSize()
            Dim size As New Size(Cols.Where(Function(c) c.Visible).Sum(Function(c) ColWidth(c)),
                                 Rows.Where(Function(r) r.Visible).Sum(Function(r) RowHeight(r)))
            If size <> AutoScrollMinSize Then AutoScrollMinSize = size
        End Sub

#End Region

#Region " Layout "

        Friend Function ColWidth(ByVal c As Column) As Integer
            Return If(c.Width >= 0, c.Width, Cols.DefaultSize)
        End Function

        Friend Function RowHeight(ByVal r As Row) As Integer
            Return If(r.Height > 0, r.Height, Rows.DefaultSize)
        End Function

        ''' <summary>The visible columns with their left edge and width, the last one stretched to
        ''' <paramref name="totalWidth"/> when ExtendLastCol.</summary>
        Friend Function ColumnLayout(ByVal totalWidth As Integer) As List(Of Tuple(Of Column, Integer, Integer))
            Dim result As New List(Of Tuple(Of Column, Integer, Integer))
            Dim x As Integer = 0
            For Each c As Column In Cols
                If c.Visible Then
                    result.Add(Tuple.Create(c, x, ColWidth(c)))
                    x += ColWidth(c)
                End If
            Next
            If ExtendLastCol AndAlso result.Count > 0 AndAlso x < totalWidth Then
                Dim last As Tuple(Of Column, Integer, Integer) = result(result.Count - 1)
                result(result.Count - 1) = Tuple.Create(last.Item1, last.Item2, last.Item3 + totalWidth - x)
            End If
            Return result
        End Function

        ''' <summary>The visible rows with their top edge on screen, fixed rows first and unscrolled.</summary>
        Private Function RowLayout() As List(Of Tuple(Of Row, Integer, Integer))
            Dim result As New List(Of Tuple(Of Row, Integer, Integer))
            Dim y As Integer = 0
            For i As Integer = 0 To Rows.Count - 1
                If i = Rows.Fixed Then y += AutoScrollPosition.Y
                Dim r As Row = Rows(i)
                If r.Visible Then
                    result.Add(Tuple.Create(r, y, RowHeight(r)))
                    y += RowHeight(r)
                End If
            Next
            Return result
        End Function

        Private Function FixedHeight() As Integer
            Dim h As Integer = 0
            For i As Integer = 0 To Math.Min(Rows.Fixed, Rows.Count) - 1
                If Rows(i).Visible Then h += RowHeight(Rows(i))
            Next
            Return h
        End Function

        Private Function CellBounds(ByVal row As Integer, ByVal col As Integer) As Rectangle
            Dim top As Integer = RowLayout().First(Function(r) r.Item1.Index = row).Item2
            Dim c As Tuple(Of Column, Integer, Integer) = ColumnLayout(ClientSize.Width).First(Function(t) t.Item1.Index = col)
            Return New Rectangle(c.Item2 + AutoScrollPosition.X, top, c.Item3, RowHeight(Rows(row)))
        End Function

        Private Sub HitTest(ByVal x As Integer, ByVal y As Integer, ByRef row As Integer, ByRef col As Integer)
            row = -1
            col = -1
            Dim fixedH As Integer = FixedHeight()
            For Each r As Tuple(Of Row, Integer, Integer) In RowLayout()
                Dim isFixed As Boolean = r.Item1.Index < Rows.Fixed
                If y >= r.Item2 AndAlso y < r.Item2 + r.Item3 AndAlso (isFixed OrElse y >= fixedH) Then row = r.Item1.Index : Exit For
            Next
            For Each c As Tuple(Of Column, Integer, Integer) In ColumnLayout(ClientSize.Width)
                Dim left As Integer = c.Item2 + AutoScrollPosition.X
                If x >= left AndAlso x < left + c.Item3 Then col = c.Item1.Index : Exit For
            Next
        End Sub

        ''' <summary>Sets each row's height to fit its text (wrapped when the Normal style has WordWrap).</summary>
        Public Sub AutoSizeRows()
            Dim flags As TextFormatFlags = TextFormatFlags.NoPadding Or If(Styles.Normal.WordWrap, TextFormatFlags.WordBreak, TextFormatFlags.Default)
            For Each r As Row In Rows
                Dim h As Integer = Rows.DefaultSize
                For Each c As Tuple(Of Column, Integer, Integer) In ColumnLayout(ClientSize.Width)
                    Dim text As String = CellText(r.Index, c.Item1)
                    If text <> "" Then h = Math.Max(h, TextRenderer.MeasureText(text, Font, New Size(Math.Max(1, c.Item3 - 4), 0), flags).Height + 6)
                Next
                r.Height = h
            Next
        End Sub

#End Region

#Region " Painting "

        Friend Function CellText(ByVal row As Integer, ByVal c As Column) As String
            Dim v As Object = Item(row, c.Index)
            Return If(v Is Nothing, "", v.ToString())
        End Function

        Friend Shared Function IsChecked(ByVal v As Object) As Boolean
            Try
                Return v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso CBool(v)
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function

        Private Function IsSelected(ByVal row As Integer, ByVal col As Integer) As Boolean
            If HighLight = HighLightEnum.Never OrElse row < Rows.Fixed OrElse _row < 0 Then Return False
            If row < Math.Min(_row, _rowSel) OrElse row > Math.Max(_row, _rowSel) Then Return False
            Return SelectionMode = SelectionModeEnum.Row OrElse (col >= Math.Min(_col, _colSel) AndAlso col <= Math.Max(_col, _colSel))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            UpdateScrollSize()
            Dim g As Graphics = e.Graphics
            g.Clear(Styles.EmptyArea.BackColor)
            Dim cols As List(Of Tuple(Of Column, Integer, Integer)) = ColumnLayout(ClientSize.Width)
            Dim rows As List(Of Tuple(Of Row, Integer, Integer)) = RowLayout()
            ' Data rows first, then the fixed rows over any that scrolled under them.
            For Each pass As Boolean In {False, True}
                For Each r As Tuple(Of Row, Integer, Integer) In rows
                    Dim isFixed As Boolean = r.Item1.Index < Me.Rows.Fixed
                    If isFixed <> pass OrElse r.Item2 > ClientSize.Height OrElse r.Item2 + r.Item3 < 0 Then Continue For
                    For Each c As Tuple(Of Column, Integer, Integer) In cols
                        Dim rect As New Rectangle(c.Item2 + AutoScrollPosition.X, r.Item2, c.Item3, r.Item3)
                        If rect.Right >= 0 AndAlso rect.Left <= ClientSize.Width Then PaintCell(g, r.Item1, c.Item1, rect, isFixed OrElse c.Item1.Index < Me.Cols.Fixed)
                    Next
                Next
            Next
            g.DrawRectangle(SystemPens.ControlDarkDark, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
        End Sub

        Private Sub PaintCell(ByVal g As Graphics, ByVal r As Row, ByVal c As Column, ByVal rect As Rectangle, ByVal isFixed As Boolean)
            Dim style As CellStyle = If(isFixed, Styles.Fixed, If(IsSelected(r.Index, c.Index), Styles.Highlight, r.Style))
            Using back As New SolidBrush(style.BackColor)
                g.FillRectangle(back, rect)
            End Using
            g.DrawRectangle(If(isFixed, SystemPens.ControlDark, Pens.LightGray), rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
            If c.IsBoolean AndAlso Not isFixed Then
                Dim box As New Rectangle(rect.X + (rect.Width - 13) \ 2, rect.Y + (rect.Height - 13) \ 2, 13, 13)
                ControlPaint.DrawCheckBox(g, box, If(IsChecked(Item(r.Index, c.Index)), ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
                Return
            End If
            Dim text As String = CellText(r.Index, c)
            Dim flags As TextFormatFlags = TextFormatFlags.Left Or TextFormatFlags.NoPrefix Or TextFormatFlags.NoPadding Or
                If(style.WordWrap OrElse Styles.Normal.WordWrap OrElse text.Contains(vbLf), TextFormatFlags.WordBreak, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            TextRenderer.DrawText(g, text, Font, Rectangle.Inflate(rect, -2, -2), style.ForeColor, flags)
        End Sub

        Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
            MyBase.OnScroll(se)
            CommitEdit()
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Invalidate()
        End Sub

#End Region

#Region " Mouse, keys and editing "

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            HitTest(e.X, e.Y, _MouseRow, _MouseCol)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            CommitEdit()
            Focus()
            HitTest(e.X, e.Y, _MouseRow, _MouseCol)
            Dim args As New BeforeMouseDownEventArgs(e)
            RaiseEvent BeforeMouseDown(Me, args)
            If args.Cancel Then Return
            MyBase.OnMouseDown(e)
            Dim r As Integer = _MouseRow
            Dim c As Integer = _MouseCol
            If e.Button <> MouseButtons.Left OrElse r < 0 OrElse c < 0 Then Return
            If r < Rows.Fixed Then
                If AllowSorting <> AllowSortingEnum.None Then
                    _sortAscending = Not (_sortCol = c AndAlso _sortAscending)
                    _sortCol = c
                    Rows.Sort(Cols(c), _sortAscending)
                End If
                Return
            End If
            Dim wasCursor As Boolean = r = _row AndAlso c = _col
            _col = c
            Row = r
            If CanEdit(r, c) AndAlso Cols(c).IsBoolean Then
                Item(r, c) = Not IsChecked(Item(r, c))
            ElseIf CanEdit(r, c) AndAlso wasCursor AndAlso e.Clicks = 1 Then
                StartEdit(Nothing)
            End If
        End Sub

        Private Function CanEdit(ByVal r As Integer, ByVal c As Integer) As Boolean
            Return AllowEditing AndAlso r >= Rows.Fixed AndAlso r < Rows.Count AndAlso c >= Cols.Fixed AndAlso c < Cols.Count AndAlso Cols(c).AllowEditing AndAlso Cols(c).Visible
        End Function

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Enter
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Dim visibleCols As List(Of Integer) = Cols.Where(Function(c) c.Visible AndAlso c.Index >= Cols.Fixed).Select(Function(c) c.Index).ToList()
            Select Case e.KeyCode
                Case Keys.Up, Keys.Down
                    Dim r As Integer = _row + If(e.KeyCode = Keys.Up, -1, 1)
                    While r >= Rows.Fixed AndAlso r < Rows.Count AndAlso Not Rows(r).Visible
                        r += If(e.KeyCode = Keys.Up, -1, 1)
                    End While
                    If r >= Rows.Fixed AndAlso r < Rows.Count Then Row = r
                Case Keys.Left, Keys.Right
                    Dim i As Integer = visibleCols.IndexOf(_col) + If(e.KeyCode = Keys.Left, -1, 1)
                    If i >= 0 AndAlso i < visibleCols.Count Then Col = visibleCols(i)
                Case Keys.F2, Keys.Enter
                    If CanEdit(_row, _col) AndAlso Not Cols(_col).IsBoolean Then StartEdit(Nothing)
                Case Keys.Space
                    If CanEdit(_row, _col) AndAlso Cols(_col).IsBoolean Then Item(_row, _col) = Not IsChecked(Item(_row, _col))
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> " "c AndAlso CanEdit(_row, _col) AndAlso Not Cols(_col).IsBoolean Then
                StartEdit(e.KeyChar.ToString())
                e.Handled = True
            End If
        End Sub

        ''' <summary>Opens the cell editor on the cursor cell, with <paramref name="text"/> or the cell's text.</summary>
        Private Sub StartEdit(ByVal text As String)
            If _editor Is Nothing Then
                _editor = New TextBox() With {.BorderStyle = BorderStyle.None, .Visible = False}
                Controls.Add(_editor)
                AddHandler _editor.KeyDown, AddressOf EditorKeyDown
                AddHandler _editor.Leave, Sub() CommitEdit()
            End If
            _editRow = _row
            _editCol = _col
            _editor.Font = Font
            _editor.Bounds = Rectangle.Inflate(CellBounds(_row, _col), -2, -2)
            _editor.Text = If(text, CellText(_row, Cols(_col)))
            _editor.Visible = True
            _editor.Focus()
            If text Is Nothing Then _editor.SelectAll() Else _editor.SelectionStart = _editor.Text.Length
        End Sub

        Private Sub EditorKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Escape
                    _editor.Visible = False
                        Focus()
                Case Keys.Enter, Keys.Up, Keys.Down
                    CommitEdit()
                    If e.KeyCode <> Keys.Enter Then OnKeyDown(e)
                Case Else
                    Return
            End Select
            e.Handled = True
            e.SuppressKeyPress = True
        End Sub

        ''' <summary>Writes the editor's text into its cell: empty text as Nothing, else converted to
        ''' the column's DataType; text that does not convert leaves the cell as it was.</summary>
        Private Sub CommitEdit()
            If _editor Is Nothing OrElse Not _editor.Visible Then Return
            _editor.Visible = False
            Dim value As Object = _editor.Text
            Dim type As Type = Cols(_editCol).DataType
            If _editor.Text = "" Then
                value = Nothing
            ElseIf type IsNot Nothing AndAlso type IsNot GetType(String) Then
                Try
                    value = Convert.ChangeType(_editor.Text, type)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
                    Return
                End Try
            End If
            Item(_editRow, _editCol) = value
            If ContainsFocus Then
                Focus()
            End If
        End Sub

#End Region

#Region " Printing "

        ''' <summary>Prints the grid's cells through the print preview, with a page header and footer.</summary>
        Public Sub PrintGrid(ByVal docName As String, ByVal flags As PrintGridFlags, ByVal header As String, ByVal footer As String)
            PrintParameters.PrintDocument.DocumentName = docName
            PrintParameters.PrintGridFlags = flags
            PrintParameters.Header = header
            PrintParameters.Footer = footer
            ' The preview dialog opens whatever the flags say, unlike C1FlexGrid, which prints
            ' straight to the printer unless a preview flag is passed.
            Using preview As New C1.Win.C1Preview.C1PrintPreviewDialog()
                preview.Document = PrintParameters.PrintDocument
                preview.ShowDialog(FindForm())
            End Using
        End Sub

#End Region

    End Class

    ''' <summary>Page size and margins of the grid's pages, in hundredths of an inch (Letter paper).</summary>
    Public Class GridPageSettings
        Public Property Landscape As Boolean
        Public Property Margins As New Margins(100, 100, 100, 100)

        Public ReadOnly Property Bounds As Rectangle
            Get
                Return If(Landscape, New Rectangle(0, 0, 1100, 850), New Rectangle(0, 0, 850, 1100))
            End Get
        End Property

        Public ReadOnly Property MarginBounds As Rectangle
            Get
                Return Rectangle.FromLTRB(Margins.Left, Margins.Top, Bounds.Width - Margins.Right, Bounds.Height - Margins.Bottom)
            End Get
        End Property
    End Class

    ''' <summary>The grid's print document: visible columns and rows, the fixed rows repeated at the
    ''' top of each page, the header and footer lines split at tabs into left, centre and right parts,
    ''' {0} the page number and {1} the page count. Its DefaultPageSettings are its own (Mono's page
    ''' settings refuse even to be read on a machine without a printer); they are copied to the
    ''' printer's page settings when it prints, and PreviewPages draws the pages without a printer.</summary>
    Public Class GridPrintDocument
        Inherits PrintDocument

        Private ReadOnly _grid As C1FlexGrid
        Private ReadOnly _printer As GridPrinter
        Private _pages As List(Of List(Of Row))
        Private _page As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal printer As GridPrinter)
            _grid = grid
            _printer = printer
        End Sub

        Public Shadows ReadOnly Property DefaultPageSettings As New GridPageSettings()

        Protected Overrides Sub OnQueryPageSettings(ByVal e As QueryPageSettingsEventArgs)
            MyBase.OnQueryPageSettings(e)
            e.PageSettings.Landscape = DefaultPageSettings.Landscape
            e.PageSettings.Margins = CType(DefaultPageSettings.Margins.Clone(), Margins)
        End Sub

        ''' <summary>Draws every page on a white bitmap of the page's size (100 dots an inch).</summary>
        Public Function PreviewPages() As List(Of Image)
            Dim pages As New List(Of Image)
            Dim settings As GridPageSettings = DefaultPageSettings
            OnBeginPrint(New PrintEventArgs())
            Dim more As Boolean = True
            While more
                Dim page As New Bitmap(settings.Bounds.Width, settings.Bounds.Height)
                page.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    Dim e As New PrintPageEventArgs(g, settings.MarginBounds, settings.Bounds, Nothing)
                    OnPrintPage(e)
                    more = e.HasMorePages
                End Using
                pages.Add(page)
            End While
            OnEndPrint(New PrintEventArgs())
            Return pages
        End Function

        Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            _pages = Nothing
            _page = 0
        End Sub

        Private Function TextHeight(ByVal text As String, ByVal font As Font) As Single
            Return If(String.IsNullOrEmpty(text), 0, text.Replace(vbCr, "").Split(CChar(vbLf)).Length * font.GetHeight())
        End Function

        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = e.MarginBounds
            Dim font As Font = _grid.Font
            Dim headerH As Single = TextHeight(_printer.Header, font)
            Dim footerH As Single = TextHeight(_printer.Footer, font)
            Dim cols As List(Of Tuple(Of Column, Integer, Integer)) = _grid.ColumnLayout(0)
            Dim total As Integer = Math.Max(1, cols.Sum(Function(c) c.Item3))
            Dim scale As Single = 1
            If (_printer.PrintGridFlags And PrintGridFlags.FitToPageWidth) <> 0 Then scale = Math.Min(1.0F, area.Width / CSng(total))
            If _grid.ExtendLastCol Then cols = _grid.ColumnLayout(CInt(area.Width / scale))
            Dim fixedRows As List(Of Row) = _grid.Rows.Where(Function(r) r.Index < _grid.Rows.Fixed AndAlso r.Visible).ToList()
            Dim bodyH As Single = (area.Height - headerH - footerH) / scale - fixedRows.Sum(Function(r) _grid.RowHeight(r))
            If _pages Is Nothing Then
                _pages = New List(Of List(Of Row)) From {New List(Of Row)}
                Dim used As Single = 0
                For Each r As Row In _grid.Rows.Where(Function(x) x.Index >= _grid.Rows.Fixed AndAlso x.Visible)
                    If used + _grid.RowHeight(r) > bodyH AndAlso _pages.Last().Count > 0 Then
                        _pages.Add(New List(Of Row))
                        used = 0
                    End If
                    _pages.Last().Add(r)
                    used += _grid.RowHeight(r)
                Next
            End If
            PrintLines(g, _printer.Header, font, area, area.Top)
            PrintLines(g, _printer.Footer, font, area, area.Bottom - footerH)
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.TranslateTransform(area.Left, area.Top + headerH)
            g.ScaleTransform(scale, scale)
            Dim y As Single = 0
            For Each r As Row In fixedRows.Concat(_pages(_page))
                For Each c As Tuple(Of Column, Integer, Integer) In cols
                    PrintCell(g, r, c.Item1, New RectangleF(c.Item2, y, c.Item3, _grid.RowHeight(r)), font)
                Next
                y += _grid.RowHeight(r)
            Next
            g.Restore(state)
            _page += 1
            e.HasMorePages = _page < _pages.Count
        End Sub

        Private Sub PrintCell(ByVal g As Graphics, ByVal r As Row, ByVal c As Column, ByVal rect As RectangleF, ByVal font As Font)
            Dim isFixed As Boolean = r.Index < _grid.Rows.Fixed
            If isFixed Then g.FillRectangle(Brushes.Gainsboro, rect)
            g.DrawRectangle(Pens.Gray, rect.X, rect.Y, rect.Width, rect.Height)
            Dim text As String = _grid.CellText(r.Index, c)
            If c.IsBoolean AndAlso Not isFixed Then text = If(C1FlexGrid.IsChecked(_grid(r.Index, c.Index)), "X", "")
            Using format As New StringFormat() With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                If Not (text.Contains(vbLf) OrElse _grid.Styles.Normal.WordWrap) Then format.FormatFlags = StringFormatFlags.NoWrap
                g.DrawString(text, font, Brushes.Black, RectangleF.Inflate(rect, -2, -1), format)
            End Using
        End Sub

        Private Sub PrintLines(ByVal g As Graphics, ByVal text As String, ByVal font As Font, ByVal area As Rectangle, ByVal top As Single)
            If String.IsNullOrEmpty(text) Then Return
            Dim alignments() As StringAlignment = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
            For Each line As String In text.Replace(vbCr, "").Split(CChar(vbLf))
                Dim parts() As String = line.Split(CChar(vbTab))
                For i As Integer = 0 To Math.Min(parts.Length, 3) - 1
                    Using format As New StringFormat() With {.Alignment = alignments(i)}
                        g.DrawString(String.Format(parts(i), _page + 1, _pages.Count), font, Brushes.Black, New RectangleF(area.Left, top, area.Width, font.GetHeight()), format)
                    End Using
                Next
                top += font.GetHeight()
            Next
        End Sub
    End Class

End Namespace
