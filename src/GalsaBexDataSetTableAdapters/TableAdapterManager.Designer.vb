Option Strict Off
Option Explicit On

Namespace GalsaBexDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _
        "esigner, Version=9.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _addressTableAdapter As AddressTableAdapter
        
        Private _catalogTableAdapter As CatalogTableAdapter
        
        Private _detailsTableAdapter As DetailsTableAdapter
        
        Private _selOptionsTableAdapter As SelOptionsTableAdapter
        
        Private _sysDataTableAdapter As SysDataTableAdapter
        
        Private _masterTableAdapter As MasterTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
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
        Public Property AddressTableAdapter() As AddressTableAdapter
            Get
                Return Me._addressTableAdapter
            End Get
            Set
                Me._addressTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatalogTableAdapter() As CatalogTableAdapter
            Get
                Return Me._catalogTableAdapter
            End Get
            Set
                Me._catalogTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailsTableAdapter() As DetailsTableAdapter
            Get
                Return Me._detailsTableAdapter
            End Get
            Set
                Me._detailsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelOptionsTableAdapter() As SelOptionsTableAdapter
            Get
                Return Me._selOptionsTableAdapter
            End Get
            Set
                Me._selOptionsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysDataTableAdapter() As SysDataTableAdapter
            Get
                Return Me._sysDataTableAdapter
            End Get
            Set
                Me._sysDataTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterTableAdapter() As MasterTableAdapter
            Get
                Return Me._masterTableAdapter
            End Get
            Set
                Me._masterTableAdapter = value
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
        '''The connection used for the whole update. When it is not set, the connection of the
        '''first table adapter that is set is used.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._sysDataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sysDataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sysDataTableAdapter.Connection
                End If
                If ((Not (Me._selOptionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._selOptionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._selOptionsTableAdapter.Connection
                End If
                If ((Not (Me._catalogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._catalogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._catalogTableAdapter.Connection
                End If
                If ((Not (Me._addressTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._addressTableAdapter.Connection) Is Nothing)) Then
                    Return Me._addressTableAdapter.Connection
                End If
                If ((Not (Me._masterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._masterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._masterTableAdapter.Connection
                End If
                If ((Not (Me._detailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._detailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._detailsTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order: SysData, SelOptions, Catalog, Address, Master, Details.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As GalsaBexDataSet) As Integer
            Dim result As Integer = 0
            If (Not (Me._sysDataTableAdapter) Is Nothing) Then
                Dim sysDataRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SysData, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (sysDataRows) Is Nothing)  _
                            AndAlso (0 < sysDataRows.Length)) Then
                    result = (result + Me._sysDataTableAdapter.Update(sysDataRows))
                End If
            End If
            If (Not (Me._selOptionsTableAdapter) Is Nothing) Then
                Dim selOptionsRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SelOptions, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (selOptionsRows) Is Nothing)  _
                            AndAlso (0 < selOptionsRows.Length)) Then
                    result = (result + Me._selOptionsTableAdapter.Update(selOptionsRows))
                End If
            End If
            If (Not (Me._catalogTableAdapter) Is Nothing) Then
                Dim catalogRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Catalog, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (catalogRows) Is Nothing)  _
                            AndAlso (0 < catalogRows.Length)) Then
                    result = (result + Me._catalogTableAdapter.Update(catalogRows))
                End If
            End If
            If (Not (Me._addressTableAdapter) Is Nothing) Then
                Dim addressRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Address, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (addressRows) Is Nothing)  _
                            AndAlso (0 < addressRows.Length)) Then
                    result = (result + Me._addressTableAdapter.Update(addressRows))
                End If
            End If
            If (Not (Me._masterTableAdapter) Is Nothing) Then
                Dim masterRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Master, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (masterRows) Is Nothing)  _
                            AndAlso (0 < masterRows.Length)) Then
                    result = (result + Me._masterTableAdapter.Update(masterRows))
                End If
            End If
            If (Not (Me._detailsTableAdapter) Is Nothing) Then
                Dim detailsRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Details, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (detailsRows) Is Nothing)  _
                            AndAlso (0 < detailsRows.Length)) Then
                    result = (result + Me._detailsTableAdapter.Update(detailsRows))
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order: SysData, SelOptions, Catalog, Address, Master, Details.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As GalsaBexDataSet) As Integer
            Dim result As Integer = 0
            If (Not (Me._sysDataTableAdapter) Is Nothing) Then
                Dim sysDataRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SysData, Global.System.Data.DataViewRowState.Added)
                If ((Not (sysDataRows) Is Nothing)  _
                            AndAlso (0 < sysDataRows.Length)) Then
                    result = (result + Me._sysDataTableAdapter.Update(sysDataRows))
                End If
            End If
            If (Not (Me._selOptionsTableAdapter) Is Nothing) Then
                Dim selOptionsRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SelOptions, Global.System.Data.DataViewRowState.Added)
                If ((Not (selOptionsRows) Is Nothing)  _
                            AndAlso (0 < selOptionsRows.Length)) Then
                    result = (result + Me._selOptionsTableAdapter.Update(selOptionsRows))
                End If
            End If
            If (Not (Me._catalogTableAdapter) Is Nothing) Then
                Dim catalogRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Catalog, Global.System.Data.DataViewRowState.Added)
                If ((Not (catalogRows) Is Nothing)  _
                            AndAlso (0 < catalogRows.Length)) Then
                    result = (result + Me._catalogTableAdapter.Update(catalogRows))
                End If
            End If
            If (Not (Me._addressTableAdapter) Is Nothing) Then
                Dim addressRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Address, Global.System.Data.DataViewRowState.Added)
                If ((Not (addressRows) Is Nothing)  _
                            AndAlso (0 < addressRows.Length)) Then
                    result = (result + Me._addressTableAdapter.Update(addressRows))
                End If
            End If
            If (Not (Me._masterTableAdapter) Is Nothing) Then
                Dim masterRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Master, Global.System.Data.DataViewRowState.Added)
                If ((Not (masterRows) Is Nothing)  _
                            AndAlso (0 < masterRows.Length)) Then
                    result = (result + Me._masterTableAdapter.Update(masterRows))
                End If
            End If
            If (Not (Me._detailsTableAdapter) Is Nothing) Then
                Dim detailsRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Details, Global.System.Data.DataViewRowState.Added)
                If ((Not (detailsRows) Is Nothing)  _
                            AndAlso (0 < detailsRows.Length)) Then
                    result = (result + Me._detailsTableAdapter.Update(detailsRows))
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order: Details, Master, Address, Catalog, SelOptions, SysData.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As GalsaBexDataSet) As Integer
            Dim result As Integer = 0
            If (Not (Me._detailsTableAdapter) Is Nothing) Then
                Dim detailsRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Details, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (detailsRows) Is Nothing)  _
                            AndAlso (0 < detailsRows.Length)) Then
                    result = (result + Me._detailsTableAdapter.Update(detailsRows))
                End If
            End If
            If (Not (Me._masterTableAdapter) Is Nothing) Then
                Dim masterRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Master, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (masterRows) Is Nothing)  _
                            AndAlso (0 < masterRows.Length)) Then
                    result = (result + Me._masterTableAdapter.Update(masterRows))
                End If
            End If
            If (Not (Me._addressTableAdapter) Is Nothing) Then
                Dim addressRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Address, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (addressRows) Is Nothing)  _
                            AndAlso (0 < addressRows.Length)) Then
                    result = (result + Me._addressTableAdapter.Update(addressRows))
                End If
            End If
            If (Not (Me._catalogTableAdapter) Is Nothing) Then
                Dim catalogRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.Catalog, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (catalogRows) Is Nothing)  _
                            AndAlso (0 < catalogRows.Length)) Then
                    result = (result + Me._catalogTableAdapter.Update(catalogRows))
                End If
            End If
            If (Not (Me._selOptionsTableAdapter) Is Nothing) Then
                Dim selOptionsRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SelOptions, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (selOptionsRows) Is Nothing)  _
                            AndAlso (0 < selOptionsRows.Length)) Then
                    result = (result + Me._selOptionsTableAdapter.Update(selOptionsRows))
                End If
            End If
            If (Not (Me._sysDataTableAdapter) Is Nothing) Then
                Dim sysDataRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SysData, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (sysDataRows) Is Nothing)  _
                            AndAlso (0 < sysDataRows.Length)) Then
                    result = (result + Me._sysDataTableAdapter.Update(sysDataRows))
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Returns the rows of one table that are in the given state.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRows(ByVal table As Global.System.Data.DataTable, ByVal state As Global.System.Data.DataViewRowState) As Global.System.Data.DataRow()
            Return table.Select(Nothing, Nothing, state)
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As GalsaBexDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.SqlServerCe.SqlCeConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _
                        "ger TableAdapter property to a valid TableAdapter instance.")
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
            Dim workTransaction As Global.System.Data.SqlServerCe.SqlCeTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.SqlServerCe.SqlCeConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.SqlServerCe.SqlCeConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._sysDataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sysDataTableAdapter, Me._sysDataTableAdapter.Connection)
                    Me._sysDataTableAdapter.Connection = workConnection
                    Me._sysDataTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._selOptionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._selOptionsTableAdapter, Me._selOptionsTableAdapter.Connection)
                    Me._selOptionsTableAdapter.Connection = workConnection
                    Me._selOptionsTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._catalogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._catalogTableAdapter, Me._catalogTableAdapter.Connection)
                    Me._catalogTableAdapter.Connection = workConnection
                    Me._catalogTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._addressTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._addressTableAdapter, Me._addressTableAdapter.Connection)
                    Me._addressTableAdapter.Connection = workConnection
                    Me._addressTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._masterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._masterTableAdapter, Me._masterTableAdapter.Connection)
                    Me._masterTableAdapter.Connection = workConnection
                    Me._masterTableAdapter.Transaction = workTransaction
                End If
                If (Not (Me._detailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._detailsTableAdapter, Me._detailsTableAdapter.Connection)
                    Me._detailsTableAdapter.Connection = workConnection
                    Me._detailsTableAdapter.Transaction = workTransaction
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet))
                    result = (result + Me.UpdateInsertedRows(dataSet))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet))
                    result = (result + Me.UpdateUpdatedRows(dataSet))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If ((Not (Me._sysDataTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._sysDataTableAdapter)) Then
                    Me._sysDataTableAdapter.Connection = revertConnections(Me._sysDataTableAdapter)
                    Me._sysDataTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._selOptionsTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._selOptionsTableAdapter)) Then
                    Me._selOptionsTableAdapter.Connection = revertConnections(Me._selOptionsTableAdapter)
                    Me._selOptionsTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._catalogTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._catalogTableAdapter)) Then
                    Me._catalogTableAdapter.Connection = revertConnections(Me._catalogTableAdapter)
                    Me._catalogTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._addressTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._addressTableAdapter)) Then
                    Me._addressTableAdapter.Connection = revertConnections(Me._addressTableAdapter)
                    Me._addressTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._masterTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._masterTableAdapter)) Then
                    Me._masterTableAdapter.Connection = revertConnections(Me._masterTableAdapter)
                    Me._masterTableAdapter.Transaction = Nothing
                End If
                If ((Not (Me._detailsTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._detailsTableAdapter)) Then
                    Me._detailsTableAdapter.Connection = revertConnections(Me._detailsTableAdapter)
                    Me._detailsTableAdapter.Transaction = Nothing
                End If
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
