Namespace cSupportDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _aSSETTableAdapter As ASSETTableAdapter
        
        Private _aSSET_CUSTOM_FIELDSTableAdapter As ASSET_CUSTOM_FIELDSTableAdapter
        
        Private _aSSET_GROUPSTableAdapter As ASSET_GROUPSTableAdapter
        
        Private _aSSET_OWNERSTableAdapter As ASSET_OWNERSTableAdapter
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ASSETTableAdapter() As ASSETTableAdapter
            Get
                Return Me._aSSETTableAdapter
            End Get
            Set
                Me._aSSETTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ASSET_CUSTOM_FIELDSTableAdapter() As ASSET_CUSTOM_FIELDSTableAdapter
            Get
                Return Me._aSSET_CUSTOM_FIELDSTableAdapter
            End Get
            Set
                Me._aSSET_CUSTOM_FIELDSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ASSET_GROUPSTableAdapter() As ASSET_GROUPSTableAdapter
            Get
                Return Me._aSSET_GROUPSTableAdapter
            End Get
            Set
                Me._aSSET_GROUPSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ASSET_OWNERSTableAdapter() As ASSET_OWNERSTableAdapter
            Get
                Return Me._aSSET_OWNERSTableAdapter
            End Get
            Set
                Me._aSSET_OWNERSTableAdapter = value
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
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            For Each row As Global.System.Data.DataRow In updatedRows
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
            Next
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As cSupportDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._aSSETTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSETTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_CUSTOM_FIELDSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_CUSTOM_FIELDS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_CUSTOM_FIELDSTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_GROUPSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_GROUPS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_GROUPSTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_OWNERSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_OWNERS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_OWNERSTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateInsertedRows(ByVal dataSet As cSupportDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._aSSETTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSETTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_CUSTOM_FIELDSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_CUSTOM_FIELDS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_CUSTOM_FIELDSTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_GROUPSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_GROUPS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_GROUPSTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_OWNERSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_OWNERS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_OWNERSTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As cSupportDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._aSSET_OWNERSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_OWNERS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_OWNERSTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_GROUPSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_GROUPS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_GROUPSTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSET_CUSTOM_FIELDSTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET_CUSTOM_FIELDS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSET_CUSTOM_FIELDSTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._aSSETTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ASSET.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._aSSETTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As cSupportDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.SqlClient.SqlConnection = Nothing
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._aSSETTableAdapter) Is Nothing)) Then
                workConnection = Me._aSSETTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._aSSET_CUSTOM_FIELDSTableAdapter) Is Nothing)) Then
                workConnection = Me._aSSET_CUSTOM_FIELDSTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._aSSET_GROUPSTableAdapter) Is Nothing)) Then
                workConnection = Me._aSSET_GROUPSTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._aSSET_OWNERSTableAdapter) Is Nothing)) Then
                workConnection = Me._aSSET_OWNERSTableAdapter.Connection
            End If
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
            Dim workTransaction As Global.System.Data.SqlClient.SqlTransaction = workConnection.BeginTransaction
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.SqlClient.SqlConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.SqlClient.SqlConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._aSSETTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aSSETTableAdapter, Me._aSSETTableAdapter.Connection)
                    Me._aSSETTableAdapter.Connection = workConnection
                    Me._aSSETTableAdapter.Transaction = workTransaction
                    Me._aSSETTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._aSSET_CUSTOM_FIELDSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aSSET_CUSTOM_FIELDSTableAdapter, Me._aSSET_CUSTOM_FIELDSTableAdapter.Connection)
                    Me._aSSET_CUSTOM_FIELDSTableAdapter.Connection = workConnection
                    Me._aSSET_CUSTOM_FIELDSTableAdapter.Transaction = workTransaction
                    Me._aSSET_CUSTOM_FIELDSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._aSSET_GROUPSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aSSET_GROUPSTableAdapter, Me._aSSET_GROUPSTableAdapter.Connection)
                    Me._aSSET_GROUPSTableAdapter.Connection = workConnection
                    Me._aSSET_GROUPSTableAdapter.Transaction = workTransaction
                    Me._aSSET_GROUPSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._aSSET_OWNERSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aSSET_OWNERSTableAdapter, Me._aSSET_OWNERSTableAdapter.Connection)
                    Me._aSSET_OWNERSTableAdapter.Connection = workConnection
                    Me._aSSET_OWNERSTableAdapter.Transaction = workTransaction
                    Me._aSSET_OWNERSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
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
                For Each row As Global.System.Data.DataRow In allAddedRows
                    row.AcceptChanges
                Next
                For Each row As Global.System.Data.DataRow In allChangedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    ' The inserts were rolled back: keep those rows pending so that a retry inserts them.
                    For Each row As Global.System.Data.DataRow In allAddedRows
                        row.AcceptChanges
                        row.SetAdded
                    Next
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._aSSETTableAdapter) Is Nothing) Then
                    Me._aSSETTableAdapter.Connection = revertConnections(Me._aSSETTableAdapter)
                    Me._aSSETTableAdapter.Transaction = Nothing
                    Me._aSSETTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._aSSET_CUSTOM_FIELDSTableAdapter) Is Nothing) Then
                    Me._aSSET_CUSTOM_FIELDSTableAdapter.Connection = revertConnections(Me._aSSET_CUSTOM_FIELDSTableAdapter)
                    Me._aSSET_CUSTOM_FIELDSTableAdapter.Transaction = Nothing
                    Me._aSSET_CUSTOM_FIELDSTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._aSSET_GROUPSTableAdapter) Is Nothing) Then
                    Me._aSSET_GROUPSTableAdapter.Connection = revertConnections(Me._aSSET_GROUPSTableAdapter)
                    Me._aSSET_GROUPSTableAdapter.Transaction = Nothing
                    Me._aSSET_GROUPSTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._aSSET_OWNERSTableAdapter) Is Nothing) Then
                    Me._aSSET_OWNERSTableAdapter.Connection = revertConnections(Me._aSSET_OWNERSTableAdapter)
                    Me._aSSET_OWNERSTableAdapter.Transaction = Nothing
                    Me._aSSET_OWNERSTableAdapter.Adapter.AcceptChangesDuringUpdate = true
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
