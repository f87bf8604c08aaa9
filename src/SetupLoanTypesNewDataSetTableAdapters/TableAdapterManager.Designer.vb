Option Strict Off
Option Explicit On

Namespace SetupLoanTypesNewDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _lanlafen_loantypesTableAdapter As lanlafen_loantypesTableAdapter
        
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
        Public Property lanlafen_loantypesTableAdapter() As lanlafen_loantypesTableAdapter
            Get
                Return Me._lanlafen_loantypesTableAdapter
            End Get
            Set
                Me._lanlafen_loantypesTableAdapter = value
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
        '''Update all changes to the dataset, in one transaction, in the order UpdateOrder names.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As SetupLoanTypesNewDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim states() As Global.System.Data.DataRowState
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Deleted}
            Else
                states = New Global.System.Data.DataRowState() {Global.System.Data.DataRowState.Added, Global.System.Data.DataRowState.Modified, Global.System.Data.DataRowState.Deleted}
            End If
            Dim result As Integer = 0
            Try 
                For Each state As Global.System.Data.DataRowState In states
                    If (Not (Me._lanlafen_loantypesTableAdapter) Is Nothing) Then
                        Dim rows() As Global.System.Data.DataRow = dataSet.lanlafen_loantypes.Select(Nothing, Nothing, state)
                        If (rows.Length > 0) Then
                            result = (result + Me._lanlafen_loantypesTableAdapter.Update(rows))
                        End If
                    End If
                Next
            Catch ex As Global.System.Exception
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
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
