Option Strict Off
Option Explicit On

Namespace laSystemDataSetTableAdapters
    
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
        
        Private _sysIDTableAdapter As SysIDTableAdapter
        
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
        Public Property SysIDTableAdapter() As SysIDTableAdapter
            Get
                Return Me._sysIDTableAdapter
            End Get
            Set
                Me._sysIDTableAdapter = value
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
        '''SysID table adapter is used.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._sysIDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sysIDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sysIDTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows of SysID.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As laSystemDataSet) As Integer
            Dim result As Integer = 0
            If (Not (Me._sysIDTableAdapter) Is Nothing) Then
                Dim sysIDRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SysID, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (sysIDRows) Is Nothing)  _
                            AndAlso (0 < sysIDRows.Length)) Then
                    result = (result + Me._sysIDTableAdapter.Update(sysIDRows))
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows of SysID.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As laSystemDataSet) As Integer
            Dim result As Integer = 0
            If (Not (Me._sysIDTableAdapter) Is Nothing) Then
                Dim sysIDRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SysID, Global.System.Data.DataViewRowState.Added)
                If ((Not (sysIDRows) Is Nothing)  _
                            AndAlso (0 < sysIDRows.Length)) Then
                    result = (result + Me._sysIDTableAdapter.Update(sysIDRows))
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows of SysID.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As laSystemDataSet) As Integer
            Dim result As Integer = 0
            If (Not (Me._sysIDTableAdapter) Is Nothing) Then
                Dim sysIDRows() As Global.System.Data.DataRow = Me.GetRows(dataSet.SysID, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (sysIDRows) Is Nothing)  _
                            AndAlso (0 < sysIDRows.Length)) Then
                    result = (result + Me._sysIDTableAdapter.Update(sysIDRows))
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
        Public Overridable Function UpdateAll(ByVal dataSet As laSystemDataSet) As Integer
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
                If (Not (Me._sysIDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sysIDTableAdapter, Me._sysIDTableAdapter.Connection)
                    Me._sysIDTableAdapter.Connection = workConnection
                    Me._sysIDTableAdapter.Transaction = workTransaction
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
                If ((Not (Me._sysIDTableAdapter) Is Nothing)  _
                            AndAlso revertConnections.ContainsKey(Me._sysIDTableAdapter)) Then
                    Me._sysIDTableAdapter.Connection = revertConnections(Me._sysIDTableAdapter)
                    Me._sysIDTableAdapter.Transaction = Nothing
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
