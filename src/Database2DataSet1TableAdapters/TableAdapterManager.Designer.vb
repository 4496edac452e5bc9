Option Strict Off
Option Explicit On

Namespace Database2DataSet1TableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _mentsaTableAdapter As mentsaTableAdapter
        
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
        Public Property mentsaTableAdapter() As mentsaTableAdapter
            Get
                Return Me._mentsaTableAdapter
            End Get
            Set
                Me._mentsaTableAdapter = value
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
        '''Update all changes to the dataset, in one transaction: added, changed and deleted rows,
        '''in the order that UpdateOrder names.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Database2DataSet1) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If (Me._mentsaTableAdapter Is Nothing) Then
                Throw New Global.System.ArgumentException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnection As Global.System.Data.SqlServerCe.SqlCeConnection = Me._mentsaTableAdapter.Connection
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Closed)  _
                        = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.SqlServerCe.SqlCeTransaction = workConnection.BeginTransaction
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim states() As Global.System.Data.DataViewRowState = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
            End If
            Dim result As Integer = 0
            Me._mentsaTableAdapter.Transaction = workTransaction
            Try 
                For Each state As Global.System.Data.DataViewRowState In states
                    Dim rows() As Global.System.Data.DataRow = dataSet.mentsa.Select(Nothing, Nothing, state)
                    If (rows.Length > 0) Then
                        result = (result + Me._mentsaTableAdapter.Update(rows))
                    End If
                Next
                workTransaction.Commit
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            Finally
                Me._mentsaTableAdapter.Transaction = Nothing
                If workConnOpened Then
                    workConnection.Close
                End If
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
