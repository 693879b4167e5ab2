' Stand-in for the commercial Xceed Grid (Xceed.Grid): a data-bound grid control built on a Windows
' Forms DataGridView, with the rows, cells, columns, style sheet and cell editors the client uses.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Grid

    ''' <summary>A grid row. Header rows only show or hide; the designer initialises rows like controls.</summary>
    Public Class Row
        Implements ISupportInitialize
        Public Property Visible As Boolean = True
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupByRow
        Inherits Row
    End Class

    ''' <summary>The row of column titles.</summary>
    Public Class ColumnManagerRow
        Inherits Row
    End Class

    ''' <summary>A row of cells: a row shown by the grid, or the template whose cells carry the handlers for every data row.</summary>
    Public Class CellRow
        Inherits Row
        Friend ReadOnly Owner As GridControl
        Friend ReadOnly ViewRow As DataGridViewRow
        Private ReadOnly _TemplateCells As New Dictionary(Of String, Cell)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(owner As GridControl, viewRow As DataGridViewRow)
            Me.Owner = owner
            Me.ViewRow = viewRow
        End Sub

        ''' <summary>The cell of the named column, or Nothing when the grid has no such column.</summary>
        Public ReadOnly Property Cells(columnName As String) As Cell
            Get
                If ViewRow Is Nothing Then
                    If Not _TemplateCells.ContainsKey(columnName) Then _TemplateCells(columnName) = New Cell(Me, Nothing)
                    Return _TemplateCells(columnName)
                End If
                If Not Owner.View.Columns.Contains(columnName) Then Return Nothing
                Return New Cell(Me, ViewRow.Cells(columnName))
            End Get
        End Property

        Friend Function TemplateCell(columnName As String) As Cell
            Dim c As Cell = Nothing
            _TemplateCells.TryGetValue(columnName, c)
            Return c
        End Function

        Public Sub BeginEdit()
            If ViewRow IsNot Nothing Then TryCast(ViewRow.DataBoundItem, IEditableObject)?.BeginEdit()
        End Sub

        ''' <summary>Commits the pending cell edit and the row's changes to the data source.</summary>
        Public Sub EndEdit()
            If ViewRow Is Nothing Then Return
            Owner.View.EndEdit()
            TryCast(ViewRow.DataBoundItem, IEditableObject)?.EndEdit()
        End Sub
    End Class

    Public Class DataRow
        Inherits CellRow
        Public Sub New()
            MyBase.New(Nothing, Nothing)
        End Sub
        Friend Sub New(owner As GridControl, viewRow As DataGridViewRow)
            MyBase.New(owner, viewRow)
        End Sub
        Public Property Height As Integer = 22
    End Class

    Public Class Cell
        Private ReadOnly _ViewCell As DataGridViewCell
        Private _Value As Object
        Public ReadOnly Property ParentRow As CellRow
        ''' <summary>On a template cell: raised for the cell of any data row whose value changed.</summary>
        Public Event ValueChanged As EventHandler

        Friend Sub New(parentRow As CellRow, viewCell As DataGridViewCell)
            Me.ParentRow = parentRow
            _ViewCell = viewCell
        End Sub

        Public Property Value As Object
            Get
                Return If(_ViewCell Is Nothing, _Value, _ViewCell.Value)
            End Get
            Set(value As Object)
                If _ViewCell Is Nothing Then _Value = value Else _ViewCell.Value = value
            End Set
        End Property

        Friend Sub OnValueChanged(changed As Cell)
            RaiseEvent ValueChanged(changed, EventArgs.Empty)
        End Sub
    End Class

    Public MustInherit Class Column
        Friend ReadOnly ViewColumn As New DataGridViewTextBoxColumn
        Public Property CellEditorManager As Editors.ComboBoxEditor
        Public Property CellViewerManager As Viewers.ComboBoxViewer

        Public Property Title As String
            Get
                Return ViewColumn.HeaderText
            End Get
            Set(value As String)
                ViewColumn.HeaderText = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return ViewColumn.ReadOnly
            End Get
            Set(value As Boolean)
                ViewColumn.ReadOnly = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return ViewColumn.Width
            End Get
            Set(value As Integer)
                ViewColumn.Width = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return ViewColumn.Visible
            End Get
            Set(value As Boolean)
                ViewColumn.Visible = value
            End Set
        End Property

        Public Property FormatSpecifier As String
            Get
                Return ViewColumn.DefaultCellStyle.Format
            End Get
            Set(value As String)
                ViewColumn.DefaultCellStyle.Format = value
            End Set
        End Property
    End Class

    ''' <summary>A column showing the data source's field of the same name.</summary>
    Public Class DataBoundColumn
        Inherits Column
        Public Sub New(fieldName As String)
            ViewColumn.Name = fieldName
            ViewColumn.DataPropertyName = fieldName
            ViewColumn.HeaderText = fieldName
        End Sub
    End Class

    ''' <summary>The grid's columns by field name; a column added again for the same field replaces the old one.</summary>
    Public Class ColumnCollection
        Inherits KeyedCollection(Of String, Column)
        Private ReadOnly _Owner As GridControl

        Friend Sub New(owner As GridControl)
            MyBase.New(StringComparer.OrdinalIgnoreCase)
            _Owner = owner
        End Sub

        Protected Overrides Function GetKeyForItem(item As Column) As String
            Return item.ViewColumn.Name
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As Column)
            If Contains(GetKeyForItem(item)) Then Remove(GetKeyForItem(item))
            MyBase.InsertItem(Math.Min(index, Count), item)
            _Owner.View.Columns.Add(item.ViewColumn)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            _Owner.View.Columns.Remove(Me(index).ViewColumn)
            MyBase.RemoveItem(index)
        End Sub
    End Class

    Public Class VisualGridElementStyle
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Friend Sub ApplyTo(style As DataGridViewCellStyle)
            If Not ForeColor.IsEmpty Then style.ForeColor = ForeColor
            If Not BackColor.IsEmpty Then style.BackColor = BackColor
        End Sub
    End Class

    Public Class GridElementStyle
        Inherits VisualGridElementStyle
        Public Property BorderStyle As BorderStyle = BorderStyle.FixedSingle
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
        Public Property InactiveSelectionBackColor As Color
        Public Property InactiveSelectionForeColor As Color
        Public Property GridLineColor As Color
    End Class

    Public Class StyleSheet
        Public ReadOnly Property Grid As New GridElementStyle
        Public ReadOnly Property ColumnManagerRow As New VisualGridElementStyle
        ''' <summary>Data row styles; a second one styles every other row.</summary>
        Public ReadOnly Property DataRows As New List(Of VisualGridElementStyle)
    End Class

    ''' <summary>The grid control. Creating it needs a valid Xceed.Grid.Licenser.LicenseKey.</summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly View As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .RowHeadersVisible = False}
        Private _Sheet As StyleSheet
        Public Property DataRowTemplate As DataRow = New DataRow
        Public ReadOnly Property FixedHeaderRows As New List(Of Row)
        Public ReadOnly Property Columns As ColumnCollection
        Public Event CurrentCellChanged As EventHandler

        Public Sub New()
            ' Licenser.Check throws a LicenseException here whether or not a key is set, so no
            ' grid in this stub gets past this line. The Xceed Grid library itself accepts a valid
            ' licence key.
            Licenser.Check(Me)
            Columns = New ColumnCollection(Me)
            Controls.Add(View)
            AddHandler View.CurrentCellChanged, Sub(s, e) RaiseEvent CurrentCellChanged(Me, EventArgs.Empty)
            AddHandler View.CellValueChanged, AddressOf View_CellValueChanged
            AddHandler View.CellBeginEdit, AddressOf View_CellBeginEdit
            AddHandler View.CellPainting, AddressOf View_CellPainting
            AddHandler View.Enter, Sub(s, e) ShowSelection(True)
            AddHandler View.Leave, Sub(s, e) ShowSelection(False)
        End Sub

        Public Property DataSource As Object
            Get
                Return View.DataSource
            End Get
            Set(value As Object)
                View.DataSource = value
            End Set
        End Property

        Public Property AutoCreateColumns As Boolean
            Get
                Return View.AutoGenerateColumns
            End Get
            Set(value As Boolean)
                View.AutoGenerateColumns = value
            End Set
        End Property

        ''' <summary>True: a click on a cell starts editing it.</summary>
        Public Property SingleClickEdit As Boolean
            Get
                Return View.EditMode = DataGridViewEditMode.EditOnEnter
            End Get
            Set(value As Boolean)
                View.EditMode = If(value, DataGridViewEditMode.EditOnEnter, DataGridViewEditMode.EditOnKeystrokeOrF2)
            End Set
        End Property

        Public ReadOnly Property CurrentRow As Row
            Get
                Return If(View.CurrentRow Is Nothing, Nothing, New DataRow(Me, View.CurrentRow))
            End Get
        End Property

        Public ReadOnly Property DataRows As List(Of DataRow)
            Get
                Return (From r As DataGridViewRow In View.Rows Where Not r.IsNewRow Select New DataRow(Me, r)).ToList()
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            CType(View, ISupportInitialize).BeginInit()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            CType(View, ISupportInitialize).EndInit()
            View.ColumnHeadersVisible = FixedHeaderRows.OfType(Of ColumnManagerRow).Any(Function(r) r.Visible)
            If DataRowTemplate Is Nothing Then Return
            View.RowTemplate.Height = DataRowTemplate.Height
            For Each r As DataGridViewRow In View.Rows
                r.Height = DataRowTemplate.Height
            Next
        End Sub

        Public Sub ApplyStyleSheet(sheet As StyleSheet)
            _Sheet = sheet
            With sheet.Grid
                View.BorderStyle = .BorderStyle
                If Not .BackColor.IsEmpty Then View.BackgroundColor = .BackColor
                If Not .ForeColor.IsEmpty Then View.DefaultCellStyle.ForeColor = .ForeColor
                If Not .GridLineColor.IsEmpty Then View.GridColor = .GridLineColor
            End With
            View.EnableHeadersVisualStyles = False
            sheet.ColumnManagerRow.ApplyTo(View.ColumnHeadersDefaultCellStyle)
            If sheet.DataRows.Count > 0 Then sheet.DataRows(0).ApplyTo(View.RowsDefaultCellStyle)
            If sheet.DataRows.Count > 1 Then sheet.DataRows(1).ApplyTo(View.AlternatingRowsDefaultCellStyle)
            ShowSelection(View.ContainsFocus)
        End Sub

        Private Sub ShowSelection(active As Boolean)
            If _Sheet Is Nothing Then Return
            Dim g = _Sheet.Grid, s = View.DefaultCellStyle
            Dim back = If(active, g.SelectionBackColor, g.InactiveSelectionBackColor)
            Dim fore = If(active, g.SelectionForeColor, g.InactiveSelectionForeColor)
            If Not back.IsEmpty Then s.SelectionBackColor = back
            If Not fore.IsEmpty Then s.SelectionForeColor = fore
        End Sub

        Private Function ColumnAt(viewIndex As Integer) As Column
            Return Columns.FirstOrDefault(Function(c) c.ViewColumn.Index = viewIndex)
        End Function

        Private Sub View_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse DataRowTemplate Is Nothing Then Return
            Dim template = DataRowTemplate.TemplateCell(View.Columns(e.ColumnIndex).Name)
            If template Is Nothing Then Return
            Dim viewRow = View.Rows(e.RowIndex)
            template.OnValueChanged(New Cell(New DataRow(Me, viewRow), viewRow.Cells(e.ColumnIndex)))
        End Sub

        ''' <summary>A column with a cell editor edits in that editor instead of the grid's text box.</summary>
        Private Sub View_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse col.CellEditorManager Is Nothing OrElse e.RowIndex < 0 Then Return
            e.Cancel = True
            Dim viewRow = View.Rows(e.RowIndex)
            col.CellEditorManager.Edit(View, New Cell(New DataRow(Me, viewRow), viewRow.Cells(e.ColumnIndex)), View.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False))
        End Sub

        Private Sub View_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            ColumnAt(e.ColumnIndex)?.CellViewerManager?.Paint(e)
        End Sub
    End Class

