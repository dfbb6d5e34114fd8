Namespace JALVOLINDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _hAMCANTableAdapter As HAMCANTableAdapter
        
        Private _hAMJCCTableAdapter As HAMJCCTableAdapter
        
        Private _hAMLOGTableAdapter As HAMLOGTableAdapter
        
        Private _hAMXCTableAdapter As HAMXCTableAdapter
        
        Private _iOTATableAdapter As IOTATableAdapter
        
        Private _kankyouTableAdapter As KankyouTableAdapter
        
        Private _nenHamCanTableAdapter As NenHamCanTableAdapter
        
        Private _pedStationTableAdapter As pedStationTableAdapter
        
        Private _pK_QSLTableAdapter As PK_QSLTableAdapter
        
        Private _telNetTableAdapter As TelNetTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property HAMCANTableAdapter() As HAMCANTableAdapter
            Get
                Return Me._hAMCANTableAdapter
            End Get
            Set
                Me._hAMCANTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property HAMJCCTableAdapter() As HAMJCCTableAdapter
            Get
                Return Me._hAMJCCTableAdapter
            End Get
            Set
                Me._hAMJCCTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property HAMLOGTableAdapter() As HAMLOGTableAdapter
            Get
                Return Me._hAMLOGTableAdapter
            End Get
            Set
                Me._hAMLOGTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property HAMXCTableAdapter() As HAMXCTableAdapter
            Get
                Return Me._hAMXCTableAdapter
            End Get
            Set
                Me._hAMXCTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property IOTATableAdapter() As IOTATableAdapter
            Get
                Return Me._iOTATableAdapter
            End Get
            Set
                Me._iOTATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property KankyouTableAdapter() As KankyouTableAdapter
            Get
                Return Me._kankyouTableAdapter
            End Get
            Set
                Me._kankyouTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NenHamCanTableAdapter() As NenHamCanTableAdapter
            Get
                Return Me._nenHamCanTableAdapter
            End Get
            Set
                Me._nenHamCanTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property pedStationTableAdapter() As pedStationTableAdapter
            Get
                Return Me._pedStationTableAdapter
            End Get
            Set
                Me._pedStationTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PK_QSLTableAdapter() As PK_QSLTableAdapter
            Get
                Return Me._pK_QSLTableAdapter
            End Get
            Set
                Me._pK_QSLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TelNetTableAdapter() As TelNetTableAdapter
            Get
                Return Me._telNetTableAdapter
            End Get
            Set
                Me._telNetTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As JALVOLINDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._hAMCANTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMCAN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMCANTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMJCCTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMJCC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMJCCTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMLOGTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMLOG.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMLOGTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMXCTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMXC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMXCTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._iOTATableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.IOTA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._iOTATableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._kankyouTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Kankyou.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._kankyouTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nenHamCanTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.NenHamCan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nenHamCanTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pedStationTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.pedStation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pedStationTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pK_QSLTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PK_QSL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pK_QSLTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._telNetTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.TelNet.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._telNetTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As JALVOLINDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._hAMCANTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMCAN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMCANTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMJCCTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMJCC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMJCCTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMLOGTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMLOG.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMLOGTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMXCTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMXC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMXCTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._iOTATableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.IOTA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._iOTATableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._kankyouTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Kankyou.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._kankyouTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nenHamCanTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.NenHamCan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nenHamCanTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pedStationTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.pedStation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pedStationTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pK_QSLTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PK_QSL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pK_QSLTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._telNetTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.TelNet.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._telNetTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As JALVOLINDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._telNetTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.TelNet.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._telNetTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pK_QSLTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PK_QSL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pK_QSLTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pedStationTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.pedStation.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pedStationTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._nenHamCanTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.NenHamCan.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._nenHamCanTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._kankyouTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Kankyou.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._kankyouTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._iOTATableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.IOTA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._iOTATableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMXCTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMXC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMXCTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMLOGTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMLOG.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMLOGTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMJCCTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMJCC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMJCCTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._hAMCANTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.HAMCAN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._hAMCANTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As JALVOLINDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.Mono.Data.Sqlite.SqliteConnection = Nothing
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._hAMCANTableAdapter) Is Nothing)) Then
                workConnection = Me._hAMCANTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._hAMJCCTableAdapter) Is Nothing)) Then
                workConnection = Me._hAMJCCTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._hAMLOGTableAdapter) Is Nothing)) Then
                workConnection = Me._hAMLOGTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._hAMXCTableAdapter) Is Nothing)) Then
                workConnection = Me._hAMXCTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._iOTATableAdapter) Is Nothing)) Then
                workConnection = Me._iOTATableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._kankyouTableAdapter) Is Nothing)) Then
                workConnection = Me._kankyouTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._nenHamCanTableAdapter) Is Nothing)) Then
                workConnection = Me._nenHamCanTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._pedStationTableAdapter) Is Nothing)) Then
                workConnection = Me._pedStationTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._pK_QSLTableAdapter) Is Nothing)) Then
                workConnection = Me._pK_QSLTableAdapter.Connection
            End If
            If ((workConnection Is Nothing)  _
                        AndAlso (Not (Me._telNetTableAdapter) Is Nothing)) Then
                workConnection = Me._telNetTableAdapter.Connection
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
            Dim workTransaction As Global.Mono.Data.Sqlite.SqliteTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._hAMCANTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hAMCANTableAdapter, Me._hAMCANTableAdapter.Connection)
                    Me._hAMCANTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._hAMCANTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hAMCANTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hAMCANTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hAMJCCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hAMJCCTableAdapter, Me._hAMJCCTableAdapter.Connection)
                    Me._hAMJCCTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._hAMJCCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hAMJCCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hAMJCCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hAMLOGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hAMLOGTableAdapter, Me._hAMLOGTableAdapter.Connection)
                    Me._hAMLOGTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._hAMLOGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hAMLOGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hAMLOGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hAMXCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hAMXCTableAdapter, Me._hAMXCTableAdapter.Connection)
                    Me._hAMXCTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._hAMXCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hAMXCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hAMXCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._iOTATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._iOTATableAdapter, Me._iOTATableAdapter.Connection)
                    Me._iOTATableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._iOTATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._iOTATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._iOTATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kankyouTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kankyouTableAdapter, Me._kankyouTableAdapter.Connection)
                    Me._kankyouTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._kankyouTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kankyouTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kankyouTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nenHamCanTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nenHamCanTableAdapter, Me._nenHamCanTableAdapter.Connection)
                    Me._nenHamCanTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._nenHamCanTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nenHamCanTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nenHamCanTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pedStationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pedStationTableAdapter, Me._pedStationTableAdapter.Connection)
                    Me._pedStationTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._pedStationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pedStationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pedStationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pK_QSLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pK_QSLTableAdapter, Me._pK_QSLTableAdapter.Connection)
                    Me._pK_QSLTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._pK_QSLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pK_QSLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pK_QSLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._telNetTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._telNetTableAdapter, Me._telNetTableAdapter.Connection)
                    Me._telNetTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    If Me._telNetTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._telNetTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._telNetTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._hAMCANTableAdapter) Is Nothing) Then
                    Me._hAMCANTableAdapter.Connection = CType(revertConnections(Me._hAMCANTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._hAMJCCTableAdapter) Is Nothing) Then
                    Me._hAMJCCTableAdapter.Connection = CType(revertConnections(Me._hAMJCCTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._hAMLOGTableAdapter) Is Nothing) Then
                    Me._hAMLOGTableAdapter.Connection = CType(revertConnections(Me._hAMLOGTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._hAMXCTableAdapter) Is Nothing) Then
                    Me._hAMXCTableAdapter.Connection = CType(revertConnections(Me._hAMXCTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._iOTATableAdapter) Is Nothing) Then
                    Me._iOTATableAdapter.Connection = CType(revertConnections(Me._iOTATableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._kankyouTableAdapter) Is Nothing) Then
                    Me._kankyouTableAdapter.Connection = CType(revertConnections(Me._kankyouTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._nenHamCanTableAdapter) Is Nothing) Then
                    Me._nenHamCanTableAdapter.Connection = CType(revertConnections(Me._nenHamCanTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._pedStationTableAdapter) Is Nothing) Then
                    Me._pedStationTableAdapter.Connection = CType(revertConnections(Me._pedStationTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._pK_QSLTableAdapter) Is Nothing) Then
                    Me._pK_QSLTableAdapter.Connection = CType(revertConnections(Me._pK_QSLTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (Not (Me._telNetTableAdapter) Is Nothing) Then
                    Me._telNetTableAdapter.Connection = CType(revertConnections(Me._telNetTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
