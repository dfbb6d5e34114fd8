Namespace JALVOLINDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class HAMLOGTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "HAMLOG"
            tableMapping.ColumnMappings.Add("QSOno", "QSOno")
            tableMapping.ColumnMappings.Add("Callsign", "Callsign")
            tableMapping.ColumnMappings.Add("DateTime", "DateTime")
            tableMapping.ColumnMappings.Add("Mode", "Mode")
            tableMapping.ColumnMappings.Add("FRQ", "FRQ")
            tableMapping.ColumnMappings.Add("HRS", "HRS")
            tableMapping.ColumnMappings.Add("MRS", "MRS")
            tableMapping.ColumnMappings.Add("PRE", "PRE")
            tableMapping.ColumnMappings.Add("DXCCno", "DXCCno")
            tableMapping.ColumnMappings.Add("Handle", "Handle")
            tableMapping.ColumnMappings.Add("QTH", "QTH")
            tableMapping.ColumnMappings.Add("Manager", "Manager")
            tableMapping.ColumnMappings.Add("P", "P")
            tableMapping.ColumnMappings.Add("ZONE", "ZONE")
            tableMapping.ColumnMappings.Add("QSLT", "QSLT")
            tableMapping.ColumnMappings.Add("QSLR", "QSLR")
            tableMapping.ColumnMappings.Add("LoTW_R", "LoTW_R")
            tableMapping.ColumnMappings.Add("eQSL", "eQSL")
            tableMapping.ColumnMappings.Add("MEMO1", "MEMO1")
            tableMapping.ColumnMappings.Add("MEMO2", "MEMO2")
            tableMapping.ColumnMappings.Add("IOTA", "IOTA")
            tableMapping.ColumnMappings.Add("JCC", "JCC")
            tableMapping.ColumnMappings.Add("GL", "GL")
            tableMapping.ColumnMappings.Add("Poto", "Poto")
            tableMapping.ColumnMappings.Add("Hidou", "Hidou")
            tableMapping.ColumnMappings.Add("Midou", "Midou")
            tableMapping.ColumnMappings.Add("PREsort", "PREsort")
            tableMapping.ColumnMappings.Add("RIG", "RIG")
            tableMapping.ColumnMappings.Add("INP", "INP")
            tableMapping.ColumnMappings.Add("DXsinsei", "DXsinsei")
            tableMapping.ColumnMappings.Add("Yobi1", "Yobi1")
            tableMapping.ColumnMappings.Add("Yobi2", "Yobi2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM HAMLOG WHERE ((QSOno IS ?) AND (Callsign IS ?) AND (DateTime IS ?) AND (Mode IS ?) AND "& _ 
                "(FRQ IS ?) AND (HRS IS ?) AND (MRS IS ?) AND (PRE IS ?) AND (DXCCno IS ?) AND (Handle IS ?) AND "& _ 
                "(QTH IS ?) AND (Manager IS ?) AND (P IS ?) AND (ZONE IS ?) AND (QSLT IS ?) AND (QSLR IS ?) AND "& _ 
                "(LoTW_R IS ?) AND (eQSL IS ?) AND (MEMO1 IS ?) AND (MEMO2 IS ?) AND (IOTA IS ?) AND (JCC IS ?) AND "& _ 
                "(GL IS ?) AND (Poto IS ?) AND (Hidou IS ?) AND (Midou IS ?) AND (PREsort IS ?) AND (RIG IS ?) AND "& _ 
                "(INP IS ?) AND (DXsinsei IS ?) AND (Yobi1 IS ?) AND (Yobi2 IS ?))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QSOno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSOno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Callsign", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Callsign", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DateTime", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DateTime", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Mode", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mode", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_FRQ", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FRQ", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_HRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HRS", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MRS", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Handle", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Handle", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QTH", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QTH", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Manager", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Manager", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_P", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "P", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QSLT", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLT", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QSLR", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLR", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_LoTW_R", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LoTW_R", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_eQSL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "eQSL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MEMO2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_IOTA", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IOTA", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_JCC", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "JCC", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Hidou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hidou", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Midou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Midou", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_PREsort", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PREsort", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RIG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RIG", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_INP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INP", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DXsinsei", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXsinsei", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Yobi1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Yobi2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO HAMLOG (QSOno, Callsign, DateTime, Mode, FRQ, HRS, MRS, PRE, DXCCno, Handle, QTH,"& _ 
                " Manager, P, ZONE, QSLT, QSLR, LoTW_R, eQSL, MEMO1, MEMO2, IOTA, JCC, GL, Poto, Hidou, Midou,"& _ 
                " PREsort, RIG, INP, DXsinsei, Yobi1, Yobi2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QSOno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSOno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Callsign", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Callsign", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DateTime", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DateTime", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Mode", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mode", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("FRQ", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FRQ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("HRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HRS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MRS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Handle", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Handle", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QTH", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QTH", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Manager", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Manager", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("P", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "P", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QSLT", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QSLR", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLR", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LoTW_R", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LoTW_R", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("eQSL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "eQSL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MEMO2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("IOTA", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IOTA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("JCC", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "JCC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Hidou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hidou", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Midou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Midou", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("PREsort", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PREsort", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RIG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RIG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("INP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DXsinsei", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXsinsei", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Yobi1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Yobi2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE HAMLOG SET QSOno = ?, Callsign = ?, DateTime = ?, Mode = ?, FRQ = ?, HRS = ?, MRS = ?,"& _ 
                " PRE = ?, DXCCno = ?, Handle = ?, QTH = ?, Manager = ?, P = ?, ZONE = ?, QSLT = ?, QSLR = ?,"& _ 
                " LoTW_R = ?, eQSL = ?, MEMO1 = ?, MEMO2 = ?, IOTA = ?, JCC = ?, GL = ?, Poto = ?, Hidou = ?,"& _ 
                " Midou = ?, PREsort = ?, RIG = ?, INP = ?, DXsinsei = ?, Yobi1 = ?,"& _ 
                " Yobi2 = ? WHERE ((QSOno IS ?) AND (Callsign IS ?) AND (DateTime IS ?) AND (Mode IS ?) AND (FRQ IS "& _ 
                "?) AND (HRS IS ?) AND (MRS IS ?) AND (PRE IS ?) AND (DXCCno IS ?) AND (Handle IS ?) AND (QTH IS ?) "& _ 
                "AND (Manager IS ?) AND (P IS ?) AND (ZONE IS ?) AND (QSLT IS ?) AND (QSLR IS ?) AND (LoTW_R IS ?) "& _ 
                "AND (eQSL IS ?) AND (MEMO1 IS ?) AND (MEMO2 IS ?) AND (IOTA IS ?) AND (JCC IS ?) AND (GL IS ?) AND "& _ 
                "(Poto IS ?) AND (Hidou IS ?) AND (Midou IS ?) AND (PREsort IS ?) AND (RIG IS ?) AND (INP IS ?) AND "& _ 
                "(DXsinsei IS ?) AND (Yobi1 IS ?) AND (Yobi2 IS ?))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QSOno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSOno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Callsign", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Callsign", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DateTime", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DateTime", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Mode", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mode", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("FRQ", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FRQ", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("HRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HRS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MRS", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Handle", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Handle", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QTH", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QTH", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Manager", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Manager", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("P", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "P", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QSLT", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("QSLR", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLR", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LoTW_R", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LoTW_R", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("eQSL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "eQSL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MEMO2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("IOTA", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IOTA", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("JCC", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "JCC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Hidou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hidou", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Midou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Midou", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("PREsort", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PREsort", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RIG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RIG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("INP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DXsinsei", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXsinsei", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Yobi1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Yobi2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QSOno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSOno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Callsign", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Callsign", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DateTime", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DateTime", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Mode", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mode", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_FRQ", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FRQ", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_HRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HRS", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MRS", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MRS", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Handle", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Handle", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QTH", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QTH", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Manager", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Manager", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_P", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "P", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QSLT", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLT", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_QSLR", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "QSLR", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_LoTW_R", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LoTW_R", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_eQSL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "eQSL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MEMO2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_IOTA", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IOTA", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_JCC", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "JCC", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Hidou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hidou", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Midou", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Midou", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_PREsort", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PREsort", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RIG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RIG", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_INP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INP", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DXsinsei", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXsinsei", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Yobi1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Yobi2", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Yobi2", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = JALVOLINDb.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT QSOno, Callsign, DateTime, Mode, FRQ, HRS, MRS, PRE, DXCCno, Handle, QTH, Manager, P, ZONE,"& _ 
                " QSLT, QSLR, LoTW_R, eQSL, MEMO1, MEMO2, IOTA, JCC, GL, Poto, Hidou, Midou, PREsort, RIG, INP,"& _ 
                " DXsinsei, Yobi1, Yobi2 FROM HAMLOG"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As JALVOLINDataSet.HAMLOGDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As JALVOLINDataSet.HAMLOGDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JALVOLINDataSet.HAMLOGDataTable = New JALVOLINDataSet.HAMLOGDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As JALVOLINDataSet.HAMLOGDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As JALVOLINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "HAMLOG")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
