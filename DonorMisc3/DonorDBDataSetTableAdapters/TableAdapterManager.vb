Namespace DonorDBDataSetTableAdapters
    
    '''<summary>
    '''Saves the changes of a whole DonorDBDataSet through its table adapters, in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _donorTableAdapter As DonorTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        '''<summary>
        '''The order in which added, changed and deleted rows are written.
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property DonorTableAdapter() As DonorTableAdapter
            Get
                Return Me._donorTableAdapter
            End Get
            Set
                Me._donorTableAdapter = value
            End Set
        End Property
        
        '''<summary>
        '''When True, a failed UpdateAll puts the DataSet back as it was before the call.
        '''</summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Writes the DataSet's added, changed and deleted rows in the order UpdateOrder names,
        '''all or none, and returns how many rows were written.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As DonorDBDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If (Me._donorTableAdapter Is Nothing) Then
                Throw New Global.System.ArgumentException("TableAdapterManager contains no DonorTableAdapter.")
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim workConnection As Global.System.Data.SqlClient.SqlConnection = Me._donorTableAdapter.Connection
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
            Dim adapter As Global.System.Data.SqlClient.SqlDataAdapter = Me._donorTableAdapter.Adapter
            Dim written As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim added() As Global.System.Data.DataRow = dataSet.Donor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            Me._donorTableAdapter.Transaction = workTransaction
            adapter.AcceptChangesDuringUpdate = false
            Try 
                Dim result As Integer = 0
                Dim order() As Global.System.Data.DataRowState
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    order = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Deleted}
                Else
                    order = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Deleted}
                End If
                For Each state As Global.System.Data.DataRowState In order
                    'A row inserted or updated here turns Modified when the adapter reads it back: it is not written twice.
                    Dim rows() As Global.System.Data.DataRow = dataSet.Donor.Select(Nothing, Nothing, CType(state, Global.System.Data.DataViewRowState)).Except(written).ToArray
                    If (rows.Length > 0) Then
                        result = (result + Me._donorTableAdapter.Update(rows))
                        written.AddRange(rows)
                    End If
                Next
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In written
                    row.AcceptChanges
                Next
                Return result
            Catch
                workTransaction.Rollback
                'An added row that the adapter read back turned Modified: it is added again, to be inserted on the next call.
                For Each row As Global.System.Data.DataRow In added
                    row.AcceptChanges
                    row.SetAdded
                Next
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            Finally
                adapter.AcceptChangesDuringUpdate = true
                Me._donorTableAdapter.Transaction = Nothing
                If workConnOpened Then
                    workConnection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
