' Stand-in for the Infragistics Windows Forms controls: the grid and grid combo of
' Infragistics.Win.UltraWinGrid, built on the WinForms DataGridView and ComboBox.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinScrollBar

Namespace Infragistics.Win.UltraWinGrid

    Public Enum Activation
        Disabled = 1
    End Enum
    Public Enum AllowAddNew
        TemplateOnBottom = 1
    End Enum
    Public Enum ButtonDisplayStyle
        Always = 1
    End Enum
    Public Enum CellClickAction
        Edit = 1
        CellSelect
        EditAndSelectText
    End Enum
    Public Enum CellDisplayStyle
        FullEditorDisplay = 1
    End Enum
    Public Enum ColumnAutoSizeMode
        VisibleRows = 1
    End Enum
    Public Enum ColumnStyle
        DropDown = 1
        Button
    End Enum
    Public Enum HeaderClickAction
        SortMulti = 1
    End Enum
    Public Enum Nullable
        Null = 1
    End Enum
    Public Enum ScrollBounds
        ScrollToFill = 1
    End Enum
    Public Enum ScrollStyle
        Immediate = 1
    End Enum
    Public Enum UltraComboStyle
        DropDownList = 1
    End Enum
    Public Enum ViewStyleBand
        OutlookGroupBy = 1
    End Enum

    Public Class HeaderBase
        Private ReadOnly _key As String
        Private _caption As String
        Friend Sub New(key As String)
            _key = key
        End Sub
        ''' <summary>The column's title; the column key until one is set.</summary>
        Public Property Caption As String
            Get
                Return If(_caption, _key)
            End Get
            Set(value As String)
                _caption = value
            End Set
        End Property
        Public Property VisiblePosition As Integer
    End Class

    ''' <summary>A column of a band. New(key, index) makes an unbound column.</summary>
    Public Class UltraGridColumn
        Friend ReadOnly Key As String, Unbound As Boolean
        Public Sub New(key As String)
            Me.Key = key
            Header = New HeaderBase(key)
        End Sub
        Public Sub New(key As String, unboundIndex As Integer)
            Me.New(key)
            Unbound = True
        End Sub
        Public ReadOnly Property Header As HeaderBase
        ''' <summary>
        ''' AutoEdit, AutoSizeEdit, AutoSizeMode, ButtonDisplayStyle, CellButtonAppearance,
        ''' CellClickAction, CellDisplayStyle, CellMultiLine, Nullable and ProportionalResize are
        ''' only stored, and nothing in this grid reads them. Infragistics applies them to the
        ''' column.
        ''' </summary>
        Public Property AutoEdit As Boolean
        Public Property AutoSizeEdit As DefaultableBoolean
        Public Property AutoSizeMode As ColumnAutoSizeMode
        Public Property ButtonDisplayStyle As ButtonDisplayStyle
        Public Property CellActivation As Activation
        Public Property CellButtonAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellDisplayStyle As CellDisplayStyle
        Public Property CellMultiLine As DefaultableBoolean
        Public Property CharacterCasing As CharacterCasing
        Public Property EditorControl As Control
        Public Property Hidden As Boolean
        Public Property MaxLength As Integer
        Public Property Nullable As Nullable
        Public Property ProportionalResize As Boolean
        Public Property Style As ColumnStyle
        Public Property Width As Integer
    End Class

    Public Class ColumnsCollection
        Inherits List(Of UltraGridColumn)
        Public Overloads Sub AddRange(columns As Object())
            For Each c In columns
                Add(DirectCast(c, UltraGridColumn))
            Next
        End Sub
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Columns As New ColumnsCollection
        Public ReadOnly Property Override As New UltraGridOverride
        ''' <summary>
        ''' The key and the parent index are ignored, so a band has no key in this stub. In
        ''' Infragistics the band keeps its key and its place under the parent band.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
        End Sub
    End Class

    ''' <summary>Grid settings; AllowAddNew, AllowDelete and AllowUpdate take effect at once.</summary>
    Public Class UltraGridOverride
        Friend Changed As Action
        Private _addNew As AllowAddNew, _delete, _update As DefaultableBoolean
        Public Property AllowAddNew As AllowAddNew
            Get
                Return _addNew
            End Get
            Set(v As AllowAddNew)
                _addNew = v
                Changed?.Invoke()
            End Set
        End Property
        Public Property AllowDelete As DefaultableBoolean
            Get
                Return _delete
            End Get
            Set(v As DefaultableBoolean)
                _delete = v
                Changed?.Invoke()
            End Set
        End Property
        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return _update
            End Get
            Set(v As DefaultableBoolean)
                _update = v
                Changed?.Invoke()
            End Set
        End Property
        ''' <summary>
        ''' From here on, the override settings are only stored and nothing in this grid reads them.
        ''' Cells, rows and headers keep the DataGridView look, while Infragistics draws them with
        ''' these appearances and styles.
        ''' </summary>
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellButtonAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property FilterCellAppearance As Appearance
        Public Property FilterClearButtonAppearance As Appearance
        Public Property FilterRowPromptAppearance As Appearance
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAlternateAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectedCellAppearance As Appearance
        Public Property SelectedRowAppearance As Appearance
        Public Property SpecialRowSeparatorAppearance As Appearance
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    Public Class AddNewBox
        Public Property Appearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonAppearance As Appearance
        Public Property ButtonConnectorColor As Color
        Public Property ButtonStyle As UIElementButtonStyle
    End Class

    ''' <summary>
    ''' The group-by box is never shown in this stub. Its settings are only stored, and
    ''' ViewStyleBand.OutlookGroupBy adds no grouping area, unlike Infragistics.
    ''' </summary>
    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonBorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class BandsSerializer
        Private ReadOnly _grid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            _grid = grid
        End Sub
        ''' <summary>A grid lays its columns out from the band; a combo only keeps the call.</summary>
        Public Sub Add(band As UltraGridBand)
            _grid?.Build(band)
        End Sub
    End Class

    Public Class UltraGridLayout
        Friend Sub New(grid As UltraGrid)
            BandsSerializer = New BandsSerializer(grid)
            If grid IsNot Nothing Then Override.Changed = AddressOf grid.ApplyOverride
        End Sub
        Public ReadOnly Property AddNewBox As New AddNewBox
        Public ReadOnly Property BandsSerializer As BandsSerializer
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New UltraGridOverride
        ''' <summary>
        ''' These layout settings are only stored. Appearance, caption, fixed images, scroll regions
        ''' and scroll behaviour change nothing in this grid, unlike Infragistics.
        ''' </summary>
        Public Property Appearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionAppearance As Appearance
        Public Property CaptionVisible As DefaultableBoolean
        Public Property FixedHeaderOffImage As Image
        Public Property FixedHeaderOnImage As Image
        Public Property FixedRowOffImage As Image
        Public Property FixedRowOnImage As Image
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBarLook As ScrollBarLook
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Cell As UltraGridCell
        Friend Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
    End Class

    ''' <summary>A cell; Value reads DBNull.Value when empty and writes through to the bound data.</summary>
    Public Class UltraGridCell
        Private ReadOnly _grid As UltraGrid, _row As DataGridViewRow, _col As DataGridViewColumn
        Friend Sub New(grid As UltraGrid, row As DataGridViewRow, col As DataGridViewColumn)
            _grid = grid : _row = row : _col = col
        End Sub
        Public ReadOnly Property Column As UltraGridColumn
            Get
                Return UltraGrid.Col(_col)
            End Get
        End Property
        Public Property Value As Object
            Get
                Return _grid.GetValue(_row, _col)
            End Get
            Set(v As Object)
                _grid.SetValue(Me, _row, _col, v)
            End Set
        End Property
    End Class

    Public Class UltraGridRow
        Private ReadOnly _grid As UltraGrid, _row As DataGridViewRow
        Friend Sub New(grid As UltraGrid, row As DataGridViewRow)
            _grid = grid : _row = row
        End Sub
        ''' <summary>The cell of the column with this key, whatever its case.</summary>
        Public ReadOnly Property Cells(key As String) As UltraGridCell
            Get
                For Each c As DataGridViewColumn In _grid.Columns
                    If String.Equals(c.Name, key, StringComparison.OrdinalIgnoreCase) Then Return New UltraGridCell(_grid, _row, c)
                Next
                Throw New ArgumentException("No column '" & key & "'.", NameOf(key))
            End Get
        End Property
    End Class

    ''' <summary>The rows that hold data, in the grid's order; never the row for adding new ones.</summary>
    Public Class RowsCollection
        Private ReadOnly _grid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            _grid = grid
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return _grid.DataRows().Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                ' Each read makes a new UltraGridRow, so two reads of the same row never give the
                ' same object and a comparison with Is fails. Infragistics keeps one row object
                ' per bound row.
                Return New UltraGridRow(_grid, _grid.DataRows()(index))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A DataGridView laid out from the band given to DisplayLayout.BandsSerializer. It shows the rows
    ''' of DataSource (kept up to date through its ListChanged) and writes every committed edit back to
    ''' the row's item; a row typed into the add-row becomes a new item of the list. A column whose
    ''' EditorControl is an UltraCombo drops down that combo's rows; a Button-style column raises
    ''' ClickCellButton; AfterCellUpdate follows every committed change, by the user or by code.
    ''' The base grid itself stays unbound: Mono's bound DataGridView adds a data row as soon as the
    ''' add-row is entered and keeps a stale position when its list is replaced.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView
        Public Event AfterCellUpdate As EventHandler(Of CellEventArgs)
        Public Event ClickCellButton As EventHandler(Of CellEventArgs)
        Private _source As Object, _list As IBindingList, _props As PropertyDescriptorCollection
        Private _quiet As Boolean ' while the grid itself writes cells or data
        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public Shadows ReadOnly Property Rows As RowsCollection
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
            Rows = New RowsCollection(Me)
            ApplyOverride()
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf ListChanged
                _source = value
                ' A grid shows only a source whose list is an IBindingList, and only such a list
                ' is watched for changes. A plain array or IList leaves the grid empty in this
                ' stub, while Infragistics binds any IList.
                _list = If(value Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(value), IBindingList))
                If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf ListChanged
                Fill()
            End Set
        End Property

        ''' <summary>The row of the current cell, or Nothing.</summary>
        Public ReadOnly Property ActiveRow As UltraGridRow
            Get
                Return If(CurrentCell Is Nothing, Nothing, New UltraGridRow(Me, CurrentCell.OwningRow))
            End Get
        End Property

        Friend Function DataRows() As List(Of DataGridViewRow)
            Return MyBase.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Tag IsNot Nothing).ToList()
        End Function

        Friend Shared Function Col(c As DataGridViewColumn) As UltraGridColumn
            If c.Tag Is Nothing Then c.Tag = New UltraGridColumn(c.Name)
            Return DirectCast(c.Tag, UltraGridColumn)
        End Function

        Private Function Prop(name As String) As PropertyDescriptor
            Return If(_props Is Nothing OrElse String.IsNullOrEmpty(name), Nothing, _props.Find(name, True))
        End Function

        Friend Sub Build(band As UltraGridBand)
            ' Each call clears the columns first, so only the last band added is shown.
            ' Infragistics keeps every band and shows child bands under their parent rows.
            Columns.Clear()
            For Each c In band.Columns.OrderBy(Function(x) x.Header.VisiblePosition)
                Dim dc As DataGridViewColumn, combo = TryCast(c.EditorControl, UltraCombo)
                If c.Style = ColumnStyle.Button Then
                    dc = New DataGridViewButtonColumn With {.Text = "...", .UseColumnTextForButtonValue = True}
                ElseIf combo IsNot Nothing Then
                    dc = New DataGridViewComboBoxColumn With {.CellTemplate = New ComboCell, .DisplayMember = "DisplayText", .ValueMember = "DataValue"}
                    AddHandler combo.Bound, AddressOf FillCombos
                Else
                    dc = New DataGridViewTextBoxColumn With {.CellTemplate = New TextCell, .MaxInputLength = If(c.MaxLength > 0, c.MaxLength, 32767)}
                End If
                dc.Name = c.Key
                dc.Tag = c
                dc.HeaderText = c.Header.Caption
                dc.Visible = Not c.Hidden
                If Not c.Unbound Then dc.DataPropertyName = c.Key
                If c.Width > 0 Then dc.Width = c.Width
                Columns.Add(dc)
            Next
            ApplyOverride()
            Fill()
        End Sub

        ''' <summary>Shows the list's rows again, each grid row tagged with its item.</summary>
        Private Sub Fill()
            If IsCurrentCellInEditMode Then CancelEdit()
            _props = If(_list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_list))
            _quiet = True
            Try
                MyBase.Rows.Clear()
                For Each dc As DataGridViewColumn In Columns
                    Dim pd = Prop(dc.DataPropertyName)
                    If pd IsNot Nothing Then dc.ValueType = pd.PropertyType
                Next
                ' No columns are made from the data. Without a band passed to BandsSerializer.Add,
                ' the grid shows no rows, whereas Infragistics creates a column for each field of
                ' the bound list.
                If _list Is Nothing OrElse Columns.Count = 0 Then Return
                For Each it In _list
                    Dim r = MyBase.Rows(MyBase.Rows.Add())
                    r.Tag = it
                    ShowRow(r)
                Next
            Finally
                _quiet = False
            End Try
            FillCombos()
        End Sub

        Private Sub ShowRow(r As DataGridViewRow)
            Dim was = _quiet
            _quiet = True
            For Each dc As DataGridViewColumn In Columns
                Dim pd = Prop(dc.DataPropertyName)
                If pd IsNot Nothing Then r.Cells(dc.Index).Value = pd.GetValue(r.Tag)
            Next
            _quiet = was
        End Sub

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            If _quiet Then Return
            If e.ListChangedType <> ListChangedType.ItemChanged OrElse e.NewIndex < 0 OrElse e.NewIndex >= _list.Count Then
                Fill()
                Return
            End If
            Dim it = _list(e.NewIndex)
            For Each r In DataRows()
                If r.Tag Is it Then ShowRow(r)
            Next
        End Sub

        ''' <summary>Writes a value into the row's item; the first value written to the add-row adds a new item.</summary>
        Private Sub Push(r As DataGridViewRow, dc As DataGridViewColumn, v As Object)
            Dim pd = Prop(dc.DataPropertyName)
            If pd Is Nothing Then Return
            _quiet = True
            Try
                Dim added = r.Tag Is Nothing
                If added Then r.Tag = _list.AddNew()
                pd.SetValue(r.Tag, Conv(v, pd.PropertyType))
                If added Then TryCast(r.Tag, IEditableObject)?.EndEdit()
            Finally
                _quiet = False
            End Try
        End Sub

        Friend Function GetValue(r As DataGridViewRow, dc As DataGridViewColumn) As Object
            Dim pd = Prop(dc.DataPropertyName)
            Return If(If(pd Is Nothing OrElse r.Tag Is Nothing, r.Cells(dc.Index).Value, pd.GetValue(r.Tag)), DBNull.Value)
        End Function

        Friend Sub SetValue(cell As UltraGridCell, r As DataGridViewRow, dc As DataGridViewColumn, v As Object)
            Dim value = Conv(v, Prop(dc.DataPropertyName)?.PropertyType)
            _quiet = True
            r.Cells(dc.Index).Value = value
            _quiet = False
            Push(r, dc, value)
            RaiseEvent AfterCellUpdate(Me, New CellEventArgs(cell))
        End Sub

        ''' <summary>Combo columns list their UltraCombo's rows, values converted to the bound field's type.</summary>
        Private Sub FillCombos()
            For Each dc In Columns.OfType(Of DataGridViewComboBoxColumn)()
                Dim combo = TryCast(Col(dc).EditorControl, UltraCombo)
                If combo IsNot Nothing Then dc.DataSource = combo.Entries(Prop(dc.DataPropertyName)?.PropertyType)
            Next
        End Sub

        Friend Sub ApplyOverride()
            Dim o = DisplayLayout.Override, locked = o.AllowUpdate = DefaultableBoolean.False
            [ReadOnly] = locked
            AllowUserToAddRows = Not locked AndAlso o.AllowAddNew = AllowAddNew.TemplateOnBottom
            AllowUserToDeleteRows = Not locked AndAlso o.AllowDelete <> DefaultableBoolean.False
            If locked Then Return
            For Each dc As DataGridViewColumn In Columns
                dc.ReadOnly = Col(dc).CellActivation = Activation.Disabled
            Next
        End Sub

        ''' <summary>Mono cancels an untouched add-row when the current cell leaves it and then puts the
        ''' current cell back on it; cancelling first lets the move go through.</summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = NewRowIndex AndAlso rowIndex <> NewRowIndex AndAlso Not IsCurrentCellInEditMode Then CancelEdit()
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        Private Function CellAt(row As Integer, column As Integer) As UltraGridCell
            Return New UltraGridCell(Me, MyBase.Rows(row), Columns(column))
        End Function

        ''' <summary>A committed edit goes to the data. Mono reads a cell of the add-row as empty until
        ''' the edit has ended, so an edit there is taken once the row has become a data row.</summary>
        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If _quiet OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If MyBase.Rows(e.RowIndex).IsNewRow Then
                BeginInvoke(New Action(Sub() Committed(e.RowIndex, e.ColumnIndex)))
            Else
                Committed(e.RowIndex, e.ColumnIndex)
            End If
        End Sub

        Private Sub Committed(row As Integer, column As Integer)
            If row >= MyBase.Rows.Count OrElse MyBase.Rows(row).IsNewRow Then Return
            Push(MyBase.Rows(row), Columns(column), MyBase.Rows(row).Cells(column).Value)
            RaiseEvent AfterCellUpdate(Me, New CellEventArgs(CellAt(row, column)))
        End Sub

        Protected Overrides Sub OnUserDeletingRow(e As DataGridViewRowCancelEventArgs)
            MyBase.OnUserDeletingRow(e)
            If e.Cancel OrElse e.Row.Tag Is Nothing Then Return
            _quiet = True
            Try
                _list.Remove(e.Row.Tag)
            Finally
                _quiet = False
            End Try
        End Sub

        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then RaiseEvent ClickCellButton(Me, New CellEventArgs(CellAt(e.RowIndex, e.ColumnIndex)))
        End Sub

        ''' <summary>The shared editing box takes the column's character casing, and digits only under a numeric editor.</summary>
        Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            Dim box = TryCast(e.Control, TextBox), c = Col(CurrentCell.OwningColumn)
            If box Is Nothing Then Return
            box.CharacterCasing = c.CharacterCasing
            RemoveHandler box.KeyPress, AddressOf UltraWinEditors.UltraNumericEditor.Digits
            If TypeOf c.EditorControl Is UltraWinEditors.UltraNumericEditor Then AddHandler box.KeyPress, AddressOf UltraWinEditors.UltraNumericEditor.Digits
        End Sub

        ''' <summary>Bad input keeps the cell in edit mode without an error dialog.</summary>
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            MyBase.OnDataError(False, e)
        End Sub
    End Class

    ''' <summary>A text cell whose typed text is stored as the bound field's type; blank text stores DBNull.</summary>
    Friend Class TextCell
        Inherits DataGridViewTextBoxCell
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim v = Conv(formattedValue, ValueType)
            If IsDBNull(v) OrElse (ValueType IsNot Nothing AndAlso ValueType.IsInstanceOfType(v)) Then Return v
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    ''' <summary>A drop-down cell over ValueListItem entries: shows the DisplayText of the entry whose DataValue it holds.</summary>
    Friend Class ComboCell
        Inherits DataGridViewComboBoxCell
        Private ReadOnly Property Entries As List(Of ValueListItem)
            Get
                Return TryCast(DirectCast(OwningColumn, DataGridViewComboBoxColumn).DataSource, List(Of ValueListItem))
            End Get
        End Property
        Private Function Find(match As Func(Of ValueListItem, Boolean)) As ValueListItem
            Return Entries?.FirstOrDefault(match)
        End Function
        Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As TypeConverter, formattedValueTypeConverter As TypeConverter, context As DataGridViewDataErrorContexts) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return If(Find(Function(i) Same(i.DataValue, value))?.DisplayText, value.ToString())
        End Function
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim text = If(formattedValue, "").ToString()
            Return If(Find(Function(i) i.DisplayText = text)?.DataValue, DBNull.Value)
        End Function
        Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            DataSource = Entries
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim box = TryCast(DataGridView.EditingControl, ComboBox), list = Entries
            If box IsNot Nothing AndAlso list IsNot Nothing Then box.SelectedIndex = list.FindIndex(Function(i) i.DisplayText = If(initialFormattedValue, "").ToString())
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down of the rows of DataSource/DataMember, showing DisplayMember and standing for
    ''' ValueMember. DataBind reloads the rows, here and in every grid column that uses it as editor.
    ''' </summary>
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize
        Friend Event Bound()
        ''' <summary>
        ''' This layout is tied to no grid, so its band columns and override change nothing. The
        ''' drop-down lists only the DisplayMember text of each row, where Infragistics drops down a
        ''' grid of columns.
        ''' </summary>
        Public ReadOnly Property DisplayLayout As New UltraGridLayout(Nothing)
        Public Property AutoEdit As Boolean
        Public Property CharacterCasing As CharacterCasing
        Public Property DataMember As String
        ''' <summary>
        ''' Setting DataSource, DataMember, DisplayMember or ValueMember loads nothing in this stub.
        ''' Items appear only after DataBind is called, whereas Infragistics binds as soon as the
        ''' data source is set.
        ''' </summary>
        Public Shadows Property DataSource As Object
        Public Shadows Property DisplayMember As String
        Public Shadows Property ValueMember As String
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Shadows Property DropDownStyle As UltraComboStyle
        Public Property LimitToList As Boolean

        ''' <summary>The rows as items: DataValue from ValueMember (converted to type t when given), DisplayText from DisplayMember.</summary>
        Friend Function Entries(t As Type) As List(Of ValueListItem)
            Dim items As New List(Of ValueListItem)
            Dim list = TryCast(ListBindingHelper.GetList(DataSource, DataMember), IList)
            If list Is Nothing Then Return items
            Dim props = ListBindingHelper.GetListItemProperties(list)
            Dim pv = props.Find(ValueMember, True), pd = props.Find(DisplayMember, True)
            For Each r In list
                items.Add(New ValueListItem With {.DataValue = Conv(pv?.GetValue(r), t), .DisplayText = If(pd?.GetValue(r), "").ToString()})
            Next
            Return items
        End Function

        Public Sub DataBind()
            Items.Clear()
            Items.AddRange(Entries(Nothing).ToArray())
            RaiseEvent Bound()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
