' Stand-in for the Janus control library (Janus.Windows.GridEX), which no registry serves: GridEX as a bound
' grid on a plain DataGridView. Its columns come from GridEXLayout.LayoutString, this stand-in's own XML:
'   <GridEXLayoutData>
'     <RootTable Key="..." DataMember="...">
'       <Column Key="..." DataMember="..." Caption="..." Width="..." Visible="True" />   (order = display order)
'       <ChildTable Key="..." DataMember="relation name"> <Column ... /> </ChildTable>
'     </RootTable>
'   </GridEXLayoutData>
' With Hierarchical set, a second DataGridView below the first shows the child rows of the current row.

Namespace Janus.Windows.GridEX

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum BoundMode
        Bound
        Unbound
    End Enum

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
    End Enum

    Public Enum FilterMode
        None
        Automatic
        Manual
    End Enum

    Public Enum FilterRowButtonStyle
        None
        ConditionOperatorDropDown
    End Enum

    Public Class GridEXLayout
        Public Property Key As String
        Public Property LayoutString As String
        Public Property IsCurrentLayout As Boolean
        Public Property DataSource As Object
    End Class

    Public Class GridEXLayoutCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridEXLayout)

        Public Sub AddRange(layouts As GridEXLayout())
            For Each entry In layouts
                Add(entry)
            Next
        End Sub
    End Class

    Public Class GridEX
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Grid As New DataGridView
        Private ReadOnly childGrid As New DataGridView
        Private ReadOnly splitter As New Splitter With {.Dock = DockStyle.Bottom}
        Private ReadOnly root As New GridEXTable(Grid)
        Private ReadOnly child As New GridEXTable(childGrid)
        Private initializing As Boolean
        Private source As Object
        Private member As String = ""
        Private designLayout As GridEXLayout
        Private isHierarchical As Boolean
        Private editAllowed As InheritableBoolean
        Private addAllowed As InheritableBoolean
        Private deleteAllowed As InheritableBoolean
        Private rowHeadersShown As InheritableBoolean
        Private dragStart As Point
        Private dragging As Boolean
        Private editedRow As DataRow
        Private watchedTable As DataTable
        Private shownParent As Object
        Private addedRow As DataRow
        Private openRow As DataRow 'the row added with "Aggiungi riga": its cells take typing until the grid is left
        Private ReadOnly addLink As New LinkLabel With {.Name = "lnkAggiungi", .Text = "Aggiungi riga", .Dock = DockStyle.Top, .Height = 18, .Visible = False}

        ''' <summary>Raised after the columns were rebuilt from a layout (the filter editor refills its list).</summary>
        Friend Event ColumnsChanged As EventHandler

        Public Event SelectionChanged As EventHandler
        Public Event CurrentCellChanged As EventHandler
        Public Event RowDrag As RowDragEventHandler
        Public Event RecordAdded As EventHandler
        Public Event RecordUpdated As EventHandler
        Public Event RecordsDeleted As EventHandler

        Public Sub New()
            For Each g In {Grid, childGrid}
                g.Dock = DockStyle.Fill
                g.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                g.MultiSelect = True
                g.RowHeadersVisible = False
                g.AllowUserToAddRows = False
                g.AllowUserToDeleteRows = False
                AddHandler g.MouseDown, AddressOf Inner_MouseDown
                AddHandler g.KeyDown, AddressOf Inner_KeyDown
                AddHandler g.DragEnter, Sub(s, e) OnDragEnter(e)
                AddHandler g.DragOver, Sub(s, e) OnDragOver(e)
                AddHandler g.DragDrop, Sub(s, e) OnDragDrop(e)
                AddHandler g.DragLeave, Sub(s, e) OnDragLeave(e)
            Next
            childGrid.Dock = DockStyle.Bottom
            childGrid.ReadOnly = True
            childGrid.AutoGenerateColumns = False
            childGrid.Visible = False
            splitter.Visible = False
            AddHandler Grid.MouseMove, AddressOf Grid_MouseMove
            AddHandler Grid.MouseUp, Sub(s, e) dragging = False
            AddHandler Grid.SelectionChanged, Sub(s, e) RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            AddHandler Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler Grid.DataBindingComplete, Sub(s, e)
                                                     WatchTable(BoundTable())
                                                     ShowChildRows()
                                                 End Sub
            AddHandler Grid.CellBeginEdit, Sub(s, e)
                                               editedRow = RowOf(Grid.Rows(e.RowIndex).DataBoundItem)
                                               e.Cancel = editAllowed = InheritableBoolean.False AndAlso editedRow IsNot openRow
                                           End Sub
            AddHandler Grid.CellContentClick, AddressOf Grid_CellContentClick
            AddHandler Grid.Leave, AddressOf Grid_Leave
            AddHandler addLink.LinkClicked, Sub(s, e) AddRow()
            Controls.Add(Grid)
            Controls.Add(splitter)
            Controls.Add(childGrid)
            Controls.Add(addLink)
            Size = New Size(200, 150)
        End Sub

#Region "Designer properties"
        ''' <summary>
        ''' These settings are only stored in this stub, which draws no group-by box or filter row,
        ''' applies no visual style and lets no column be removed. In Janus GridEX these settings
        ''' change what the grid shows and allows.
        ''' </summary>
        Public Property BoundMode As BoundMode
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public Property FilterMode As FilterMode
        Public Property FilterRowButtonStyle As FilterRowButtonStyle
        Public Property GroupByBoxVisible As Boolean = True
        Public Property AllowRemoveColumns As InheritableBoolean
        Public ReadOnly Property Layouts As New GridEXLayoutCollection

        Public Property AllowColumnDrag As Boolean
            Get
                Return Grid.AllowUserToOrderColumns
            End Get
            Set(value As Boolean)
                Grid.AllowUserToOrderColumns = value
            End Set
        End Property

        ''' <summary>Default and True let the user edit cells; False only those of a row added with "Aggiungi riga".</summary>
        Public Property AllowEdit As InheritableBoolean
            Get
                Return editAllowed
            End Get
            Set(value As InheritableBoolean)
                editAllowed = value
            End Set
        End Property

        ''' <summary>Only True shows the "Aggiungi riga" link above the grid. The DataGridView's own new row is not
        ''' used: under Mono it adds empty rows to the bound list and hides rows the program adds.</summary>
        Public Property AllowAddNew As InheritableBoolean
            Get
                Return addAllowed
            End Get
            Set(value As InheritableBoolean)
                addAllowed = value
                addLink.Visible = value = InheritableBoolean.True
            End Set
        End Property

        ''' <summary>Only True lets the user delete the selected rows with the Delete key (done here: Mono's
        ''' DataGridView deletes without raising UserDeletedRow).</summary>
        Public Property AllowDelete As InheritableBoolean
            Get
                Return deleteAllowed
            End Get
            Set(value As InheritableBoolean)
                deleteAllowed = value
            End Set
        End Property

        Public Property RowHeaders As InheritableBoolean
            Get
                Return rowHeadersShown
            End Get
            Set(value As InheritableBoolean)
                rowHeadersShown = value
                Grid.RowHeadersVisible = value = InheritableBoolean.True
            End Set
        End Property

        Public Overrides Property AllowDrop As Boolean
            Get
                Return MyBase.AllowDrop
            End Get
            Set(value As Boolean)
                MyBase.AllowDrop = value
                Grid.AllowDrop = value
                childGrid.AllowDrop = value
            End Set
        End Property

        Public Property Hierarchical As Boolean
            Get
                Return isHierarchical
            End Get
            Set(value As Boolean)
                isHierarchical = value
                If Not initializing Then ApplyLayout(CurrentLayout?.LayoutString)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                If value Is source Then Return
                source = value
                If Not initializing Then Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return member
            End Get
            Set(value As String)
                member = If(value, "")
                If Not initializing Then Rebind()
            End Set
        End Property

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return designLayout
            End Get
            Set(value As GridEXLayout)
                designLayout = value
                If Not initializing Then ApplyLayout(CurrentLayout?.LayoutString)
            End Set
        End Property

        ''' <summary>The Layouts entry marked IsCurrentLayout, else DesignTimeLayout. Setting it (even to the
        ''' same layout) rebuilds the columns from its LayoutString: the way back to the design-time layout.</summary>
        Public Property CurrentLayout As GridEXLayout
            Get
                Return If(Layouts.FirstOrDefault(Function(l) l.IsCurrentLayout), designLayout)
            End Get
            Set(value As GridEXLayout)
                For Each entry In Layouts
                    entry.IsCurrentLayout = entry Is value
                Next
                ApplyLayout(value?.LayoutString)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            ApplyLayout(CurrentLayout?.LayoutString)
            'A binding source still initializing has no column types yet: the columns are built again when it is ready
            Dim pending = TryCast(source, ISupportInitializeNotification)
            If pending IsNot Nothing AndAlso Not pending.IsInitialized Then AddHandler pending.Initialized, Sub(s, e) ApplyLayout(CurrentLayout?.LayoutString)
        End Sub
#End Region

#Region "Columns and binding"
        Public ReadOnly Property RootTable As GridEXTable
            Get
                Return root
            End Get
        End Property

        ''' <summary>Rebuilds the columns (and the child table) from a LayoutString; without one, the
        ''' columns are generated from the data source.</summary>
        Private Sub ApplyLayout(layoutString As String)
            Dim doc As XElement = Nothing
            If Not String.IsNullOrEmpty(layoutString) Then doc = XElement.Parse(layoutString)
            Dim rootEl = doc?.Element("RootTable")
            Dim childEl = rootEl?.Element("ChildTable")
            root.Key = If(rootEl?.@Key, member)
            root.DataMember = If(rootEl?.@DataMember, member)
            root.ChildTables.Clear()
            Grid.DataSource = Nothing
            Grid.Columns.Clear()
            Grid.AutoGenerateColumns = rootEl Is Nothing
            If rootEl IsNot Nothing Then AddColumns(Grid, rootEl, TryCast(BoundList(), ITypedList)?.GetItemProperties(Nothing))

            childGrid.DataSource = Nothing
            childGrid.Columns.Clear()
            shownParent = Nothing
            Dim relation As DataRelation = Nothing
            Dim table = BoundTable()
            If isHierarchical AndAlso table IsNot Nothing Then
                If childEl IsNot Nothing AndAlso table.ChildRelations.Contains(childEl.@DataMember) Then
                    relation = table.ChildRelations(childEl.@DataMember)
                ElseIf childEl Is Nothing AndAlso table.ChildRelations.Count > 0 Then
                    relation = table.ChildRelations(0)
                End If
            End If
            If relation IsNot Nothing Then
                child.Key = If(childEl?.@Key, relation.ChildTable.TableName)
                child.DataMember = relation.RelationName
                root.ChildTables.Add(child)
                If childEl IsNot Nothing Then
                    AddColumns(childGrid, childEl, CType(relation.ChildTable.DefaultView, ITypedList).GetItemProperties(Nothing))
                Else
                    For Each column As DataColumn In relation.ChildTable.Columns
                        AddColumn(childGrid, column.ColumnName, column.ColumnName, column.ColumnName, 100, True, column.DataType)
                    Next
                End If
            End If
            childGrid.Height = Math.Max(60, Height \ 3)
            childGrid.Visible = relation IsNot Nothing
            splitter.Visible = childGrid.Visible
            Grid.DataSource = source
            Grid.DataMember = member
            WatchTable(table)
            ShowChildRows()
            RaiseEvent ColumnsChanged(Me, EventArgs.Empty)
        End Sub

        Private Shared Sub AddColumns(view As DataGridView, tableEl As XElement, props As PropertyDescriptorCollection)
            For Each c In tableEl.Elements("Column")
                Dim dataMember = If(c.@DataMember, c.@Key)
                Dim prop = props?.Find(dataMember, True)
                AddColumn(view, c.@Key, dataMember, If(c.@Caption, c.@Key), CInt(If(c.@Width, "100")),
                          Not String.Equals(c.@Visible, "False", StringComparison.OrdinalIgnoreCase), prop?.PropertyType)
            Next
        End Sub

        Private Shared Sub AddColumn(view As DataGridView, key As String, dataMember As String, caption As String, width As Integer, visible As Boolean, type As Type)
            Dim col As DataGridViewColumn = If(type Is GetType(Boolean), New DataGridViewCheckBoxColumn(), New DataGridViewTextBoxColumn())
            col.Name = key
            col.DataPropertyName = dataMember
            col.HeaderText = caption
            col.Width = width
            col.Visible = visible
            view.Columns.Add(col)
        End Sub

        Private Sub Rebind()
            If Grid.Columns.Count = 0 OrElse Grid.AutoGenerateColumns OrElse BoundTable() IsNot watchedTable Then
                ApplyLayout(CurrentLayout?.LayoutString)
            Else
                Grid.DataSource = source
                Grid.DataMember = member
                ShowChildRows()
            End If
        End Sub

        ''' <summary>The list the grid shows: a BindingSource, a DataView, ...</summary>
        Friend Function BoundList() As Object
            If source Is Nothing Then Return Nothing
            Dim context = If(Grid.BindingContext, BindingContext)
            If context IsNot Nothing Then Return CType(context(source, member), CurrencyManager).List
            Return ListBindingHelper.GetList(source, member)
        End Function

        Private Function BoundTable() As DataTable
            Dim list = BoundList()
            If TypeOf list Is BindingSource Then list = CType(list, BindingSource).List
            Return TryCast(list, DataView)?.Table
        End Function

        ''' <summary>Re-reads the rows from the data source.</summary>
        Public Sub Refetch()
            Dim context = If(Grid.BindingContext, BindingContext)
            If source IsNot Nothing AndAlso context IsNot Nothing Then CType(context(source, member), CurrencyManager).Refresh()
            Grid.Refresh()
            ShowChildRows()
        End Sub
#End Region

#Region "Rows"
        Public ReadOnly Property RowCount As Integer
            Get
                Return GetRows().Length
            End Get
        End Property

        Public Function GetRows() As GridEXRow()
            Return (From r In Grid.Rows.Cast(Of DataGridViewRow)() Where Not r.IsNewRow
                    Select New GridEXRow(Me, root, r.DataBoundItem, r.Index)).ToArray()
        End Function

        ''' <summary>The current row, or Nothing.</summary>
        Public Function GetRow() As GridEXRow
            Dim r = Grid.CurrentRow
            If r Is Nothing OrElse r.IsNewRow Then Return Nothing
            Return New GridEXRow(Me, root, r.DataBoundItem, r.Index)
        End Function

        ''' <summary>Position of the current row among the shown rows (-1: none); setting it makes that row current.</summary>
        Public Property Row As Integer
            Get
                Return If(Grid.CurrentCell Is Nothing, -1, Grid.CurrentCell.RowIndex)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Grid.Rows.Count Then Return
                Dim col = Grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).FirstOrDefault()
                If col IsNot Nothing Then Grid.CurrentCell = Grid.Rows(value).Cells(col.Index)
            End Set
        End Property

        Public ReadOnly Property SelectedItems As GridEXSelectedItemCollection
            Get
                Return New GridEXSelectedItemCollection(Me)
            End Get
        End Property

        ''' <summary>Aggiungi riga: a new row added to the bound table and made current for the user to type in
        ''' (RecordAdded follows when the user's first edit of it is committed).</summary>
        Private Sub AddRow()
            Dim table = BoundTable()
            If table Is Nothing Then Return
            addedRow = table.NewRow()
            openRow = addedRow
            table.Rows.Add(addedRow)
            For Each r As DataGridViewRow In Grid.Rows
                If RowOf(r.DataBoundItem) Is addedRow Then Row = r.Index
            Next
            Grid.Focus()
        End Sub

        ''' <summary>Leaving the grid commits the row being edited; a row added and left empty is removed.</summary>
        Private Sub Grid_Leave(sender As Object, e As EventArgs)
            If source Is Nothing OrElse Grid.BindingContext Is Nothing Then Return
            Dim manager = CType(Grid.BindingContext(source, member), CurrencyManager)
            Dim drv = If(manager.Position < 0, Nothing, TryCast(manager.Current, DataRowView))
            If drv IsNot Nothing AndAlso drv.IsEdit Then
                Grid.EndEdit()
                manager.EndCurrentEdit()
            End If
            If addedRow IsNot Nothing AndAlso addedRow.RowState = DataRowState.Added Then addedRow.Delete()
            addedRow = Nothing
            openRow = Nothing
        End Sub

        ''' <summary>A click on a check box writes its row at once.</summary>
        Private Sub Grid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
            If Not TypeOf Grid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then Return
            Grid.EndEdit()
            Grid.BindingContext(source, member).EndCurrentEdit()
        End Sub

        Private Shared Function RowOf(item As Object) As DataRow
            Return TryCast(item, DataRowView)?.Row
        End Function

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            ShowChildRows()
            RaiseEvent CurrentCellChanged(Me, e)
        End Sub

        ''' <summary>The child grid shows the child rows of the current row.</summary>
        Private Sub ShowChildRows()
            If Not childGrid.Visible Then Return
            Dim current = GetRow()
            If current?.DataRow Is shownParent AndAlso childGrid.DataSource IsNot Nothing Then Return
            shownParent = current?.DataRow
            childGrid.DataSource = current?.ChildView()
        End Sub

        ' RecordAdded / RecordUpdated: raised when the row the user edited in the grid reaches its DataTable.
        Private Sub WatchTable(table As DataTable)
            If table Is watchedTable Then Return
            If watchedTable IsNot Nothing Then RemoveHandler watchedTable.RowChanged, AddressOf Table_RowChanged
            watchedTable = table
            If table IsNot Nothing Then AddHandler table.RowChanged, AddressOf Table_RowChanged
        End Sub

        Private Sub Table_RowChanged(sender As Object, e As DataRowChangeEventArgs)
            If e.Action <> DataRowAction.Change Then Return
            If e.Row Is addedRow Then
                addedRow = Nothing
                editedRow = Nothing
                RaiseEvent RecordAdded(Me, EventArgs.Empty)
            ElseIf e.Row Is editedRow Then
                editedRow = Nothing
                RaiseEvent RecordUpdated(Me, EventArgs.Empty)
            End If
        End Sub
#End Region

#Region "Mouse, drag and events from the inner grids"
        Private Sub Inner_MouseDown(sender As Object, e As MouseEventArgs)
            Dim inner = CType(sender, Control)
            'Under Mono a click that ends the cell edit of another grid leaves the focus nowhere
            inner.Focus()
            dragStart = e.Location
            dragging = sender Is Grid AndAlso e.Button = MouseButtons.Left AndAlso
                       Grid.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.Cell
            OnMouseDown(New MouseEventArgs(e.Button, e.Clicks, e.X + inner.Left, e.Y + inner.Top, e.Delta))
        End Sub

        Private Sub Inner_KeyDown(sender As Object, e As KeyEventArgs)
            If sender Is Grid AndAlso e.KeyCode = Keys.Delete AndAlso deleteAllowed = InheritableBoolean.True AndAlso
               Not Grid.IsCurrentCellInEditMode AndAlso Grid.SelectedRows.Count > 0 Then
                For Each item In SelectedItems.Select(Function(i) TryCast(i.GetRow().DataRow, DataRowView)).ToList()
                    item?.Delete()
                Next
                e.Handled = True
                RaiseEvent RecordsDeleted(Me, EventArgs.Empty)
            End If
            OnKeyDown(e)
        End Sub

        Private Sub Grid_MouseMove(sender As Object, e As MouseEventArgs)
            If Not dragging OrElse e.Button <> MouseButtons.Left Then Return
            Dim area = SystemInformation.DragSize
            If Math.Abs(e.X - dragStart.X) < area.Width AndAlso Math.Abs(e.Y - dragStart.Y) < area.Height Then Return
            dragging = False
            If Grid.SelectedRows.Count > 0 Then RaiseEvent RowDrag(Me, New RowDragEventArgs(SelectedItems))
        End Sub
#End Region

#Region "Layout files and field chooser"
        ''' <summary>Writes the columns as they are now (order, widths, visibility) as a LayoutString.</summary>
        Public Sub SaveLayoutFile(stream As IO.Stream)
            Dim writer As New IO.StreamWriter(stream, New Text.UTF8Encoding(False))
            Dim rootEl = TableElement("RootTable", root)
            If root.ChildTables.Count > 0 Then rootEl.Add(TableElement("ChildTable", child))
            writer.Write(New XElement("GridEXLayoutData", rootEl).ToString())
            writer.Flush()
        End Sub

        Private Shared Function TableElement(name As String, table As GridEXTable) As XElement
            Dim el = <x Key=<%= table.Key %> DataMember=<%= table.DataMember %>/>
            el.Name = name
            For Each c In table.Columns.OrderBy(Function(col) col.Position)
                el.Add(<Column Key=<%= c.Key %> DataMember=<%= c.DataMember %> Caption=<%= c.Caption %>
                           Width=<%= c.Width %> Visible=<%= c.Visible %>/>)
            Next
            Return el
        End Function

        ''' <summary>Rebuilds the columns from a file written by SaveLayoutFile; the grid's layouts stay as they are.</summary>
        Public Sub LoadLayoutFile(stream As IO.Stream)
            Dim reader As New IO.StreamReader(stream)
            ApplyLayout(reader.ReadToEnd())
        End Sub

        ''' <summary>A small non-modal window "Campi" listing the columns; unticking one hides it.</summary>
        Public Sub ShowFieldChooser()
            Dim columns = root.Columns.ToList()
            Dim list As New CheckedListBox With {.Name = "lstCampi", .Dock = DockStyle.Fill, .CheckOnClick = True}
            For Each c In columns
                list.Items.Add(c.Caption, c.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) columns(e.Index).Visible = e.NewValue = CheckState.Checked
            Dim chooser As New Form With {.Text = "Campi", .FormBorderStyle = FormBorderStyle.SizableToolWindow,
                                          .ShowInTaskbar = False, .Size = New Size(200, 300), .Owner = FindForm()}
            chooser.Controls.Add(list)
            chooser.Show()
        End Sub
#End Region

    End Class

    Public Class GridEXTable
        Friend ReadOnly View As DataGridView

        Friend Sub New(view As DataGridView)
            Me.View = view
        End Sub

        Public Property Key As String
        Public Property DataMember As String
        Public ReadOnly Property ChildTables As New GridEXTableCollection

        Public ReadOnly Property Columns As GridEXColumnCollection
            Get
                Return New GridEXColumnCollection(From c In View.Columns.Cast(Of DataGridViewColumn)()
                                                  Select New GridEXColumn(Me, c.Name))
            End Get
        End Property

        ''' <summary>The visible columns in display order.</summary>
        Friend Function VisibleColumns() As List(Of GridEXColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).ToList()
        End Function
    End Class

    Public Class GridEXTableCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridEXTable)

        Default Public Overloads ReadOnly Property Item(key As String) As GridEXTable
            Get
                Return Me.FirstOrDefault(Function(t) t.Key = key)
            End Get
        End Property
    End Class

    ''' <summary>A column of the grid, read from and written to its DataGridView column (found by Key, so
    ''' it stays valid when a layout rebuilds the columns).</summary>
    Public Class GridEXColumn
        Private ReadOnly table As GridEXTable

        Friend Sub New(table As GridEXTable, key As String)
            Me.table = table
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String

        Private ReadOnly Property Column As DataGridViewColumn
            Get
                Return table.View.Columns(Key)
            End Get
        End Property

        Public ReadOnly Property DataMember As String
            Get
                Return Column.DataPropertyName
            End Get
        End Property

        Public Property Caption As String
            Get
                Return Column.HeaderText
            End Get
            Set(value As String)
                Column.HeaderText = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return Column.Visible
            End Get
            Set(value As Boolean)
                Column.Visible = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Column.Width
            End Get
            Set(value As Integer)
                Column.Width = value
            End Set
        End Property

        ''' <summary>Display position.</summary>
        Public ReadOnly Property Position As Integer
            Get
                Return Column.DisplayIndex
            End Get
        End Property
    End Class

    Public Class GridEXColumnCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of GridEXColumn)

        Friend Sub New(columns As IEnumerable(Of GridEXColumn))
            MyBase.New(columns.ToList())
        End Sub

        Default Public Overloads ReadOnly Property Item(key As String) As GridEXColumn
            Get
                Return Me.FirstOrDefault(Function(c) c.Key = key)
            End Get
        End Property
    End Class

    Public Class GridEXRow
        Private ReadOnly owner As GridEX
        Private ReadOnly table As GridEXTable

        Friend Sub New(owner As GridEX, table As GridEXTable, item As Object, position As Integer)
            Me.owner = owner
            Me.table = table
            DataRow = item
            Me.Position = position
        End Sub

        ''' <summary>The bound item (a DataRowView for a DataTable).</summary>
        Public ReadOnly Property DataRow As Object
        Public ReadOnly Property Position As Integer

        Public ReadOnly Property Cells As GridEXCellCollection
            Get
                Return New GridEXCellCollection(table, DataRow)
            End Get
        End Property

        ''' <summary>The rows of the child table that belong to this row (Hierarchical grids).</summary>
        Public Function GetChildRows() As GridEXRow()
            Dim view = ChildView()
            If view Is Nothing Then Return New GridEXRow() {}
            Dim childTable = table.ChildTables(0)
            Return Enumerable.Range(0, view.Count).Select(Function(i) New GridEXRow(owner, childTable, view(i), i)).ToArray()
        End Function

        Friend Function ChildView() As DataView
            Dim drv = TryCast(DataRow, DataRowView)
            If drv Is Nothing OrElse table.ChildTables.Count = 0 OrElse drv.Row.RowState = DataRowState.Detached Then Return Nothing
            Return drv.CreateChildView(table.ChildTables(0).DataMember)
        End Function
    End Class

    Public Class GridEXCellCollection
        Private ReadOnly table As GridEXTable
        Private ReadOnly rowItem As Object

        Friend Sub New(table As GridEXTable, item As Object)
            Me.table = table
            rowItem = item
        End Sub

        Default Public ReadOnly Property Item(key As String) As GridEXCell
            Get
                Dim field = If(table.Columns(key)?.DataMember, key)
                Dim prop = If(rowItem Is Nothing, Nothing, TypeDescriptor.GetProperties(rowItem).Find(field, True))
                Return New GridEXCell(If(prop Is Nothing, Nothing, prop.GetValue(rowItem)))
            End Get
        End Property
    End Class

    Public Class GridEXCell
        Friend Sub New(value As Object)
            Me.Value = value
        End Sub

        Public ReadOnly Property Value As Object
    End Class

    Public Class GridEXSelectedItem
        Private ReadOnly row As GridEXRow

        Friend Sub New(row As GridEXRow)
            Me.row = row
        End Sub

        Public Function GetRow() As GridEXRow
            Return row
        End Function
    End Class

    ''' <summary>The selected rows of a grid, in shown order.</summary>
    Public Class GridEXSelectedItemCollection
        Implements IEnumerable(Of GridEXSelectedItem)

        Private ReadOnly owner As GridEX
        Private ReadOnly items As List(Of GridEXSelectedItem)

        Friend Sub New(owner As GridEX)
            Me.owner = owner
            items = (From r In owner.GetRows() Where owner.Grid.Rows(r.Position).Selected Select New GridEXSelectedItem(r)).ToList()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridEXSelectedItem
            Get
                Return items(index)
            End Get
        End Property

        Public Sub Clear()
            owner.Grid.ClearSelection()
            items.Clear()
        End Sub

        ''' <summary>Selects the shown row at this position.</summary>
        Public Sub Add(position As Integer)
            owner.Grid.Rows(position).Selected = True
            items.Clear()
            items.AddRange(New GridEXSelectedItemCollection(owner).items)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridEXSelectedItem) Implements IEnumerable(Of GridEXSelectedItem).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class RowDragEventArgs
        Inherits EventArgs

        Public Sub New(items As GridEXSelectedItemCollection)
            Me.Items = items
        End Sub

        Public ReadOnly Property Items As GridEXSelectedItemCollection
    End Class

    Public Delegate Sub RowDragEventHandler(sender As Object, e As RowDragEventArgs)

End Namespace
