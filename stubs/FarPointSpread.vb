' Stand-in for the FarPoint.Win.Spread grid (FpSpread with its SheetView, cell types and events), which no
' registry serves: FpSpread hosts a DataGridView, SheetView keeps the data model (cells with Value, Locked
' and CellType, columns found by index or Tag) and both stay in sync; a person's clicks raise the events.
Imports System.ComponentModel

Namespace FarPoint.Win
    ''' <summary>
    ''' These four enums carry one member each here, while the library's own enums offer more
    ''' choices, such as left and right alignments beside Center.
    ''' </summary>
    Public Enum RenderStyle
        Normal
    End Enum

    Public Enum HorizontalAlignment
        Center
    End Enum

    Public Enum VerticalAlignment
        Center
    End Enum

    Public Enum ButtonAlign
        Right
    End Enum

    ''' <summary>
    ''' The picture only stores what it is given, and nothing in this stub ever paints it, so a
    ''' check box cell's background image does not show, whereas Spread draws it in the cell.
    ''' </summary>
    Public Class Picture
        Private ReadOnly image As Image
        Private ReadOnly style As RenderStyle
        Private ReadOnly backColor As Color
        Private ReadOnly transparency As Integer
        Private ReadOnly hAlign As HorizontalAlignment
        Private ReadOnly vAlign As VerticalAlignment

        Public Sub New(image As Image, style As RenderStyle, backColor As Color, transparency As Integer,
                       hAlign As HorizontalAlignment, vAlign As VerticalAlignment)
            Me.image = image
            Me.style = style
            Me.backColor = backColor
            Me.transparency = transparency
            Me.hAlign = hAlign
            Me.vAlign = vAlign
        End Sub
    End Class
End Namespace

Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum

    Public Enum SelectionPolicy
        [Single]
    End Enum

    Public Enum SelectionUnit
        Cell
        Row
    End Enum
End Namespace