End Namespace

Namespace Grid.Editors
    ''' <summary>Edits a cell in a combo box laid over it; the chosen value is written to the cell.</summary>
    Public Class ComboBoxEditor
        Private ReadOnly _Combo As Global.Xceed.Editors.WinComboBox
        Private _Cell As Cell

        Public Sub New(comboBox As Global.Xceed.Editors.WinComboBox)
            _Combo = comboBox
            AddHandler _Combo.ValueCommitted, Sub(s, e) If _Cell IsNot Nothing Then _Cell.Value = _Combo.Value
            AddHandler _Combo.Leave, Sub(s, e) _Combo.Parent?.Controls.Remove(_Combo)
        End Sub

        Friend Sub Edit(host As Control, cell As Cell, bounds As Rectangle)
            _Cell = cell
            _Combo.Value = cell.Value
            _Combo.Bounds = bounds
            host.Controls.Add(_Combo)
            _Combo.Focus()
        End Sub
    End Class
End Namespace

Namespace Grid.Viewers
    ''' <summary>Shows a cell as its combo box would: the value with a drop-down button.</summary>
    Public Class ComboBoxViewer
        Private ReadOnly _Combo As Global.Xceed.Editors.WinComboBox

        Public Sub New(comboBox As Global.Xceed.Editors.WinComboBox)
            _Combo = comboBox
        End Sub

        Friend Sub Paint(e As DataGridViewCellPaintingEventArgs)
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim side As Integer = Math.Max(1, e.CellBounds.Height - 3)
            Dim state = If(_Combo.DropDownButton.FlatStyle = FlatStyle.Flat, ButtonState.Flat, ButtonState.Normal)
            ControlPaint.DrawComboButton(e.Graphics, New Rectangle(e.CellBounds.Right - side - 2, e.CellBounds.Top + 1, side, side), state)
            e.Handled = True
        End Sub
    End Class
End Namespace
