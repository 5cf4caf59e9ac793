' Stand-in for the Janus control library (Janus.Windows.FilterEditor), which no registry serves: FilterEditor
' as a Panel holding a bar where the user picks a column of the SourceControl grid, an operator and a value;
' Applica sets the filter of the list the grid is bound to (BindingSource.Filter or DataView.RowFilter),
' Rimuovi removes it.

Namespace Janus.Windows.FilterEditor

    Public Class FilterEditor
        Inherits Panel

        Private ReadOnly cboColumn As New ComboBox With {.Name = "cboColumn", .DropDownStyle = ComboBoxStyle.DropDownList, .Width = 160}
        Private ReadOnly cboOperator As New ComboBox With {.Name = "cboOperator", .DropDownStyle = ComboBoxStyle.DropDownList, .Width = 110}
        Private ReadOnly txtValue As New TextBox With {.Name = "txtValue", .Width = 180}
        Private ReadOnly btnApply As New Button With {.Name = "btnApply", .Text = "Applica", .AutoSize = True}
        Private ReadOnly btnClear As New Button With {.Name = "btnClear", .Text = "Rimuovi", .AutoSize = True}
        Private grid As Janus.Windows.GridEX.GridEX

        Public Sub New()
            cboOperator.Items.AddRange({"equals", "contains", "begins with"})
            cboOperator.SelectedIndex = 0
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
            bar.Controls.AddRange({cboColumn, cboOperator, txtValue, btnApply, btnClear})
            Controls.Add(bar)
            AddHandler btnApply.Click, Sub(s, e) ApplyFilter()
            AddHandler btnClear.Click, Sub(s, e) SetFilter(Nothing)
            AddHandler cboColumn.DropDown, Sub(s, e) FillColumns()
        End Sub

        Public Property AutomaticHeightResize As Boolean
        Public Property BuiltInTextsData As String
        Public Property InnerAreaStyle As Janus.Windows.UI.Dock.PanelInnerAreaStyle
        Public Property MinSize As Size
        Public Property ScrollMode As Janus.Windows.UI.Dock.ScrollMode
        Public Property ScrollStep As Integer

        ''' <summary>The GridEX whose rows this editor filters.</summary>
        Public Property SourceControl As Object
            Get
                Return grid
            End Get
            Set(value As Object)
                If grid IsNot Nothing Then RemoveHandler grid.ColumnsChanged, AddressOf Grid_ColumnsChanged
                grid = TryCast(value, Janus.Windows.GridEX.GridEX)
                If grid IsNot Nothing Then AddHandler grid.ColumnsChanged, AddressOf Grid_ColumnsChanged
                FillColumns()
            End Set
        End Property

        Private Sub Grid_ColumnsChanged(sender As Object, e As EventArgs)
            FillColumns()
        End Sub

        ''' <summary>cboColumn lists the grid's visible columns: Caption shown, Key as value.</summary>
        Private Sub FillColumns()
            Dim selected = cboColumn.SelectedValue
            cboColumn.DataSource = Nothing
            If grid Is Nothing Then Return
            cboColumn.DisplayMember = "Caption"
            cboColumn.ValueMember = "Key"
            cboColumn.DataSource = grid.RootTable.VisibleColumns()
            If selected IsNot Nothing Then cboColumn.SelectedValue = selected
        End Sub

        Private Sub ApplyFilter()
            Dim column = TryCast(cboColumn.SelectedItem, Janus.Windows.GridEX.GridEXColumn)
            If column Is Nothing Then Return
            Dim field = "Convert([" & column.DataMember.Replace("\", "\\").Replace("]", "\]") & "], 'System.String')"
            Dim text = txtValue.Text.Replace("'", "''")
            Dim pattern = String.Concat(text.Select(Function(ch) If("*%[]".Contains(ch), "[" & ch & "]", ch.ToString())))
            Select Case cboOperator.SelectedIndex
                Case 1 : SetFilter(field & " LIKE '%" & pattern & "%'")
                Case 2 : SetFilter(field & " LIKE '" & pattern & "%'")
                Case Else : SetFilter(field & " = '" & text & "'")
            End Select
        End Sub

        ''' <summary>Ends the edit of the current row and moves to the first one before the filter changes the list:
        ''' under Mono the controls bound to the same list would otherwise read a position past its end, and while a
        ''' row stays in edit each value they write reloads them, losing what was typed.</summary>
        Private Sub SetFilter(expression As String)
            Dim list = TryCast(grid?.BoundList(), IBindingListView)
            If list Is Nothing Then Return
            Dim manager = grid.BindingContext(grid.DataSource, grid.DataMember)
            manager.EndCurrentEdit()
            manager.Position = 0
            list.Filter = expression
        End Sub
    End Class

End Namespace
