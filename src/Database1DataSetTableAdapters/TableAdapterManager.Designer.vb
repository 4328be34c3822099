Namespace Database1DataSetTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microso"& _ 
        "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _msUserTableAdapter As MsUserTableAdapter
        
        Private _msSoldierTableAdapter As MsSoldierTableAdapter
        
        Private _trSoldierAssignmentTableAdapter As TrSoldierAssignmentTableAdapter
        
        Private _table1TableAdapter As Table1TableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As System.Data.IDbConnection
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mi"& _ 
            "crosoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d"& _ 
            "50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MsUserTableAdapter() As MsUserTableAdapter
            Get
                Return Me._msUserTableAdapter
            End Get
            Set
                If ((Not (Me._msUserTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._msUserTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._msUserTableAdapter = value
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mi"& _ 
            "crosoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d"& _ 
            "50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MsSoldierTableAdapter() As MsSoldierTableAdapter
            Get
                Return Me._msSoldierTableAdapter
            End Get
            Set
                If ((Not (Me._msSoldierTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._msSoldierTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._msSoldierTableAdapter = value
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mi"& _ 
            "crosoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d"& _ 
            "50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TrSoldierAssignmentTableAdapter() As TrSoldierAssignmentTableAdapter
            Get
                Return Me._trSoldierAssignmentTableAdapter
            End Get
            Set
                If ((Not (Me._trSoldierAssignmentTableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._trSoldierAssignmentTableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._trSoldierAssignmentTableAdapter = value
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Mi"& _ 
            "crosoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d"& _ 
            "50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Table1TableAdapter() As Table1TableAdapter
            Get
                Return Me._table1TableAdapter
            End Get
            Set
                If ((Not (Me._table1TableAdapter) Is Nothing)  _
                            AndAlso (Me.TableAdapterInstanceCount = 1)) Then
                    Me._table1TableAdapter = value
                Else
                    If ((Not (value) Is Nothing)  _
                                AndAlso (Me.MatchTableAdapterConnection(value.Connection) = false)) Then
                        Throw New System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                                "n string.")
                    End If
                    Me._table1TableAdapter = value
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._msUserTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._msUserTableAdapter.Connection) Is Nothing)) Then
                    Return Me._msUserTableAdapter.Connection
                End If
                If ((Not (Me._msSoldierTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._msSoldierTableAdapter.Connection) Is Nothing)) Then
                    Return Me._msSoldierTableAdapter.Connection
                End If
                If ((Not (Me._trSoldierAssignmentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trSoldierAssignmentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trSoldierAssignmentTableAdapter.Connection
                End If
                If ((Not (Me._table1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._table1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._table1TableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._msUserTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._msSoldierTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trSoldierAssignmentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._table1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As Database1DataSet, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._msSoldierTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.MsSoldier.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._msSoldierTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._msUserTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.MsUser.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._msUserTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._table1TableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.Table1.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._table1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._trSoldierAssignmentTableAdapter) Is Nothing) Then
                Dim updatedRows() As System.Data.DataRow = dataSet.TrSoldierAssignment.Select(Nothing, Nothing, System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._trSoldierAssignmentTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As Database1DataSet, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._msSoldierTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.MsSoldier.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._msSoldierTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._msUserTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.MsUser.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._msUserTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._table1TableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.Table1.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._table1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._trSoldierAssignmentTableAdapter) Is Nothing) Then
                Dim addedRows() As System.Data.DataRow = dataSet.TrSoldierAssignment.Select(Nothing, Nothing, System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._trSoldierAssignmentTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As Database1DataSet, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._trSoldierAssignmentTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.TrSoldierAssignment.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._trSoldierAssignmentTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._table1TableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.Table1.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._table1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._msUserTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.MsUser.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._msUserTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._msSoldierTableAdapter) Is Nothing) Then
                Dim deletedRows() As System.Data.DataRow = dataSet.MsSoldier.Select(Nothing, Nothing, System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._msSoldierTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As System.Data.DataRow, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Database1DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And System.Data.ConnectionState.Closed)  _
                        = System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow) = New System.Collections.Generic.List(Of System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As System.Collections.Generic.List(Of System.Data.Common.DataAdapter) = New System.Collections.Generic.List(Of System.Data.Common.DataAdapter)()
            Dim revertConnections As System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection) = New System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._msUserTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._msUserTableAdapter, Me._msUserTableAdapter.Connection)
                    Me._msUserTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                    Me._msUserTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                    If Me._msUserTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._msUserTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._msUserTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._msSoldierTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._msSoldierTableAdapter, Me._msSoldierTableAdapter.Connection)
                    Me._msSoldierTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                    Me._msSoldierTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                    If Me._msSoldierTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._msSoldierTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._msSoldierTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trSoldierAssignmentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trSoldierAssignmentTableAdapter, Me._trSoldierAssignmentTableAdapter.Connection)
                    Me._trSoldierAssignmentTableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                    Me._trSoldierAssignmentTableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                    If Me._trSoldierAssignmentTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._trSoldierAssignmentTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trSoldierAssignmentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._table1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._table1TableAdapter, Me._table1TableAdapter.Connection)
                    Me._table1TableAdapter.Connection = CType(workConnection,System.Data.SqlClient.SqlConnection)
                    Me._table1TableAdapter.Transaction = CType(workTransaction,System.Data.SqlClient.SqlTransaction)
                    If Me._table1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._table1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._table1TableAdapter.Adapter)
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
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._msUserTableAdapter) Is Nothing) Then
                    Me._msUserTableAdapter.Connection = CType(revertConnections(Me._msUserTableAdapter),System.Data.SqlClient.SqlConnection)
                    Me._msUserTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._msSoldierTableAdapter) Is Nothing) Then
                    Me._msSoldierTableAdapter.Connection = CType(revertConnections(Me._msSoldierTableAdapter),System.Data.SqlClient.SqlConnection)
                    Me._msSoldierTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trSoldierAssignmentTableAdapter) Is Nothing) Then
                    Me._trSoldierAssignmentTableAdapter.Connection = CType(revertConnections(Me._trSoldierAssignmentTableAdapter),System.Data.SqlClient.SqlConnection)
                    Me._trSoldierAssignmentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._table1TableAdapter) Is Nothing) Then
                    Me._table1TableAdapter.Connection = CType(revertConnections(Me._table1TableAdapter),System.Data.SqlClient.SqlConnection)
                    Me._table1TableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As System.Data.DataRow, ByVal relation As System.Data.DataRelation, ByVal childFirst As Boolean)
            System.Array.Sort(Of System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements System.Collections.Generic.IComparer(Of System.Data.DataRow)
            
            Private _relation As System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal relation As System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Function IsChildAndParent(ByVal child As System.Data.DataRow, ByVal parent As System.Data.DataRow) As Boolean
                Global.System.Diagnostics.Debug.Assert((Not (child) Is Nothing))
                Global.System.Diagnostics.Debug.Assert((Not (parent) Is Nothing))
                Dim newParent As System.Data.DataRow = child.GetParentRow(Me._relation, System.Data.DataRowVersion.[Default])
                Do While ((Not (newParent) Is Nothing)  _
                            AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                            AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                    newParent = newParent.GetParentRow(Me._relation, System.Data.DataRowVersion.[Default])
                Loop
                If (newParent Is Nothing) Then
                    newParent = child.GetParentRow(Me._relation, System.Data.DataRowVersion.Original)
                    Do While ((Not (newParent) Is Nothing)  _
                                AndAlso ((Object.ReferenceEquals(newParent, child) = false)  _
                                AndAlso (Object.ReferenceEquals(newParent, parent) = false)))
                        newParent = newParent.GetParentRow(Me._relation, System.Data.DataRowVersion.Original)
                    Loop
                End If
                If Object.ReferenceEquals(newParent, parent) Then
                    Return true
                End If
                Return false
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function Compare(ByVal row1 As System.Data.DataRow, ByVal row2 As System.Data.DataRow) As Integer Implements System.Collections.Generic.IComparer(Of System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                '
                'Is row1 the child or grandchild of row2
                '
                If Me.IsChildAndParent(row1, row2) Then
                    Return Me._childFirst
                End If
                '
                'Is row2 the child or grandchild of row1
                '
                If Me.IsChildAndParent(row2, row1) Then
                    Return (-1 * Me._childFirst)
                End If
                Return 0
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