Namespace FarPoint.Win.Spread.CellType
    Public Class CheckBoxCellType
        Public Property BackgroundImage As FarPoint.Win.Picture
    End Class

    Public Class ComboBoxCellType
        Public Property Items As String() = New String() {}
        ''' <summary>
        ''' AllowEditorVerticalAlign and ButtonAlign are kept but never read, so the grid's list
        ''' cells look the same whatever they hold, whereas Spread places the drop-down button by
        ''' ButtonAlign.
        ''' </summary>
        Public Property AllowEditorVerticalAlign As Boolean
        Public Property ButtonAlign As FarPoint.Win.ButtonAlign
    End Class
End Namespace

Namespace FarPoint.Win.Spread
    ''' <summary>
    ''' Spread also offers Always, and has a matching policy for the vertical bar; this stub knows
    ''' two values and lets only the horizontal bar be set.
    ''' </summary>
    Public Enum ScrollBarPolicy
        AsNeeded
        Never
    End Enum

    ''' <summary>
    ''' Spread's OperationMode also has ReadOnly, RowMode, MultiSelect and ExtendedSelect; this stub
    ''' knows only these two, and treats any mode but Normal as locking every cell and selecting
    ''' whole rows (see Rebuild and Locked).
    ''' </summary>
    Public Enum OperationMode
        Normal
        SingleSelect
    End Enum

    ''' <summary>
    ''' General is drawn left-aligned for every value here (see GridAlignment), whereas Spread's
    ''' General puts text on the left and numbers on the right; Spread also offers Left and Right.
    ''' </summary>
    Public Enum CellHorizontalAlignment
        General
        Center
    End Enum

    Public Enum CellVerticalAlignment
        General
        Center
    End Enum

    Public Class CellClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
        Public ReadOnly Property RowHeader As Boolean

        Public Sub New(row As Integer, column As Integer, button As MouseButtons, columnHeader As Boolean, rowHeader As Boolean)
            Me.Row = row
            Me.Column = column
            Me.Button = button
            Me.ColumnHeader = columnHeader
            Me.RowHeader = rowHeader
        End Sub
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

    ''' A style whose settings are kept; the grid follows the sheet's DefaultStyle (colours; Locked of cells not set).
    Public Class StyleInfo
        Private ReadOnly changed As Action
        Private backColorValue As Color = Color.Empty
        Private foreColorValue As Color = Color.Empty
        Private lockedValue As Boolean
        Private verticalValue As CellVerticalAlignment

        Friend Sub New(changed As Action)
            Me.changed = changed
        End Sub

        Public Property BackColor As Color
            Get
                Return backColorValue
            End Get
            Set(value As Color)
                backColorValue = value
                changed?.Invoke()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return foreColorValue
            End Get
            Set(value As Color)
                foreColorValue = value
                changed?.Invoke()
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                Return lockedValue
            End Get
            Set(value As Boolean)
                lockedValue = value
                changed?.Invoke()
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return verticalValue
            End Get
            Set(value As CellVerticalAlignment)
                verticalValue = value
                changed?.Invoke()
            End Set
        End Property
    End Class

    ''' One cell of the sheet (or of its column header). Sheet is Nothing for a cell outside the sheet.
    Public Class Cell
        Friend ReadOnly Sheet As SheetView
        Friend ReadOnly RowIndex As Integer
        Friend ReadOnly ColumnIndex As Integer
        Friend ReadOnly IsHeader As Boolean
        Private valueData As Object
        Private lockedData As Boolean?
        Private cellTypeData As Object

        Friend Sub New(sheet As SheetView, row As Integer, column As Integer, isHeader As Boolean)
            Me.Sheet = sheet
            RowIndex = row
            ColumnIndex = column
            Me.IsHeader = isHeader
        End Sub

        Public Property Value As Object
            Get
                Return valueData
            End Get
            Set(value As Object)
                valueData = value
                Sheet?.CellChanged(Me)
            End Set
        End Property

        Public Property Locked As Boolean
            Get
                If lockedData.HasValue Then Return lockedData.Value
                Return Sheet IsNot Nothing AndAlso Sheet.DefaultStyle.Locked
            End Get
            Set(value As Boolean)
                lockedData = value
                Sheet?.CellChanged(Me)
            End Set
        End Property

        Public Property CellType As Object
            Get
                Return cellTypeData
            End Get
            Set(value As Object)
                cellTypeData = value
                Sheet?.CellChanged(Me)
            End Set
        End Property

        ''' A value a person entered in the grid: kept without writing it back to the grid.
        Friend Sub SetFromGrid(value As Object)
            valueData = value
        End Sub
    End Class

    Public Class CellCollection
        Private ReadOnly sheet As SheetView
        Private ReadOnly isHeader As Boolean
        Private ReadOnly store As New Dictionary(Of Long, Cell)

        Friend Sub New(sheet As SheetView, isHeader As Boolean)
            Me.sheet = sheet
            Me.isHeader = isHeader
        End Sub

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return [Get](row, column)
            End Get
        End Property

        Public Function [Get](row As Integer, column As Integer) As Cell
            If row < 0 OrElse column < 0 Then Return New Cell(Nothing, row, column, isHeader)
            Dim key = (CLng(row) << 32) Or CLng(column)
            Dim found As Cell = Nothing
            If Not store.TryGetValue(key, found) Then
                found = New Cell(sheet, row, column, isHeader)
                store(key) = found
            End If
            Return found
        End Function

        Friend Function Find(row As Integer, column As Integer) As Cell
            Dim found As Cell = Nothing
            store.TryGetValue((CLng(row) << 32) Or CLng(column), found)
            Return found
        End Function

        ''' Drops every cell outside rowLimit x columnLimit.
        Friend Sub Trim(rowLimit As Integer, columnLimit As Integer)
            For Each key In store.Keys.ToList()
                Dim c = store(key)
                If c.RowIndex >= rowLimit OrElse c.ColumnIndex >= columnLimit Then store.Remove(key)
            Next
        End Sub

        Friend Sub Clear()
            store.Clear()
        End Sub
    End Class

    Public Class Column
        Private ReadOnly owner As ColumnCollection
        Private tagValue As Object
        Private visibleValue As Boolean = True
        Private widthValue As Single = 60.0!
        Private cellTypeValue As Object
        Private horizontalValue As CellHorizontalAlignment
        Private verticalValue As CellVerticalAlignment
        Private resizableValue As Boolean = True

        Friend Sub New(owner As ColumnCollection)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return owner.IndexOf(Me)
            End Get
        End Property

        ''' The header text: it is the column header's cell of this column.
        Public Property Label As String
            Get
                If owner.Sheet Is Nothing OrElse Index < 0 Then Return ""
                Dim v = owner.Sheet.ColumnHeader.Cells(0, Index).Value
                Return If(v Is Nothing, "", v.ToString())
            End Get
            Set(value As String)
                If owner.Sheet IsNot Nothing AndAlso Index >= 0 Then owner.Sheet.ColumnHeader.Cells(0, Index).Value = value
            End Set
        End Property

        Public Property Tag As Object
            Get
                Return tagValue
            End Get
            Set(value As Object)
                tagValue = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(value As Boolean)
                visibleValue = value
                owner.Changed(Me)
            End Set
        End Property

        Public Property Width As Single
            Get
                Return widthValue
            End Get
            Set(value As Single)
                widthValue = value
                owner.Changed(Me)
            End Set
        End Property

        Public Property CellType As Object
            Get
                Return cellTypeValue
            End Get
            Set(value As Object)
                cellTypeValue = value
                owner.Changed(Me)
            End Set
        End Property

        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return horizontalValue
            End Get
            Set(value As CellHorizontalAlignment)
                horizontalValue = value
                owner.Changed(Me)
            End Set
        End Property

        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return verticalValue
            End Get
            Set(value As CellVerticalAlignment)
                verticalValue = value
                owner.Changed(Me)
            End Set
        End Property

        Public Property Resizable As Boolean
            Get
                Return resizableValue
            End Get
            Set(value As Boolean)
                resizableValue = value
                owner.Changed(Me)
            End Set
        End Property
    End Class

    ''' The columns of a sheet (Sheet set) or of its row header (Sheet Nothing, changes go to header).
    Public Class ColumnCollection
        Friend ReadOnly Sheet As SheetView
        Private ReadOnly header As SheetHeader
        Private ReadOnly list As New List(Of Column)
        Private defaultColumn As Column

        Friend Sub New(sheet As SheetView, header As SheetHeader)
            Me.Sheet = sheet
            Me.header = header
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return list(index)
            End Get
        End Property

        ''' The column whose Tag (or, failing that, Label) is the given text; Nothing when none.
        Default Public ReadOnly Property Item(tag As String) As Column
            Get
                For Each c In list
                    If c.Tag IsNot Nothing AndAlso c.Tag.ToString() = tag Then Return c
                Next
                For Each c In list
                    If c.Label = tag Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function [Get](index As Integer) As Column
            Return list(index)
        End Function

        Public ReadOnly Property [Default] As Column
            Get
                If defaultColumn Is Nothing Then defaultColumn = New Column(Me)
                Return defaultColumn
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Friend Function IndexOf(c As Column) As Integer
            Return list.IndexOf(c)
        End Function

        Friend Sub Resize(count As Integer)
            While list.Count > count
                list.RemoveAt(list.Count - 1)
            End While
            While list.Count < count
                list.Add(New Column(Me))
            End While
        End Sub

        Friend Sub Changed(c As Column)
            If Sheet IsNot Nothing Then
                If c Is defaultColumn Then Return
                Sheet.ColumnChanged(c.Index)
            ElseIf header IsNot Nothing Then
                header.Changed()
            End If
        End Sub
    End Class

    ''' A header, footer or filter-bar area of a sheet.
    Public Class SheetHeader
        Private ReadOnly sheet As SheetView
        Private ReadOnly ownColumns As ColumnCollection
        Private visibleValue As Boolean = True

        Friend Sub New(sheet As SheetView, isRowHeader As Boolean)
            Me.sheet = sheet
            DefaultStyle = New StyleInfo(Nothing)
            If isRowHeader Then
                ownColumns = New ColumnCollection(Nothing, Me)
                ownColumns.Resize(1)
            Else
                Cells = New CellCollection(sheet, True)
            End If
        End Sub

        Public ReadOnly Property DefaultStyle As StyleInfo
        Public ReadOnly Property Cells As CellCollection

        Public ReadOnly Property Columns As ColumnCollection
            Get
                Return If(ownColumns, sheet.Columns)
            End Get
        End Property

        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                If ownColumns Is Nothing Then
                    sheet.ColumnCount = value
                Else
                    ownColumns.Resize(value)
                    Changed()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Here Visible changes the grid only for the row header: the column header stays shown,
        ''' and the footer and filter bar are never drawn at all, whereas Spread shows or hides each
        ''' of these areas by this flag.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(value As Boolean)
                visibleValue = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            sheet.LayoutChanged()
        End Sub
    End Class

    Public Class SheetView
        Implements ISupportInitialize

        Friend Owner As FpSpread
        Private rowCountValue As Integer
        Private activeRow As Integer
        Private modeValue As OperationMode
        Private unitValue As Model.SelectionUnit

        Public Sub New()
            Cells = New CellCollection(Me, False)
            Columns = New ColumnCollection(Me, Nothing)
            DefaultStyle = New StyleInfo(AddressOf LayoutChanged)
            ColumnHeader = New SheetHeader(Me, False)
            RowHeader = New SheetHeader(Me, True)
            ColumnFooter = New SheetHeader(Me, False)
            FilterBar = New SheetHeader(Me, False)
            ColumnFooterSheetCornerStyle = New StyleInfo(Nothing)
            FilterBarHeaderStyle = New StyleInfo(Nothing)
            SheetCornerStyle = New StyleInfo(Nothing)
        End Sub

        Public ReadOnly Property Cells As CellCollection
        Public ReadOnly Property Columns As ColumnCollection
        Public ReadOnly Property DefaultStyle As StyleInfo
        Public ReadOnly Property ColumnHeader As SheetHeader
        Public ReadOnly Property RowHeader As SheetHeader
        Public ReadOnly Property ColumnFooter As SheetHeader
        Public ReadOnly Property FilterBar As SheetHeader
        ''' <summary>
        ''' These three styles, like each header's DefaultStyle, are built with no change callback,
        ''' so setting their colours never reaches the grid, whereas Spread paints the corners and
        ''' header areas with them.
        ''' </summary>
        Public ReadOnly Property ColumnFooterSheetCornerStyle As StyleInfo
        Public ReadOnly Property FilterBarHeaderStyle As StyleInfo
        Public ReadOnly Property SheetCornerStyle As StyleInfo
        Public Property SheetName As String = ""
        ''' <summary>
        ''' ReferenceStyle and SelectionPolicy are only stored and nothing in this stub reads them,
        ''' whereas Spread uses them for cell references in formulas and for how cells may be
        ''' selected.
        ''' </summary>
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property SelectionPolicy As Model.SelectionPolicy

        Public Property RowCount As Integer
            Get
                Return rowCountValue
            End Get
            Set(value As Integer)
                Cells.Trim(Math.Min(rowCountValue, Math.Max(value, 0)), Integer.MaxValue)
                rowCountValue = Math.Max(value, 0)
                LayoutChanged()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return Columns.Count
            End Get
            Set(value As Integer)
                value = Math.Max(value, 0)
                Cells.Trim(Integer.MaxValue, Math.Min(Columns.Count, value))
                ColumnHeader.Cells.Trim(Integer.MaxValue, Math.Min(Columns.Count, value))
                Columns.Resize(value)
                LayoutChanged()
            End Set
        End Property

        Public Property OperationMode As OperationMode
            Get
                Return modeValue
            End Get
            Set(value As OperationMode)
                modeValue = value
                LayoutChanged()
            End Set
        End Property

        Public Property SelectionUnit As Model.SelectionUnit
            Get
                Return unitValue
            End Get
            Set(value As Model.SelectionUnit)
                unitValue = value
                LayoutChanged()
            End Set
        End Property

        ''' The row of the grid's current cell (kept in step by the grid).
        Public Property ActiveRowIndex As Integer
            Get
                Return activeRow
            End Get
            Set(value As Integer)
                activeRow = value
                Owner?.ShowActiveRow(Me)
            End Set
        End Property

        Friend Sub SetActiveRowFromGrid(row As Integer)
            activeRow = row
        End Sub

        ''' Back to an empty sheet with default settings.
        Public Sub Reset()
            Cells.Clear()
            ColumnHeader.Cells.Clear()
            Columns.Resize(0)
            rowCountValue = 0
            activeRow = 0
            modeValue = OperationMode.Normal
            unitValue = Model.SelectionUnit.Cell
            LayoutChanged()
        End Sub

        Friend Function EffectiveCellType(row As Integer, column As Integer) As Object
            Dim c = Cells.Find(row, column)
            If c IsNot Nothing AndAlso c.CellType IsNot Nothing Then Return c.CellType
            If column < Columns.Count Then Return Columns(column).CellType
            Return Nothing
        End Function

        Friend Sub CellChanged(c As Cell)
            If c.IsHeader Then
                ColumnChanged(c.ColumnIndex)
            Else
                Owner?.ShowCell(Me, c.RowIndex, c.ColumnIndex)
            End If
        End Sub

        Friend Sub ColumnChanged(column As Integer)
            Owner?.ShowColumn(Me, column)
        End Sub

        Friend Sub LayoutChanged()
            Owner?.Rebuild(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SheetViewCollection
        Private ReadOnly spread As FpSpread
        Private ReadOnly list As New List(Of SheetView)

        Friend Sub New(spread As FpSpread)
            Me.spread = spread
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

        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets
                s.Owner = spread
                list.Add(s)
            Next
            If spread.ActiveSheet Is Nothing AndAlso list.Count > 0 Then spread.ActiveSheet = list(0)
        End Sub
    End Class

    ''' The grid control: shows its active sheet in a hosted DataGridView.
    Public Class FpSpread
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly grid As New DataGridView
        Private activeSheetValue As SheetView
        Private scrollPolicy As ScrollBarPolicy
        Private initializing As Boolean
        Private pushing As Integer

        Public Event CellClick As EventHandler(Of CellClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of CellClickEventArgs)
        Public Event ButtonClicked As EventHandler(Of EditorNotifyEventArgs)

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            grid.Dock = DockStyle.Fill
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AllowUserToResizeRows = False
            grid.AllowUserToOrderColumns = False
            grid.MultiSelect = False
            grid.RowHeadersVisible = False
            AddHandler grid.CellMouseClick, AddressOf GridCellMouseClick
            AddHandler grid.ColumnHeaderMouseClick, AddressOf GridHeaderMouseClick
            AddHandler grid.RowHeaderMouseClick, AddressOf GridHeaderMouseClick
            AddHandler grid.CellMouseDoubleClick, AddressOf GridCellMouseDoubleClick
            AddHandler grid.CurrentCellDirtyStateChanged, AddressOf GridDirtyStateChanged
            AddHandler grid.CellValueChanged, AddressOf GridCellValueChanged
            AddHandler grid.CurrentCellChanged, AddressOf GridCurrentCellChanged
            AddHandler grid.DataError, AddressOf GridDataError
            Controls.Add(grid)
        End Sub

        Public ReadOnly Property Sheets As SheetViewCollection

        Public Property ActiveSheet As SheetView
            Get
                Return activeSheetValue
            End Get
            Set(value As SheetView)
                activeSheetValue = value
                If value IsNot Nothing Then value.Owner = Me
                Rebuild(value)
            End Set
        End Property

        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
            Get
                Return scrollPolicy
            End Get
            Set(value As ScrollBarPolicy)
                scrollPolicy = value
                grid.ScrollBars = If(value = ScrollBarPolicy.Never, ScrollBars.Vertical, ScrollBars.Both)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Rebuild(activeSheetValue)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            grid.Focus()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            grid.ContextMenuStrip = ContextMenuStrip
        End Sub

        Private Function Showing(sheet As SheetView) As Boolean
            Return Not initializing AndAlso sheet IsNot Nothing AndAlso sheet Is activeSheetValue
        End Function

        ''' Lays the whole active sheet out again: columns, rows, every cell.
        Friend Sub Rebuild(sheet As SheetView)
            If Not Showing(sheet) Then Return
            pushing += 1
            Try
                grid.Rows.Clear()
                grid.Columns.Clear()
                Dim readOnlySheet = sheet.OperationMode <> OperationMode.Normal
                grid.SelectionMode = If(readOnlySheet OrElse sheet.SelectionUnit = Model.SelectionUnit.Row,
                                        DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
                grid.RowHeadersVisible = sheet.RowHeader.Visible AndAlso sheet.RowHeader.ColumnCount > 0
                If sheet.RowHeader.ColumnCount > 0 Then
                    grid.RowHeadersWidth = Math.Max(4, CInt(sheet.RowHeader.Columns(0).Width))
                End If
                grid.RowHeadersWidthSizeMode = If(sheet.RowHeader.Columns.Default.Resizable,
                                                  DataGridViewRowHeadersWidthSizeMode.EnableResizing,
                                                  DataGridViewRowHeadersWidthSizeMode.DisableResizing)
                grid.DefaultCellStyle.BackColor = If(sheet.DefaultStyle.BackColor.IsEmpty, SystemColors.Window, sheet.DefaultStyle.BackColor)
                grid.DefaultCellStyle.ForeColor = If(sheet.DefaultStyle.ForeColor.IsEmpty, SystemColors.ControlText, sheet.DefaultStyle.ForeColor)
                For c = 0 To sheet.ColumnCount - 1
                    Dim gc As New DataGridViewColumn(NewGridCell(sheet.Columns(c).CellType))
                    gc.SortMode = DataGridViewColumnSortMode.NotSortable
                    gc.MinimumWidth = 2
                    grid.Columns.Add(gc)
                    ApplyColumn(sheet, c)
                Next
                If sheet.ColumnCount > 0 AndAlso sheet.RowCount > 0 Then
                    grid.Rows.Add(sheet.RowCount)
                    For r = 0 To sheet.RowCount - 1
                        For c = 0 To sheet.ColumnCount - 1
                            ApplyCell(sheet, r, c)
                        Next
                    Next
                End If
            Finally
                pushing -= 1
            End Try
        End Sub

        Friend Sub ShowColumn(sheet As SheetView, column As Integer)
            If Not Showing(sheet) OrElse column < 0 OrElse column >= grid.ColumnCount Then Return
            pushing += 1
            Try
                ApplyColumn(sheet, column)
                For r = 0 To grid.RowCount - 1
                    ApplyCell(sheet, r, column)
                Next
            Finally
                pushing -= 1
            End Try
        End Sub

        Friend Sub ShowCell(sheet As SheetView, row As Integer, column As Integer)
            If Not Showing(sheet) Then Return
            pushing += 1
            Try
                ApplyCell(sheet, row, column)
            Finally
                pushing -= 1
            End Try
        End Sub

        Friend Sub ShowActiveRow(sheet As SheetView)
            If Not Showing(sheet) Then Return
            Dim row = sheet.ActiveRowIndex
            If row < 0 OrElse row >= grid.RowCount Then Return
            For Each gc As DataGridViewColumn In grid.Columns
                If gc.Visible Then
                    grid.CurrentCell = grid.Rows(row).Cells(gc.Index)
                    Return
                End If
            Next
        End Sub

        Private Sub ApplyColumn(sheet As SheetView, column As Integer)
            Dim col = sheet.Columns(column)
            Dim gc = grid.Columns(column)
            gc.HeaderText = col.Label
            gc.Visible = col.Visible
            gc.Width = Math.Max(2, CInt(Math.Round(col.Width)))
            gc.Resizable = If(col.Resizable, DataGridViewTriState.True, DataGridViewTriState.False)
            gc.DefaultCellStyle.Alignment = GridAlignment(col.HorizontalAlignment, col.VerticalAlignment)
            gc.CellTemplate = NewGridCell(col.CellType)
        End Sub

        Private Shared Function GridAlignment(h As CellHorizontalAlignment, v As CellVerticalAlignment) As DataGridViewContentAlignment
            If v = CellVerticalAlignment.Center Then
                Return If(h = CellHorizontalAlignment.Center, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleLeft)
            End If
            Return If(h = CellHorizontalAlignment.Center, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.TopLeft)
        End Function

        Private Shared Function NewGridCell(cellType As Object) As DataGridViewCell
            If TypeOf cellType Is CellType.CheckBoxCellType Then Return New DataGridViewCheckBoxCell()
            If TypeOf cellType Is CellType.ComboBoxCellType Then Return New DataGridViewComboBoxCell()
            Return New DataGridViewTextBoxCell()
        End Function

        ''' Puts one model cell into the grid: the right kind of grid cell, its value and its lock.
        Private Sub ApplyCell(sheet As SheetView, row As Integer, column As Integer)
            If row < 0 OrElse row >= grid.RowCount OrElse column < 0 OrElse column >= grid.ColumnCount Then Return
            Dim kind = sheet.EffectiveCellType(row, column)
            Dim gridRow = grid.Rows(row)
            Dim gc = gridRow.Cells(column)
            Dim wanted = NewGridCell(kind)
            If gc.GetType() IsNot wanted.GetType() Then
                gridRow.Cells(column) = wanted
                gc = wanted
            End If
            Dim data = sheet.Cells.Find(row, column)
            Dim value = If(data Is Nothing, Nothing, data.Value)
            Dim combo = TryCast(kind, CellType.ComboBoxCellType)
            If combo IsNot Nothing Then
                Dim gridCombo = DirectCast(gc, DataGridViewComboBoxCell)
                Dim items = If(combo.Items, New String() {})
                If Not gridCombo.Items.Cast(Of Object)().Select(Function(o) CStr(o)).SequenceEqual(items) Then
                    gridCombo.Items.Clear()
                    gridCombo.Items.AddRange(items.Cast(Of Object)().ToArray())
                End If
                ' A value outside the list shows as an empty choice.
                gc.Value = If(TypeOf value Is String AndAlso items.Contains(CStr(value)), value, Nothing)
            ElseIf TypeOf kind Is CellType.CheckBoxCellType Then
                gc.Value = AsChecked(value)
            Else
                gc.Value = value
            End If
            ' Tick boxes are ticked by this control (see GridCellMouseClick), never by the grid's own editing.
            gc.ReadOnly = TypeOf gc Is DataGridViewCheckBoxCell OrElse Locked(sheet, data)
            If gc Is grid.CurrentCell AndAlso grid.IsCurrentCellInEditMode AndAlso grid.EditingControl IsNot Nothing Then
                grid.RefreshEdit()
            End If
        End Sub

        ''' <summary>
        ''' A locked cell is read-only here on its own, whereas in Spread locking takes effect only
        ''' while the sheet's Protect setting is on, which this stub does not have.
        ''' </summary>
        Private Shared Function Locked(sheet As SheetView, data As Cell) As Boolean
            Return sheet.OperationMode <> OperationMode.Normal OrElse If(data Is Nothing, sheet.DefaultStyle.Locked, data.Locked)
        End Function

        Private Shared Function AsChecked(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            Try
                Return CBool(value)
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function

        Private Sub GridHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If activeSheetValue Is Nothing Then Return
            RaiseEvent CellClick(Me, New CellClickEventArgs(Math.Max(e.RowIndex, 0), Math.Max(e.ColumnIndex, 0), e.Button,
                                                            e.RowIndex < 0, e.ColumnIndex < 0))
        End Sub

        ''' A left click on an unlocked tick box flips it and raises ButtonClicked; one on a choice cell opens its list.
        Private Sub GridCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            ' Header clicks come through GridHeaderMouseClick.
            Dim sheet = activeSheetValue
            If sheet Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse
               e.RowIndex >= grid.RowCount OrElse e.ColumnIndex >= grid.ColumnCount Then Return
            Dim gc = grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If e.Button = MouseButtons.Left AndAlso TypeOf gc Is DataGridViewCheckBoxCell Then
                Dim data = sheet.Cells(e.RowIndex, e.ColumnIndex)
                If Not Locked(sheet, data) Then
                    data.Value = Not AsChecked(data.Value)
                    RaiseEvent ButtonClicked(Me, New EditorNotifyEventArgs(e.RowIndex, e.ColumnIndex))
                End If
            End If
            RaiseEvent CellClick(Me, New CellClickEventArgs(e.RowIndex, e.ColumnIndex, e.Button, False, False))
            If e.Button = MouseButtons.Left AndAlso TypeOf gc Is DataGridViewComboBoxCell AndAlso Not gc.ReadOnly AndAlso
               gc Is grid.CurrentCell Then
                grid.BeginEdit(False)
                Dim box = TryCast(grid.EditingControl, ComboBox)
                If box IsNot Nothing Then box.DroppedDown = True
            End If
        End Sub

        Private Sub GridCellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If activeSheetValue Is Nothing OrElse (e.RowIndex < 0 AndAlso e.ColumnIndex < 0) Then Return
            RaiseEvent CellDoubleClick(Me, New CellClickEventArgs(Math.Max(e.RowIndex, 0), Math.Max(e.ColumnIndex, 0), e.Button,
                                                                  e.RowIndex < 0, e.ColumnIndex < 0))
        End Sub

        ''' A pick from a list is taken into the model at once, not when the cell is left.
        Private Sub GridDirtyStateChanged(sender As Object, e As EventArgs)
            If grid.IsCurrentCellDirty AndAlso TypeOf grid.CurrentCell Is DataGridViewComboBoxCell Then
                grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub GridCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            Dim sheet = activeSheetValue
            If pushing > 0 OrElse sheet Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            sheet.Cells(e.RowIndex, e.ColumnIndex).SetFromGrid(grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        End Sub

        Private Sub GridCurrentCellChanged(sender As Object, e As EventArgs)
            If activeSheetValue IsNot Nothing AndAlso grid.CurrentCell IsNot Nothing Then
                activeSheetValue.SetActiveRowFromGrid(grid.CurrentCell.RowIndex)
            End If
        End Sub

        Private Sub GridDataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub
    End Class
End Namespace
