Namespace RubricaLannobexDataSetTableAdapters
    
    '''<summary>
    '''Writes the changes of a RubricaLannobexDataSet through its table adapters in one transaction.
    '''Categoria, Sottocategoria and TipoPreferenziale are read-only lookups: their adapters only Fill.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _anagraficaTableAdapter As AnagraficaTableAdapter
        
        Private _contattoTableAdapter As ContattoTableAdapter
        
        Private _categoriaTableAdapter As CategoriaTableAdapter
        
        Private _sottocategoriaTableAdapter As SottocategoriaTableAdapter
        
        Private _tipoPreferenzialeTableAdapter As TipoPreferenzialeTableAdapter
        
        Private _permessiTableAdapter As PermessiTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnagraficaTableAdapter() As AnagraficaTableAdapter
            Get
                Return Me._anagraficaTableAdapter
            End Get
            Set
                Me._anagraficaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContattoTableAdapter() As ContattoTableAdapter
            Get
                Return Me._contattoTableAdapter
            End Get
            Set
                Me._contattoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CategoriaTableAdapter() As CategoriaTableAdapter
            Get
                Return Me._categoriaTableAdapter
            End Get
            Set
                Me._categoriaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SottocategoriaTableAdapter() As SottocategoriaTableAdapter
            Get
                Return Me._sottocategoriaTableAdapter
            End Get
            Set
                Me._sottocategoriaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPreferenzialeTableAdapter() As TipoPreferenzialeTableAdapter
            Get
                Return Me._tipoPreferenzialeTableAdapter
            End Get
            Set
                Me._tipoPreferenzialeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PermessiTableAdapter() As PermessiTableAdapter
            Get
                Return Me._permessiTableAdapter
            End Get
            Set
                Me._permessiTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Insert rows in top-down order (parents before children).
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As RubricaLannobexDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            Dim state As Global.System.Data.DataViewRowState = Global.System.Data.DataViewRowState.Added
            If (Not (Me._anagraficaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Anagrafica.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._anagraficaTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._contattoTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Contatto.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._contattoTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._permessiTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Permessi.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._permessiTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update rows in top-down order (parents before children).
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As RubricaLannobexDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            Dim state As Global.System.Data.DataViewRowState = Global.System.Data.DataViewRowState.ModifiedCurrent
            If (Not (Me._anagraficaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = Me.GetRealUpdatedRows(dataSet.Anagrafica.Select(Nothing, Nothing, state), allAddedRows)
                If (0 < rows.Length) Then
                    result = (result + Me._anagraficaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._contattoTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = Me.GetRealUpdatedRows(dataSet.Contatto.Select(Nothing, Nothing, state), allAddedRows)
                If (0 < rows.Length) Then
                    result = (result + Me._contattoTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._permessiTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = Me.GetRealUpdatedRows(dataSet.Permessi.Select(Nothing, Nothing, state), allAddedRows)
                If (0 < rows.Length) Then
                    result = (result + Me._permessiTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order (children before parents).
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As RubricaLannobexDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            Dim state As Global.System.Data.DataViewRowState = Global.System.Data.DataViewRowState.Deleted
            If (Not (Me._permessiTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Permessi.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._permessiTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._contattoTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Contatto.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._contattoTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._anagraficaTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Anagrafica.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + Me._anagraficaTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Leave out the rows inserted in this update: the values read back after an insert leave a row Modified.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                If (allAddedRows.Contains(updatedRows(i)) = false) Then
                    realUpdatedRows.Add(updatedRows(i))
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset in one transaction; on any error nothing is written.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As RubricaLannobexDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.SqlClient.SqlConnection = Nothing
            If (Not (Me._anagraficaTableAdapter) Is Nothing) Then
                workConnection = Me._anagraficaTableAdapter.Connection
            ElseIf (Not (Me._contattoTableAdapter) Is Nothing) Then
                workConnection = Me._contattoTableAdapter.Connection
            ElseIf (Not (Me._permessiTableAdapter) Is Nothing) Then
                workConnection = Me._permessiTableAdapter.Connection
            Else
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = dataSet.Copy
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.SqlClient.SqlConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.SqlClient.SqlConnection)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim result As Integer = 0
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._anagraficaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._anagraficaTableAdapter, Me._anagraficaTableAdapter.Connection)
                    Me._anagraficaTableAdapter.Connection = workConnection
                    Me._anagraficaTableAdapter.Transaction = workTransaction
                    If Me._anagraficaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._anagraficaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._anagraficaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._contattoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._contattoTableAdapter, Me._contattoTableAdapter.Connection)
                    Me._contattoTableAdapter.Connection = workConnection
                    Me._contattoTableAdapter.Transaction = workTransaction
                    If Me._contattoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._contattoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._contattoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._permessiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._permessiTableAdapter, Me._permessiTableAdapter.Connection)
                    Me._permessiTableAdapter.Connection = workConnection
                    Me._permessiTableAdapter.Transaction = workTransaction
                    If Me._permessiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._permessiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._permessiTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                allChangedRows.AddRange(allAddedRows)
                Dim i As Integer = 0
                Do While (i < allChangedRows.Count)
                    allChangedRows(i).AcceptChanges
                    i = (i + 1)
                Loop
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset: each row as it was, or at least in the state it had -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    Dim i As Integer = 0
                    Do While (i < allAddedRows.Count)
                        allAddedRows(i).AcceptChanges
                        allAddedRows(i).SetAdded
                        i = (i + 1)
                    Loop
                End If
                Throw
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If ((Not (Me._anagraficaTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._anagraficaTableAdapter)) Then
                    Me._anagraficaTableAdapter.Connection = CType(revertConnections(Me._anagraficaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._anagraficaTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._contattoTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._contattoTableAdapter)) Then
                    Me._contattoTableAdapter.Connection = CType(revertConnections(Me._contattoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._contattoTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._permessiTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._permessiTableAdapter)) Then
                    Me._permessiTableAdapter.Connection = CType(revertConnections(Me._permessiTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._permessiTableAdapter.Transaction = Nothing
                End If
                Dim j As Integer = 0
                Do While (j < adaptersWithAcceptChangesDuringUpdate.Count)
                    adaptersWithAcceptChangesDuringUpdate(j).AcceptChangesDuringUpdate = true
                    j = (j + 1)
                Loop
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
