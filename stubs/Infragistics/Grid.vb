' Stand-in for Infragistics.Win.UltraWinGrid: UltraGrid built on DataGridView and UltraCombo built on
' ComboBox, with the display layout (band 0 and its columns), rows and cells the code reads.
Imports System.Data

Namespace Infragistics.Win.UltraWinGrid

    Public Enum AllowAddNew
        No
        Yes
    End Enum

    Public Enum CellClickAction
        RowSelect
        EditAndSelectText
        CellSelect
    End Enum

    Public Enum ColumnAutoSizeMode
        AllRowsInBand
    End Enum

    Public Enum HeaderClickAction
        SortMulti
        SortSingle
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
        ScrollToLastItem
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum SelectType
        None
        [Single]
    End Enum

    Public Enum TabNavigation
        NextControl
    End Enum

    Public Enum ViewStyle
        SingleBand
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

    Public Enum UltraComboStyle
        DropDown
        DropDownList
    End Enum

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
    End Class

    Public Class BeforeSelectChangeEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class BeforeRowResizeEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class RowSelectedEventArgs
        Inherits EventArgs
    End Class

    Public Class UltraGridLayout
        Friend Sub New(owner As Control)
            Bands = New BandsCollection(owner)
            Override = New UltraGridOverride(TryCast(owner, DataGridView))
        End Sub

        Public Property Appearance As Appearance
        Public ReadOnly Property Bands As BandsCollection
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As UltraGridOverride
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    ' Row behaviour and look; AllowUpdate and AllowDelete reach the grid, the rest are kept.
    Public Class UltraGridOverride
        Private ReadOnly grid As DataGridView
        Private update, delete As DefaultableBoolean

        Friend Sub New(grid As DataGridView)
            Me.grid = grid
        End Sub

        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return update
            End Get
            Set(value As DefaultableBoolean)
                update = value
                If grid IsNot Nothing Then grid.ReadOnly = (value = DefaultableBoolean.False)
            End Set
        End Property

        Public Property AllowDelete As DefaultableBoolean
            Get
                Return delete
            End Get
            Set(value As DefaultableBoolean)
                delete = value
                If grid IsNot Nothing Then grid.AllowUserToDeleteRows = (value <> DefaultableBoolean.False)
            End Set
        End Property

        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property AllowAddNew As AllowAddNew
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeRow As SelectType
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    ' The bound list is band 0; its child lists are not shown.
    Public Class BandsCollection
        Private ReadOnly band As UltraGridBand

        Friend Sub New(owner As Control)
            band = New UltraGridBand(owner)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As UltraGridBand
            Get
                If index <> 0 Then Throw New ArgumentOutOfRangeException("index")
                Return band
            End Get
        End Property
    End Class

    Public Class UltraGridBand
        Friend Sub New(owner As Control)
            Columns = New ColumnsCollection(owner)
        End Sub

        Public ReadOnly Property Columns As ColumnsCollection
    End Class

    ' Columns of the bound list by key (the data column name, any case); a missing key throws.
    Public Class ColumnsCollection
        Private ReadOnly owner As Control

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Default Public ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                Dim grid = TryCast(owner, DataGridView)
                If grid IsNot Nothing Then
                    For Each c As DataGridViewColumn In grid.Columns
                        If String.Equals(c.Name, key, StringComparison.OrdinalIgnoreCase) Then Return New UltraGridColumn(c)
                    Next
                    ' Mono's DataGridView shows no column for a byte array (a stored document): kept only.
                    If ListBindingHelper.GetListItemProperties(ListBindingHelper.GetList(grid.DataSource, grid.DataMember)).Find(key, True) IsNot Nothing Then Return New UltraGridColumn(Nothing)
                ElseIf DirectCast(owner, UltraCombo).ItemProperties.Find(key, True) IsNot Nothing Then
                    Return New UltraGridColumn(Nothing)
                End If
                Throw New ArgumentException("Key not found: " & key, "key")
            End Get
        End Property
    End Class

    ' A grid column (shown by the DataGridView column) or a combo column (kept only).
    Public Class UltraGridColumn
        Private ReadOnly column As DataGridViewColumn
        Private hide As Boolean, size As Integer

        Friend Sub New(column As DataGridViewColumn)
            Me.column = column
        End Sub

        Public Property Hidden As Boolean
            Get
                Return If(column Is Nothing, hide, Not column.Visible)
            End Get
            Set(value As Boolean)
                hide = value
                If column IsNot Nothing Then column.Visible = Not value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return If(column Is Nothing, size, column.Width)
            End Get
            Set(value As Integer)
                size = value
                If column IsNot Nothing Then column.Width = value
            End Set
        End Property
    End Class

    Public Class RowsCollection
        Private ReadOnly itemAt As Func(Of Integer, Object)

        Friend Sub New(itemAt As Func(Of Integer, Object))
            Me.itemAt = itemAt
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                Return New UltraGridRow(index, itemAt(index))
            End Get
        End Property
    End Class

    ' A row: its position and the list object it shows (a DataRowView, an entity …).
    Public Class UltraGridRow
        Friend Sub New(index As Integer, listObject As Object)
            Me.Index = index
            Cells = New CellsCollection(listObject)
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property Cells As CellsCollection
    End Class

    Public Class CellsCollection
        Private ReadOnly listObject As Object

        Friend Sub New(listObject As Object)
            Me.listObject = listObject
        End Sub

        Default Public ReadOnly Property Item(key As String) As UltraGridCell
            Get
                Dim p = TypeDescriptor.GetProperties(listObject).Find(key, True)
                If p Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return New UltraGridCell(listObject, p)
            End Get
        End Property
    End Class

    ' A cell reads and writes the row's list object, so the value lands in the bound data.
    Public Class UltraGridCell
        Private ReadOnly listObject As Object, field As PropertyDescriptor

        Friend Sub New(listObject As Object, field As PropertyDescriptor)
            Me.listObject = listObject
            Me.field = field
        End Sub

        Public Property Value As Object
            Get
                Return field.GetValue(listObject)
            End Get
            Set(value As Object)
                field.SetValue(listObject, value)
            End Set
        End Property
    End Class

    ' The grid: a DataGridView showing the bound list (a DataSet shows its first table). Its current
    ' row is the active row and moves the position of the bound BindingSource/CurrencyManager.
    Public Class UltraGrid
        Inherits DataGridView

        Public Event InitializeLayout As EventHandler(Of InitializeLayoutEventArgs)
        Public Event BeforeSelectChange As EventHandler(Of BeforeSelectChangeEventArgs)
        Public Event BeforeRowResize As EventHandler(Of BeforeRowResizeEventArgs)

        Private layoutPending As Boolean

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
            Rows = New RowsCollection(AddressOf ItemAt)
            AllowUserToAddRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public Shadows ReadOnly Property Rows As RowsCollection

        Private Function ItemAt(index As Integer) As Object
            Return MyBase.Rows(index).DataBoundItem
        End Function

        Public ReadOnly Property ActiveRow As UltraGridRow
            Get
                Return If(CurrentRow Is Nothing, Nothing, Rows(CurrentRow.Index))
            End Get
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                OwnThread.Write(Me, Sub()
                                        Dim ds = TryCast(value, DataSet)
                                        MyBase.DataSource = Nothing
                                        layoutPending = value IsNot Nothing
                                        MyBase.DataSource = value
                                        ' Mono's DataGridView clears DataMember when DataSource changes, so it is set after.
                                        MyBase.DataMember = If(ds IsNot Nothing AndAlso ds.Tables.Count > 0, ds.Tables(0).TableName, "")
                                        If ColumnCount > 0 Then RaiseLayout()
                                    End Sub)
            End Set
        End Property

        ' InitializeLayout follows a new data source once its columns exist; a grid without a
        ' BindingContext yet gets them once its form is shown.
        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If ColumnCount > 0 Then RaiseLayout()
        End Sub

        Private Sub RaiseLayout()
            If Not layoutPending Then Return
            layoutPending = False
            RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs)
        End Sub

        ' A click or a key that moves the active row selects it; a cancelled change keeps the old selection.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim before = CurrentRow
            MyBase.OnMouseDown(e)
            SelectChange(before)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            Dim before = CurrentRow
            MyBase.OnKeyDown(e)
            SelectChange(before)
        End Sub

        ' The DataGridView makes the first row current on binding; a click on it still selects it.
        Private chosen As DataGridViewRow

        Private Sub SelectChange(before As DataGridViewRow)
            If CurrentRow Is before AndAlso CurrentRow Is chosen Then Return
            Dim e As New BeforeSelectChangeEventArgs
            RaiseEvent BeforeSelectChange(Me, e)
            If e.Cancel Then
                ClearSelection()
                If before IsNot Nothing Then before.Selected = True
            Else
                chosen = CurrentRow
            End If
        End Sub

        Protected Overrides Sub OnRowHeightChanged(e As DataGridViewRowEventArgs)
            RaiseEvent BeforeRowResize(Me, New BeforeRowResizeEventArgs)
            MyBase.OnRowHeightChanged(e)
        End Sub
    End Class

    ' The drop-down: a ComboBox over the bound list (a DataSet gives its first table), showing
    ' DisplayMember and giving ValueMember as Value; no row is selected after binding.
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize

        Private source As Object, list As Object, display As String = "", valueField As String = "", binding As Boolean

        Public Event InitializeLayout As EventHandler(Of InitializeLayoutEventArgs)
        Public Event RowSelected As EventHandler(Of RowSelectedEventArgs)
        Public Event ValueChanged As EventHandler

        Public Sub New()
            DisplayLayout = New UltraGridLayout(Me)
            Rows = New RowsCollection(Function(i) Items(i))
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public ReadOnly Property Rows As RowsCollection

        Public ReadOnly Property ActiveRow As UltraGridRow
            Get
                Return If(SelectedIndex < 0, Nothing, Rows(SelectedIndex))
            End Get
        End Property

        Friend ReadOnly Property ItemProperties As PropertyDescriptorCollection
            Get
                Return ListBindingHelper.GetListItemProperties(list)
            End Get
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                list = If(TypeOf value Is DataSet, DirectCast(value, DataSet).Tables(0), value)
                Bind()
                If value IsNot Nothing Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs)
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return display
            End Get
            Set(value As String)
                display = value
                Bind()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return valueField
            End Get
            Set(value As String)
                valueField = value
                Bind()
            End Set
        End Property

        ' Member names are matched ignoring case, as the code spells them either way.
        Private Sub Bind()
            binding = True
            MyBase.DataSource = list
            If list IsNot Nothing Then
                MyBase.DisplayMember = Field(display)
                MyBase.ValueMember = Field(valueField)
            End If
            SelectedIndex = -1
            binding = False
        End Sub

        Private Function Field(name As String) As String
            Dim p = If(String.IsNullOrEmpty(name), Nothing, ItemProperties.Find(name, True))
            Return If(p Is Nothing, name, p.Name)
        End Function

        Public Shadows Property DropDownStyle As UltraComboStyle
            Get
                Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, UltraComboStyle.DropDownList, UltraComboStyle.DropDown)
            End Get
            Set(value As UltraComboStyle)
                MyBase.DropDownStyle = If(value = UltraComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        ' The ValueMember of the selected row; setting it selects the row holding that value.
        Public Property Value As Object
            Get
                Return If(SelectedIndex < 0, Nothing, FilterItemOnProperty(SelectedItem, MyBase.ValueMember))
            End Get
            Set(value As Object)
                For i = 0 To Items.Count - 1
                    Dim v = FilterItemOnProperty(Items(i), MyBase.ValueMember)
                    If Equals(v, value) OrElse (v IsNot Nothing AndAlso value IsNot Nothing AndAlso v.ToString = value.ToString) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property

        ' Setting the text selects the row showing that text.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim i = If(String.IsNullOrEmpty(value), -1, FindStringExact(value))
                If i >= 0 Then SelectedIndex = i Else MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If binding Then Return
            RaiseEvent ValueChanged(Me, e)
            RaiseEvent RowSelected(Me, New RowSelectedEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
