' Stand-in for the FarPoint Spread grid control (FarPoint.Win, FarPoint.Win.Spread and its .CellType
' and .Model namespaces): a spread of sheets (rows, columns, cells) shown through a hosted
' DataGridView that is rebuilt from the active sheet whenever the sheet changes. Only the members
' garmeTro's forms and its common library use; styles that only dress the grid are plain properties.
Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType

Namespace FarPoint.Win
    Public Enum BackStyle
        [Default]
        Solid
    End Enum

    Public Enum VisualStyles
        Auto
        [On]
        Off
    End Enum
End Namespace

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum

    Public Enum SelectionPolicy
        [Single]
        MultiRange
    End Enum

    Public Enum SelectionUnit
        Cell
        Row
    End Enum
End Namespace

Namespace FarPoint.Win.Spread.CellType
    Public MustInherit Class BaseCellType
    End Class

    Public Class TextCellType
        Inherits BaseCellType

        Public Property WordWrap As Boolean
        Public Property Multiline As Boolean
    End Class

    ''' <summary>A cell drawn as a button showing Text; the colours only dress it.</summary>
    Public Class ButtonCellType
        Inherits BaseCellType

        Public Property Text As String
        Public Property TextColor As Color = SystemColors.ControlText
        Public Property ButtonColor As Color = SystemColors.Control
        Public Property ShadowSize As Integer
        Public Property BackgroundStyle As BackStyle
    End Class
End Namespace

Namespace FarPoint.Win.Spread
    Public Enum LegacyBehaviors
        None
    End Enum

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

    Public Enum OperationMode
        Normal
        ExtendedSelect
    End Enum

    Public Enum ScrollBarPolicy
        AsNeeded
        Always
        Never
    End Enum

    Public Class FlatScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property BackColor As Color
        Public Property BorderActiveColor As Color
        Public Property TrackBarBackColor As Color
    End Class

    Public Class FpScrollBarButtonCollection
        Public Sub New(buttons As String)
        End Sub
    End Class

    Public Class ScrollBarSettings
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Name As String
        Public Property Renderer As FlatScrollBarRenderer
    End Class

    ''' <summary>Style of a cell, row, column or header part. Only Font is drawn.</summary>
    Public Class SpreadStyle
        Private _font As Font
        Friend Sheet As SheetView
        Friend Position As Integer

        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Locked As Boolean
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Changed()
            End Set
        End Property

        Protected Sub Changed()
            If Sheet IsNot Nothing Then Sheet.Touch()
        End Sub

        ''' <summary>Takes the size of a collection's Default when created.</summary>
        Friend Overridable Sub CopyDefault(template As SpreadStyle)
        End Sub
    End Class

    Public Class Cell
        Inherits SpreadStyle
        Private _value As Object
        Private _cellType As BaseCellType

        Public Property VisualStyles As VisualStyles

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                Changed()
            End Set
        End Property

        Public Property CellType As BaseCellType
            Get
                Return _cellType
            End Get
            Set(value As BaseCellType)
                _cellType = value
                Changed()
            End Set
        End Property
    End Class

    Public Class Column
        Inherits SpreadStyle
        Private _label As String = ""
        Private _width As Single = 60
        Private _visible As Boolean = True

        Public Property Tag As Object
        Public Property Resizable As Boolean = True

        Public ReadOnly Property Index As Integer
            Get
                Return Position
            End Get
        End Property

        Public Property Label As String
            Get
                Return _label
            End Get
            Set(value As String)
                _label = value
                Changed()
            End Set
        End Property

        Public Property Width As Single
            Get
                Return _width
            End Get
            Set(value As Single)
                _width = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub CopyDefault(template As SpreadStyle)
            _width = DirectCast(template, Column).Width
        End Sub
    End Class

    ''' <summary>A row; it holds its own cells, so sorting moves them with it.</summary>
    Public Class Row
        Inherits SpreadStyle
        Private _height As Single = 20
        Friend ReadOnly Cells As New Dictionary(Of Integer, Cell)

        Public ReadOnly Property Index As Integer
            Get
                Return Position
            End Get
        End Property

        Public Property Height As Single
            Get
                Return _height
            End Get
            Set(value As Single)
                _height = value
                Changed()
            End Set
        End Property

        Friend Function CellAt(column As Integer) As Cell
            Dim c As Cell = Nothing
            If Not Cells.TryGetValue(column, c) Then
                c = New Cell With {.Sheet = Sheet}
                Cells(column) = c
            End If
            Return c
        End Function

        ''' <summary>The height that shows the whole text of the row's tallest cell.</summary>
        Public Function GetPreferredHeight() As Single
            Dim h = 0
            For Each kv In Cells
                If kv.Value.Value Is Nothing OrElse kv.Key >= Sheet.ColumnCount Then Continue For
                Dim wrap = TryCast(kv.Value.CellType, TextCellType)
                Dim width = If(wrap IsNot Nothing AndAlso wrap.WordWrap, CInt(Sheet.Columns(kv.Key).Width) - 4, Integer.MaxValue)
                Dim font = If(kv.Value.Font, If(Me.Font, Sheet.Font))
                h = Math.Max(h, TextRenderer.MeasureText(kv.Value.Value.ToString(), font, New Size(width, Integer.MaxValue), TextFormatFlags.WordBreak).Height)
            Next
            Return If(h > 0, h, Sheet.Rows.Default.Height)
        End Function

        Friend Overrides Sub CopyDefault(template As SpreadStyle)
            _height = DirectCast(template, Row).Height
        End Sub
    End Class

    ''' <summary>
    ''' Rows or columns of a sheet, or of a header part (no sheet): those grow on demand.
    ''' </summary>
    Public Class PartList(Of T As {SpreadStyle, New})
        Friend ReadOnly Items As New List(Of T)
        Private ReadOnly sheet As SheetView

        Friend Sub New(sheet As SheetView)
            Me.sheet = sheet
        End Sub

        Public ReadOnly Property [Default] As New T

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function [Get](index As Integer) As T
            If sheet Is Nothing AndAlso index >= Items.Count Then Resize(index + 1)
            Return Items(index)
        End Function

        Default Public ReadOnly Property Item(index As Integer) As T
            Get
                Return [Get](index)
            End Get
        End Property

        Friend Sub Resize(count As Integer)
            If Items.Count > count Then Items.RemoveRange(count, Items.Count - count)
            Do While Items.Count < count
                Dim part As New T With {.Sheet = sheet, .Position = Items.Count}
                part.CopyDefault([Default])
                Items.Add(part)
            Loop
        End Sub

        Friend Sub Renumber()
            For i = 0 To Items.Count - 1
                Items(i).Position = i
            Next
        End Sub
    End Class

    Public Class ColumnCollection
        Inherits PartList(Of Column)

        Friend Sub New(sheet As SheetView)
            MyBase.New(sheet)
        End Sub

        ''' <summary>The column with that label, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(label As String) As Column
            Get
                Return Items.Find(Function(c) c.Label = label)
            End Get
        End Property
    End Class

    ''' <summary>A header cell; in the column header its Value is the column's Label.</summary>
    Public Class HeaderCell
        Inherits SpreadStyle
        Private ReadOnly col As Column

        Friend Sub New(col As Column)
            Me.col = col
        End Sub

        Public Property Value As Object
            Get
                Return col.Label
            End Get
            Set(value As Object)
                col.Label = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
    End Class

    Public Class HeaderCells
        Private ReadOnly sheet As SheetView

        Friend Sub New(sheet As SheetView)
            Me.sheet = sheet
        End Sub

        ''' <summary>
        ''' The row argument is ignored, so every header row, and the row header too, gives the same
        ''' cell bound to the column's Label, unlike Spread, where each header row has cells and
        ''' values of its own.
        ''' </summary>
        Public Function [Get](row As Integer, column As Integer) As HeaderCell
            Return New HeaderCell(sheet.Columns(column))
        End Function
    End Class

    ''' <summary>Column header, row header, footer or filter bar of a sheet.</summary>
    Public Class SheetHeader
        Public Sub New(sheet As SheetView)
            Cells = New HeaderCells(sheet)
        End Sub

        Public ReadOnly Property Cells As HeaderCells
        Public ReadOnly Property DefaultStyle As New SpreadStyle
        Public ReadOnly Property Rows As New PartList(Of Row)(Nothing)
        Public ReadOnly Property Columns As New PartList(Of Column)(Nothing)
    End Class

    Public Class SheetCells
        Private ReadOnly sheet As SheetView

        Friend Sub New(sheet As SheetView)
            Me.sheet = sheet
        End Sub

        Public Function [Get](row As Integer, column As Integer) As Cell
            Return sheet.Rows.Items(row).CellAt(column)
        End Function

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return [Get](row, column)
            End Get
        End Property
    End Class

    Public Class SheetView
        Implements ISupportInitialize

        Friend Owner As FpSpread

        Public Sub New()
            Columns = New ColumnCollection(Me)
            Rows = New PartList(Of Row)(Me)
            Cells = New SheetCells(Me)
            ColumnHeader = New SheetHeader(Me)
            RowHeader = New SheetHeader(Me)
            ColumnFooter = New SheetHeader(Me)
            FilterBar = New SheetHeader(Me)
        End Sub

        Public ReadOnly Property Columns As ColumnCollection
        Public ReadOnly Property Rows As PartList(Of Row)
        Public ReadOnly Property Cells As SheetCells
        Public ReadOnly Property ColumnHeader As SheetHeader
        Public ReadOnly Property RowHeader As SheetHeader
        Public ReadOnly Property ColumnFooter As SheetHeader
        Public ReadOnly Property FilterBar As SheetHeader
        Public ReadOnly Property DefaultStyle As New SpreadStyle
        Public ReadOnly Property SheetCornerStyle As New SpreadStyle
        Public ReadOnly Property ColumnFooterSheetCornerStyle As New SpreadStyle
        Public ReadOnly Property FilterBarHeaderStyle As New SpreadStyle
        Public Property SheetName As String
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property OperationMode As OperationMode
        Public Property SelectionPolicy As Model.SelectionPolicy
        Public Property SelectionUnit As Model.SelectionUnit
        Public Property Protect As Boolean
        Public Property ActiveRowIndex As Integer
        Public Property ActiveColumnIndex As Integer

        Public ReadOnly Property Self As SheetView
            Get
                Return Me
            End Get
        End Property

        Public Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
            Set(value As Integer)
                Rows.Resize(value)
                Touch()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                Columns.Resize(value)
                Touch()
            End Set
        End Property

        Friend ReadOnly Property Font As Font
            Get
                Return If(Owner IsNot Nothing, Owner.Font, Control.DefaultFont)
            End Get
        End Property

        ''' <summary>
        ''' Only rows and columns are emptied here; the sheet's name, headers, styles and other
        ''' settings stay as they are, unlike Spread's Reset, which returns the whole sheet to its
        ''' default settings.
        ''' </summary>
        Public Sub Reset()
            RowCount = 0
            ColumnCount = 0
        End Sub

        ''' <summary>Makes the cell active; a shown spread selects it and scrolls to its row.</summary>
        Public Sub SetActiveCell(row As Integer, column As Integer)
            ActiveRowIndex = row
            ActiveColumnIndex = column
            If Owner IsNot Nothing Then Owner.ShowActive(Me)
        End Sub

        ''' <summary>
        ''' Orders the rows (with their cells) by the values in a column: numbers as numbers and
        ''' before text, text ordinally. Equal values keep their order.
        ''' </summary>
        Public Sub SortRows(column As Integer, ascending As Boolean, showIndicator As Boolean)
            ' The showIndicator argument is ignored and no sort glyph is drawn, unlike Spread,
            ' which marks the sorted column's header when it is true.
            Rows.Items.Sort(Function(a, b)
                                Dim d = CompareValues(a.CellAt(column).Value, b.CellAt(column).Value)
                                If Not ascending Then d = -d
                                Return If(d <> 0, d, a.Position - b.Position)
                            End Function)
            Rows.Renumber()
            Touch()
        End Sub

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim x = If(a, "").ToString(), y = If(b, "").ToString()
            Dim dx, dy As Double
            Dim nx = Double.TryParse(x, dx), ny = Double.TryParse(y, dy)
            If nx AndAlso ny Then Return dx.CompareTo(dy)
            If nx <> ny Then Return If(nx, -1, 1)
            Return String.CompareOrdinal(x, y)
        End Function

        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.SheetChanged(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SheetViewCollection
        Private ReadOnly owner As FpSpread
        Private ReadOnly list As New List(Of SheetView)

        Friend Sub New(owner As FpSpread)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As SheetView
            Get
                Return list(index)
            End Get
        End Property

        Public Sub Add(sheet As SheetView)
            sheet.Owner = owner
            list.Add(sheet)
            sheet.Touch()
        End Sub

        Public Sub AddRange(sheets As SheetView())
            For Each sheet In sheets
                Add(sheet)
            Next
        End Sub
    End Class

    Public Class CellClickEventArgs
        Inherits EventArgs

        Public Sub New(row As Integer, column As Integer, button As MouseButtons, columnHeader As Boolean)
            Me.Row = row
            Me.Column = column
            Me.Button = button
            Me.ColumnHeader = columnHeader
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
    End Class

    Public Class EditorNotifyEventArgs
        Inherits EventArgs

        Public Sub New(row As Integer, column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
    End Class

    ''' <summary>
    ''' The spread control: shows its active sheet in a read-only DataGridView. Its events are
    ''' raised after the grid has finished handling the mouse, so handlers may reload the sheet.
    ''' </summary>
    Public Class FpSpread
        Inherits UserControl
        Implements ISupportInitialize

        Private WithEvents grid As New DataGridView
        Private _activeSheetIndex As Integer
        Private pending As Boolean

        Public Event CellClick(sender As Object, e As CellClickEventArgs)
        Public Event CellDoubleClick(sender As Object, e As CellClickEventArgs)
        Public Event ButtonClicked(sender As Object, e As EditorNotifyEventArgs)

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            grid.Dock = DockStyle.Fill
            ' Cells can never be typed into here, unlike Spread, where the user edits cells in
            ' place unless they are locked on a protected sheet.
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            grid.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            Controls.Add(grid)
        End Sub

        ''' <summary>
        ''' A spread with one sheet whose columns come from the resource: a string of column labels
        ''' separated by "|", each optionally followed by ":" and its width in pixels.
        ''' </summary>
        Public Sub New(legacy As LegacyBehaviors, resource As Object)
            Me.New()
            Dim specs = If(resource, "").ToString().Split("|"c)
            Dim sheet As New SheetView With {.ColumnCount = specs.Length}
            For i = 0 To specs.Length - 1
                Dim parts = specs(i).Split(":"c)
                sheet.Columns(i).Label = parts(0)
                If parts.Length > 1 Then sheet.Columns(i).Width = CSng(Val(parts(1)))
            Next
            Sheets.Add(sheet)
        End Sub

        Public ReadOnly Property Sheets As SheetViewCollection
        Public ReadOnly Property HorizontalScrollBar As New ScrollBarSettings
        Public ReadOnly Property VerticalScrollBar As New ScrollBarSettings
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy

        Public Property ActiveSheetIndex As Integer
            Get
                Return _activeSheetIndex
            End Get
            Set(value As Integer)
                _activeSheetIndex = value
                SheetChanged(ActiveSheet)
            End Set
        End Property

        Public Property ActiveSheet As SheetView
            Get
                Return If(_activeSheetIndex < Sheets.Count, Sheets(_activeSheetIndex), Nothing)
            End Get
            Set(value As SheetView)
                For i = 0 To Sheets.Count - 1
                    If Sheets(i) Is value Then ActiveSheetIndex = i
                Next
            End Set
        End Property

        Public Function GetSheet(index As Integer) As SheetView
            Return Sheets(index)
        End Function

        ''' <summary>Schedules one rebuild of the grid for any number of changes to the sheet.</summary>
        Friend Sub SheetChanged(sheet As SheetView)
            If sheet Is ActiveSheet AndAlso Not pending AndAlso IsHandleCreated Then
                pending = True
                BeginInvoke(New MethodInvoker(AddressOf Rebuild))
            End If
        End Sub

        Friend Sub ShowActive(sheet As SheetView)
            If sheet Is ActiveSheet AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SelectActive))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            grid.ContextMenuStrip = ContextMenuStrip
        End Sub

        Private Sub Rebuild()
            pending = False
            If IsDisposed Then Return
            Dim top = grid.FirstDisplayedScrollingRowIndex
            grid.Rows.Clear()
            grid.Columns.Clear()
            Dim sheet = ActiveSheet
            If sheet Is Nothing OrElse sheet.ColumnCount = 0 Then Return
            If sheet.ColumnHeader.Rows.Count > 0 Then grid.ColumnHeadersHeight = Math.Max(4, CInt(sheet.ColumnHeader.Rows(0).Height))
            If sheet.RowHeader.Columns.Count > 0 Then grid.RowHeadersWidth = Math.Max(4, CInt(sheet.RowHeader.Columns(0).Width))
            For Each col In sheet.Columns.Items
                grid.Columns.Add(New DataGridViewTextBoxColumn With {
                    .HeaderText = col.Label, .Width = Math.Max(2, CInt(col.Width)),
                    .Visible = col.Visible, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Next
            If sheet.RowCount > 0 Then grid.Rows.Add(sheet.RowCount)
            For Each row In sheet.Rows.Items
                Dim gridRow = grid.Rows(row.Index)
                gridRow.HeaderCell.Value = (row.Index + 1).ToString()
                gridRow.Height = Math.Max(3, CInt(row.Height))
                If row.Font IsNot Nothing Then gridRow.DefaultCellStyle.Font = row.Font
                For Each kv In row.Cells
                    If kv.Key >= sheet.ColumnCount Then Continue For
                    Dim c = kv.Value
                    Dim button = TryCast(c.CellType, ButtonCellType)
                    If button IsNot Nothing Then
                        gridRow.Cells(kv.Key) = New DataGridViewButtonCell
                        gridRow.Cells(kv.Key).Value = button.Text
                    Else
                        gridRow.Cells(kv.Key).Value = c.Value
                    End If
                    If c.Font IsNot Nothing Then gridRow.Cells(kv.Key).Style.Font = c.Font
                    Dim text = TryCast(c.CellType, TextCellType)
                    If text IsNot Nothing AndAlso text.WordWrap Then gridRow.Cells(kv.Key).Style.WrapMode = DataGridViewTriState.True
                Next
            Next
            grid.ClearSelection()
            If top > 0 AndAlso top < grid.Rows.Count Then grid.FirstDisplayedScrollingRowIndex = top
        End Sub

        Private Sub SelectActive()
            Dim sheet = ActiveSheet
            Dim r = sheet.ActiveRowIndex, c = sheet.ActiveColumnIndex
            If IsDisposed OrElse r < 0 OrElse r >= grid.Rows.Count Then Return
            If c < 0 OrElse c >= grid.Columns.Count OrElse Not grid.Columns(c).Visible Then
                c = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(col) col.Visible).Index
            End If
            grid.CurrentCell = grid(c, r)
            grid.Rows(r).Selected = True
        End Sub

        Private Sub grid_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles grid.CellMouseDown
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            ActiveSheet.ActiveRowIndex = e.RowIndex
            ActiveSheet.ActiveColumnIndex = e.ColumnIndex
            If e.Button = MouseButtons.Right Then grid.CurrentCell = grid(e.ColumnIndex, e.RowIndex)
        End Sub

        Private Sub grid_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles grid.CellMouseClick
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim isButton = e.Button = MouseButtons.Left AndAlso TypeOf ActiveSheet.Cells(e.RowIndex, e.ColumnIndex).CellType Is ButtonCellType
            RaiseLater(New CellClickEventArgs(e.RowIndex, e.ColumnIndex, e.Button, False), isButton)
        End Sub

        Private Sub grid_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles grid.ColumnHeaderMouseClick
            RaiseLater(New CellClickEventArgs(0, e.ColumnIndex, e.Button, True), False)
        End Sub

        Private Sub RaiseLater(args As CellClickEventArgs, isButton As Boolean)
            ' Posting through BeginInvoke makes CellClick and ButtonClicked run only after the
            ' current mouse message has returned, unlike Spread, which raises them while it
            ' handles the click.
            BeginInvoke(New MethodInvoker(
                Sub()
                    RaiseEvent CellClick(Me, args)
                    If isButton Then RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(args.Row, args.Column))
                End Sub))
        End Sub

        Private Sub grid_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles grid.CellMouseDoubleClick
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim args As New CellClickEventArgs(e.RowIndex, e.ColumnIndex, e.Button, False)
            ' CellDoubleClick is also posted rather than raised at once, unlike Spread, which
            ' raises it during the double-click itself.
            BeginInvoke(New MethodInvoker(Sub() RaiseEvent CellDoubleClick(Me, args)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
