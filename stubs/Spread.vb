' Stand-in for FarPoint Spread for WinForms (commercial grid, not served by any registry): a small
' control that keeps its sheets' cells, paints them, finds a column by name (its Tag, else its Label),
' toggles an unlocked check-box cell on click and raises ButtonClicked, and raises CellClick
' (ColumnHeader True on a header click).
Imports System.ComponentModel

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum
End Namespace

Namespace FarPoint.Win.Spread

    Public Enum CellHorizontalAlignment
        General
        Left
        Center
        Right
    End Enum
    Public Enum CellVerticalAlignment
        General
        Top
        Center
        Bottom
    End Enum
    Public Enum ScrollBarPolicy
        AsNeeded
        Always
        Never
    End Enum
    Public Enum OperationMode
        Normal
        [ReadOnly]
        RowMode
        SingleSelect
    End Enum

    Public Class StyleInfo
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property Locked As Boolean
        Public Property Parent As String
    End Class

    ''' <summary>A cell; setting its Value repaints the grid that holds it.</summary>
    Public Class Cell
        Friend Changed As Action
        Private _value As Object
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
        Public Property Tag As Object
        Public Property Font As Font
        Public Property Locked As Boolean
        Public Property RowSpan As Integer = 1
        Public Property ColumnSpan As Integer = 1
        Public Property CellType As Object
    End Class

    Public Class Column
        Public Property Index As Integer
        Public Property Tag As Object
        Public Property Width As Single = 60
        ''' <summary>
        ''' Empty by default, so a one-row header shows nothing until the form sets it. Spread shows
        ''' letters or numbers here, following the sheet's ReferenceStyle.
        ''' </summary>
        Public Property Label As String = ""
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property CellType As Object
        Public Property Resizable As Boolean = True
    End Class

    Public Class Row
        Public Property Height As Single = 30
    End Class

    Public Class CellCollection
        Private ReadOnly cells As New Dictionary(Of Long, Cell)
        Friend Changed As Action
        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return [Get](row, column)
            End Get
        End Property
        Public Function [Get](row As Integer, column As Integer) As Cell
            Dim key As Long = CLng(row) << 20 Or column
            If Not cells.ContainsKey(key) Then cells(key) = New Cell With {.Changed = Changed}
            Return cells(key)
        End Function
        Friend Function Find(row As Integer, column As Integer) As Cell
            Dim c As Cell = Nothing
            cells.TryGetValue(CLng(row) << 20 Or column, c)
            Return c
        End Function
        Friend Sub RemoveRowsFrom(rowCount As Integer)
            For Each key In New List(Of Long)(cells.Keys)
                If (key >> 20) >= rowCount Then cells.Remove(key)
            Next
        End Sub
    End Class

    Public Class ColumnCollection
        Private ReadOnly list As New List(Of Column)
        Public ReadOnly Property [Default] As New Column
        Friend Sub SetCount(n As Integer)
            While list.Count < n
                list.Add(New Column With {.Index = list.Count})
            End While
            If list.Count > n Then list.RemoveRange(n, list.Count - n)
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property
        Public Function [Get](index As Integer) As Column
            If index >= list.Count Then SetCount(index + 1)
            Return list(index)
        End Function
        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return [Get](index)
            End Get
        End Property
        ''' <summary>The column whose Tag is the name, else the one whose Label is; Nothing if none.</summary>
        Default Public ReadOnly Property Item(name As String) As Column
            Get
                Dim byLabel As Column = Nothing
                For Each c In list
                    If TypeOf c.Tag Is String AndAlso CStr(c.Tag) = name Then Return c
                    If byLabel Is Nothing AndAlso c.Label = name Then byLabel = c
                Next
                Return byLabel
            End Get
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly rows As New Dictionary(Of Integer, Row)
        Public Function [Get](index As Integer) As Row
            If Not rows.ContainsKey(index) Then rows(index) = New Row
            Return rows(index)
        End Function
        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return [Get](index)
            End Get
        End Property
    End Class

    ''' <summary>A header or footer band: its own cells and rows; the column header shares the sheet's columns.</summary>
    Public Class HeaderModel
        Public ReadOnly Property DefaultStyle As New StyleInfo
        Public ReadOnly Property Cells As New CellCollection
        Public ReadOnly Property Rows As New RowCollection
        Public ReadOnly Property Columns As ColumnCollection
        Public Property RowCount As Integer = 1
        Public Property ColumnCount As Integer = 1
        Public Property Visible As Boolean = True
        Public Sub New(Optional sharedColumns As ColumnCollection = Nothing)
            Columns = If(sharedColumns, New ColumnCollection)
        End Sub
    End Class

    Public Class SheetView
        Implements ISupportInitialize
        Private _rowCount As Integer
        Friend Owner As FpSpread
        Public Property SheetName As String = ""
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property ActiveRowIndex As Integer = -1
        Public Property ActiveColumnIndex As Integer = -1
        Public Property GrayAreaBackColor As Color = Color.White
        Public Property OperationMode As OperationMode
        Public Property Protect As Boolean
        Public Property RestrictRows As Boolean
        Public Property RestrictColumns As Boolean
        Public Property Cells As CellCollection
        Public Property Columns As ColumnCollection
        Public Property Rows As RowCollection
        Public Property ColumnHeader As HeaderModel
        Public Property RowHeader As HeaderModel
        Public Property ColumnFooter As HeaderModel
        Public Property FilterBar As HeaderModel
        Public Property DefaultStyle As StyleInfo
        Public Property SheetCornerStyle As StyleInfo
        Public Property ColumnFooterSheetCornerStyle As StyleInfo
        Public Property FilterBarHeaderStyle As StyleInfo

        Public Sub New()
            Reset()
        End Sub

        Public Sub Reset()
            _rowCount = 0
            Cells = New CellCollection With {.Changed = AddressOf Refresh}
            Columns = New ColumnCollection
            Rows = New RowCollection
            ColumnHeader = New HeaderModel(Columns)
            RowHeader = New HeaderModel
            ColumnFooter = New HeaderModel With {.Visible = False}
            FilterBar = New HeaderModel With {.Visible = False}
            DefaultStyle = New StyleInfo
            SheetCornerStyle = New StyleInfo
            ColumnFooterSheetCornerStyle = New StyleInfo
            FilterBarHeaderStyle = New StyleInfo
        End Sub

        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                Columns.SetCount(value)
                ColumnHeader.ColumnCount = value
                Refresh()
            End Set
        End Property

        Public Property RowCount As Integer
            Get
                Return _rowCount
            End Get
            Set(value As Integer)
                If value < _rowCount Then Cells.RemoveRowsFrom(value)
                _rowCount = value
                Refresh()
            End Set
        End Property

        Friend Sub Refresh()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SheetViewCollection
        Private ReadOnly owner As FpSpread
        Private ReadOnly list As New List(Of SheetView)
        Friend Sub New(spread As FpSpread)
            owner = spread
        End Sub
        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets
                s.Owner = owner
                list.Add(s)
            Next
            owner.Invalidate()
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As SheetView
            Get
                Return list(index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property
    End Class

    Public Class FlatScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property BackColor As Color
        Public Property BorderActiveColor As Color
        Public Property TrackBarBackColor As Color
    End Class

    Public Class FpScrollBarButtonCollection
        Public ReadOnly Property Buttons As String
        Public Sub New(buttons As String)
            Me.Buttons = buttons
        End Sub
    End Class

    Public Class ScrollBarInfo
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Name As String = ""
        Public Property Renderer As FlatScrollBarRenderer
    End Class

    Public Class EditorNotifyEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(row As Integer, column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    Public Class CellClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
        Public Sub New(row As Integer, column As Integer, button As MouseButtons, columnHeader As Boolean)
            Me.Row = row
            Me.Column = column
            Me.Button = button
            Me.ColumnHeader = columnHeader
        End Sub
    End Class

    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Public Event ButtonClicked(sender As Object, e As EditorNotifyEventArgs)
        Public Event CellClick(sender As Object, e As CellClickEventArgs)
        Public ReadOnly Property Sheets As SheetViewCollection
        ''' <summary>
        ''' Stored only, like the policy below: this control has no scroll bars, so rows or columns
        ''' beyond its size are cut off. Spread scrolls them into view.
        ''' </summary>
        Public ReadOnly Property HorizontalScrollBar As New ScrollBarInfo
        Public ReadOnly Property VerticalScrollBar As New ScrollBarInfo
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' Always the first sheet, with no setter, and it throws when there are no sheets. In
        ''' Spread the active sheet follows ActiveSheetIndex and can be changed.
        ''' </summary>
        Public ReadOnly Property ActiveSheet As SheetView
            Get
                Return Sheets(0)
            End Get
        End Property

        Private Function HeaderHeight(s As SheetView) As Integer
            If Not s.ColumnHeader.Visible Then Return 0
            Dim h As Single = 0
            For r = 0 To s.ColumnHeader.RowCount - 1
                h += s.ColumnHeader.Rows.Get(r).Height
            Next
            Return CInt(h)
        End Function

        ''' <summary>The cell under a point: (row, column), row -1 for the column header; Nothing outside.</summary>
        Private Function HitTest(s As SheetView, p As Point) As Tuple(Of Integer, Integer)
            Dim col = -1, x As Single = 0
            For c = 0 To s.ColumnCount - 1
                If p.X >= x AndAlso p.X < x + s.Columns.Get(c).Width Then col = c
                x += s.Columns.Get(c).Width
            Next
            If col < 0 Then Return Nothing
            Dim y As Single = HeaderHeight(s)
            If p.Y < y Then Return Tuple.Create(-1, col)
            For r = 0 To s.RowCount - 1
                If p.Y >= y AndAlso p.Y < y + s.Rows.Get(r).Height Then Return Tuple.Create(r, col)
                y += s.Rows.Get(r).Height
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Sheets.Count = 0 Then Return
            Dim hit = HitTest(ActiveSheet, e.Location)
            If hit Is Nothing Then Return
            ClickCell(hit.Item1, hit.Item2, e.Button)
        End Sub

        ''' <summary>
        ''' What a click on a cell does: a header click raises CellClick with ColumnHeader True; a body
        ''' click makes the row active, toggles an unlocked check-box cell and raises ButtonClicked, then
        ''' CellClick.
        ''' </summary>
        Public Sub ClickCell(row As Integer, column As Integer, Optional button As MouseButtons = MouseButtons.Left)
            Dim s = ActiveSheet
            If row < 0 Then
                RaiseEvent CellClick(Me, New CellClickEventArgs(-1, column, button, True))
            Else
                s.ActiveRowIndex = row
                s.ActiveColumnIndex = column
                Dim cell = s.Cells(row, column)
                ' Only the cell's own Locked and the sheet's OperationMode are checked; Protect
                ' and any column or style Locked are ignored. In Spread, a locked cell is
                ' read-only only while the sheet's Protect is on.
                If TypeOf If(cell.CellType, s.Columns.Get(column).CellType) Is CellType.CheckBoxCellType AndAlso Not cell.Locked AndAlso s.OperationMode <> OperationMode.ReadOnly Then
                    cell.Value = Not (cell.Value IsNot Nothing AndAlso CBool(cell.Value))
                    RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(row, column))
                End If
                RaiseEvent CellClick(Me, New CellClickEventArgs(row, column, button, False))
            End If
            Invalidate()
        End Sub

        ''' <summary>
        ''' Paints only the column header and the body cells. There is no row header, scroll bar,
        ''' selection highlight or span in the body here, while Spread draws all of these, so
        ''' columns start at the left edge.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Sheets.Count = 0 Then Return
            Dim s = ActiveSheet
            Dim g = e.Graphics
            Dim y As Single = 0
            For hr = 0 To If(s.ColumnHeader.Visible, s.ColumnHeader.RowCount - 1, -1)
                Dim h = s.ColumnHeader.Rows.Get(hr).Height, x As Single = 0
                For c = 0 To s.ColumnCount - 1
                    Dim col = s.Columns.Get(c)
                    Dim hc = s.ColumnHeader.Cells.Find(hr, c)
                    Dim w As Single = 0
                    For k = c To Math.Min(s.ColumnCount - 1, c + If(hc Is Nothing, 1, hc.ColumnSpan) - 1)
                        w += s.Columns.Get(k).Width
                    Next
                    Dim r As New RectangleF(x, y, If(hc Is Nothing, col.Width, w), h)
                    g.FillRectangle(Brushes.Gainsboro, r)
                    g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                    Dim v As Object = If(hc IsNot Nothing AndAlso hc.Value IsNot Nothing, hc.Value, If(s.ColumnHeader.RowCount = 1, col.Label, Nothing))
                    DrawValue(g, v, r, CellHorizontalAlignment.Center, If(hc IsNot Nothing AndAlso hc.Font IsNot Nothing, hc.Font, Font), Nothing)
                    x += col.Width
                Next
                y += h
            Next
            For row = 0 To s.RowCount - 1
                Dim h = s.Rows.Get(row).Height, x As Single = 0
                For c = 0 To s.ColumnCount - 1
                    Dim col = s.Columns.Get(c)
                    Dim cell = s.Cells.Find(row, c)
                    Dim r As New RectangleF(x, y, col.Width, h)
                    If Not col.BackColor.IsEmpty Then
                        Using b As New SolidBrush(col.BackColor)
                            g.FillRectangle(b, r)
                        End Using
                    End If
                    g.DrawRectangle(Pens.LightGray, r.X, r.Y, r.Width, r.Height)
                    If cell IsNot Nothing Then DrawValue(g, cell.Value, r, col.HorizontalAlignment, If(cell.Font, If(col.Font, Font)), If(cell.CellType, col.CellType))
                    x += col.Width
                Next
                y += h
            Next
        End Sub

        Private Sub DrawValue(g As Graphics, v As Object, r As RectangleF, align As CellHorizontalAlignment, f As Font, type As Object)
            If v Is Nothing Then Return
            Dim box = TryCast(type, CellType.CheckBoxCellType)
            If box IsNot Nothing Then
                Dim isOn = CBool(v)
                Dim pic = If(isOn, box.Picture.True, box.Picture.False)
                Dim sq As New Rectangle(CInt(r.X + (r.Width - 20) / 2), CInt(r.Y + (r.Height - 20) / 2), 20, 20)
                If pic IsNot Nothing AndAlso pic.Width > 1 Then g.DrawImage(pic, sq) Else ControlPaint.DrawCheckBox(g, sq, If(isOn, ButtonState.Checked, ButtonState.Normal))
            ElseIf TypeOf v Is Image Then
                Dim img = DirectCast(v, Image)
                g.DrawImage(img, r.X + (r.Width - img.Width) / 2, r.Y + (r.Height - img.Height) / 2)
            Else
                Using sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Alignment = If(align = CellHorizontalAlignment.Right, StringAlignment.Far, If(align = CellHorizontalAlignment.Center, StringAlignment.Center, StringAlignment.Near))}
                    g.DrawString(v.ToString(), f, Brushes.Black, r, sf)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace FarPoint.Win.Spread.CellType

    Public Class CheckBoxPictures
        Public Property [False] As Image
        Public Property FalseDisabled As Image
        Public Property FalsePressed As Image
        Public Property Indeterminate As Image
        Public Property IndeterminateDisabled As Image
        Public Property IndeterminatePressed As Image
        Public Property [True] As Image
        Public Property TrueDisabled As Image
        Public Property TruePressed As Image
    End Class

    Public Class CheckBoxCellType
        Public ReadOnly Property Picture As New CheckBoxPictures
    End Class

    Public Class GeneralCellType
    End Class

    Public Class ImageCellType
    End Class

End Namespace
