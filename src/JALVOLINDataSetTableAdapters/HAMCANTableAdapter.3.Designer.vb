Namespace JALVOLINDataSetTableAdapters
    
    Partial Public Class HAMCANTableAdapter
        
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
            tableMapping.DataSetTable = "HAMCAN"
            tableMapping.ColumnMappings.Add("PRE", "PRE")
            tableMapping.ColumnMappings.Add("DXCCno", "DXCCno")
            tableMapping.ColumnMappings.Add("ZONE", "ZONE")
            tableMapping.ColumnMappings.Add("CAN", "CAN")
            tableMapping.ColumnMappings.Add("GL", "GL")
            tableMapping.ColumnMappings.Add("T_RAG", "T_RAG")
            tableMapping.ColumnMappings.Add("KM", "KM")
            tableMapping.ColumnMappings.Add("Beam", "Beam")
            tableMapping.ColumnMappings.Add("LP", "LP")
            tableMapping.ColumnMappings.Add("MIX", "MIX")
            tableMapping.ColumnMappings.Add("SSB", "SSB")
            tableMapping.ColumnMappings.Add("CW", "CW")
            tableMapping.ColumnMappings.Add("RTTY", "RTTY")
            tableMapping.ColumnMappings.Add("SATE", "SATE")
            tableMapping.ColumnMappings.Add("F160", "F160")
            tableMapping.ColumnMappings.Add("F80", "F80")
            tableMapping.ColumnMappings.Add("F40", "F40")
            tableMapping.ColumnMappings.Add("F30", "F30")
            tableMapping.ColumnMappings.Add("F20", "F20")
            tableMapping.ColumnMappings.Add("F17", "F17")
            tableMapping.ColumnMappings.Add("F15", "F15")
            tableMapping.ColumnMappings.Add("F12", "F12")
            tableMapping.ColumnMappings.Add("F10", "F10")
            tableMapping.ColumnMappings.Add("F06", "F06")
            tableMapping.ColumnMappings.Add("F02", "F02")
            tableMapping.ColumnMappings.Add("C_19", "C_19")
            tableMapping.ColumnMappings.Add("R_19", "R_19")
            tableMapping.ColumnMappings.Add("C_80", "C_80")
            tableMapping.ColumnMappings.Add("S_80", "S_80")
            tableMapping.ColumnMappings.Add("R_80", "R_80")
            tableMapping.ColumnMappings.Add("C_40", "C_40")
            tableMapping.ColumnMappings.Add("S_40", "S_40")
            tableMapping.ColumnMappings.Add("R_40", "R_40")
            tableMapping.ColumnMappings.Add("C_30", "C_30")
            tableMapping.ColumnMappings.Add("R_30", "R_30")
            tableMapping.ColumnMappings.Add("C_20", "C_20")
            tableMapping.ColumnMappings.Add("S_20", "S_20")
            tableMapping.ColumnMappings.Add("R_20", "R_20")
            tableMapping.ColumnMappings.Add("C_17", "C_17")
            tableMapping.ColumnMappings.Add("S_17", "S_17")
            tableMapping.ColumnMappings.Add("R_17", "R_17")
            tableMapping.ColumnMappings.Add("C_15", "C_15")
            tableMapping.ColumnMappings.Add("S_15", "S_15")
            tableMapping.ColumnMappings.Add("R_15", "R_15")
            tableMapping.ColumnMappings.Add("C_12", "C_12")
            tableMapping.ColumnMappings.Add("S_12", "S_12")
            tableMapping.ColumnMappings.Add("R_12", "R_12")
            tableMapping.ColumnMappings.Add("C_10", "C_10")
            tableMapping.ColumnMappings.Add("S_10", "S_10")
            tableMapping.ColumnMappings.Add("R_10", "R_10")
            tableMapping.ColumnMappings.Add("F_10", "F_10")
            tableMapping.ColumnMappings.Add("C_06", "C_06")
            tableMapping.ColumnMappings.Add("S_06", "S_06")
            tableMapping.ColumnMappings.Add("R_06", "R_06")
            tableMapping.ColumnMappings.Add("F_06", "F_06")
            tableMapping.ColumnMappings.Add("SA_02", "SA_02")
            tableMapping.ColumnMappings.Add("Poto", "Poto")
            tableMapping.ColumnMappings.Add("YOBI", "YOBI")
            tableMapping.ColumnMappings.Add("MEMO1", "MEMO1")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM HAMCAN WHERE ((PRE IS ?) AND (DXCCno IS ?) AND (ZONE IS ?) AND (CAN IS ?) AND (GL IS ?) "& _ 
                "AND (T_RAG IS ?) AND (KM IS ?) AND (Beam IS ?) AND (LP IS ?) AND (MIX IS ?) AND (SSB IS ?) AND (CW "& _ 
                "IS ?) AND (RTTY IS ?) AND (SATE IS ?) AND (F160 IS ?) AND (F80 IS ?) AND (F40 IS ?) AND (F30 IS ?) "& _ 
                "AND (F20 IS ?) AND (F17 IS ?) AND (F15 IS ?) AND (F12 IS ?) AND (F10 IS ?) AND (F06 IS ?) AND (F02 "& _ 
                "IS ?) AND (C_19 IS ?) AND (R_19 IS ?) AND (C_80 IS ?) AND (S_80 IS ?) AND (R_80 IS ?) AND (C_40 IS "& _ 
                "?) AND (S_40 IS ?) AND (R_40 IS ?) AND (C_30 IS ?) AND (R_30 IS ?) AND (C_20 IS ?) AND (S_20 IS ?) "& _ 
                "AND (R_20 IS ?) AND (C_17 IS ?) AND (S_17 IS ?) AND (R_17 IS ?) AND (C_15 IS ?) AND (S_15 IS ?) AND "& _ 
                "(R_15 IS ?) AND (C_12 IS ?) AND (S_12 IS ?) AND (R_12 IS ?) AND (C_10 IS ?) AND (S_10 IS ?) AND "& _ 
                "(R_10 IS ?) AND (F_10 IS ?) AND (C_06 IS ?) AND (S_06 IS ?) AND (R_06 IS ?) AND (F_06 IS ?) AND "& _ 
                "(SA_02 IS ?) AND (Poto IS ?) AND (YOBI IS ?) AND (MEMO1 IS ?))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_CAN", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CAN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_T_RAG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "T_RAG", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_KM", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KM", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Beam", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Beam", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_LP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LP", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MIX", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MIX", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_SSB", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SSB", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_CW", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CW", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RTTY", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RTTY", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_SATE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SATE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F160", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F160", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F30", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F02", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_19", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_19", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_30", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_30", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_SA_02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SA_02", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_YOBI", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "YOBI", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO HAMCAN (PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP, MIX, SSB, CW, RTTY, SATE,"& _ 
                " F160, F80, F40, F30, F20, F17, F15, F12, F10, F06, F02, C_19, R_19, C_80, S_80, R_80, C_40, S_40,"& _ 
                " R_40, C_30, R_30, C_20, S_20, R_20, C_17, S_17, R_17, C_15, S_15, R_15, C_12, S_12, R_12, C_10,"& _ 
                " S_10, R_10, F_10, C_06, S_06, R_06, F_06, SA_02, Poto, YOBI, MEMO1) VALUES (?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CAN", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CAN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("T_RAG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "T_RAG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("KM", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Beam", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Beam", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MIX", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MIX", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("SSB", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SSB", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CW", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RTTY", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RTTY", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("SATE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F160", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F160", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F30", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F02", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_30", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_30", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("SA_02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SA_02", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("YOBI", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "YOBI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE HAMCAN SET PRE = ?, DXCCno = ?, ZONE = ?, CAN = ?, GL = ?, T_RAG = ?, KM = ?, Beam = ?,"& _ 
                " LP = ?, MIX = ?, SSB = ?, CW = ?, RTTY = ?, SATE = ?, F160 = ?, F80 = ?, F40 = ?, F30 = ?,"& _ 
                " F20 = ?, F17 = ?, F15 = ?, F12 = ?, F10 = ?, F06 = ?, F02 = ?, C_19 = ?, R_19 = ?, C_80 = ?,"& _ 
                " S_80 = ?, R_80 = ?, C_40 = ?, S_40 = ?, R_40 = ?, C_30 = ?, R_30 = ?, C_20 = ?, S_20 = ?,"& _ 
                " R_20 = ?, C_17 = ?, S_17 = ?, R_17 = ?, C_15 = ?, S_15 = ?, R_15 = ?, C_12 = ?, S_12 = ?,"& _ 
                " R_12 = ?, C_10 = ?, S_10 = ?, R_10 = ?, F_10 = ?, C_06 = ?, S_06 = ?, R_06 = ?, F_06 = ?,"& _ 
                " SA_02 = ?, Poto = ?, YOBI = ?,"& _ 
                " MEMO1 = ? WHERE ((PRE IS ?) AND (DXCCno IS ?) AND (ZONE IS ?) AND (CAN IS ?) AND (GL IS ?) AND "& _ 
                "(T_RAG IS ?) AND (KM IS ?) AND (Beam IS ?) AND (LP IS ?) AND (MIX IS ?) AND (SSB IS ?) AND (CW IS "& _ 
                "?) AND (RTTY IS ?) AND (SATE IS ?) AND (F160 IS ?) AND (F80 IS ?) AND (F40 IS ?) AND (F30 IS ?) AND "& _ 
                "(F20 IS ?) AND (F17 IS ?) AND (F15 IS ?) AND (F12 IS ?) AND (F10 IS ?) AND (F06 IS ?) AND (F02 IS "& _ 
                "?) AND (C_19 IS ?) AND (R_19 IS ?) AND (C_80 IS ?) AND (S_80 IS ?) AND (R_80 IS ?) AND (C_40 IS ?) "& _ 
                "AND (S_40 IS ?) AND (R_40 IS ?) AND (C_30 IS ?) AND (R_30 IS ?) AND (C_20 IS ?) AND (S_20 IS ?) AND "& _ 
                "(R_20 IS ?) AND (C_17 IS ?) AND (S_17 IS ?) AND (R_17 IS ?) AND (C_15 IS ?) AND (S_15 IS ?) AND "& _ 
                "(R_15 IS ?) AND (C_12 IS ?) AND (S_12 IS ?) AND (R_12 IS ?) AND (C_10 IS ?) AND (S_10 IS ?) AND "& _ 
                "(R_10 IS ?) AND (F_10 IS ?) AND (C_06 IS ?) AND (S_06 IS ?) AND (R_06 IS ?) AND (F_06 IS ?) AND "& _ 
                "(SA_02 IS ?) AND (Poto IS ?) AND (YOBI IS ?) AND (MEMO1 IS ?))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CAN", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CAN", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("T_RAG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "T_RAG", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("KM", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Beam", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Beam", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("LP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MIX", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MIX", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("SSB", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SSB", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("CW", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("RTTY", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RTTY", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("SATE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F160", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F160", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F30", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F02", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_80", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_40", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_30", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_30", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_20", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("C_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("S_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("R_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("F_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_06", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("SA_02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SA_02", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("YOBI", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "YOBI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_PRE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_DXCCno", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DXCCno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_ZONE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZONE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_CAN", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CAN", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_GL", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GL", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_T_RAG", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "T_RAG", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_KM", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KM", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Beam", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Beam", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_LP", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LP", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MIX", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MIX", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_SSB", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SSB", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_CW", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CW", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_RTTY", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RTTY", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_SATE", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SATE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F160", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F160", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F30", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F02", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_19", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_19", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_19", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_80", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_80", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_40", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_40", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_30", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_30", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_30", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_20", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_20", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_17", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_17", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_15", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_15", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_12", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_12", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F_10", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_C_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_S_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "S_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_R_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "R_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_F_06", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F_06", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_SA_02", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SA_02", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_Poto", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poto", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_YOBI", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "YOBI", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("Original_MEMO1", Global.System.Data.DbType.String, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MEMO1", Global.System.Data.DataRowVersion.Original, false, Nothing))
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
            Me._commandCollection(0).CommandText = "SELECT PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP, MIX, SSB, CW, RTTY, SATE, F160, F80, F40,"& _ 
                " F30, F20, F17, F15, F12, F10, F06, F02, C_19, R_19, C_80, S_80, R_80, C_40, S_40, R_40, C_30,"& _ 
                " R_30, C_20, S_20, R_20, C_17, S_17, R_17, C_15, S_15, R_15, C_12, S_12, R_12, C_10, S_10, R_10,"& _ 
                " F_10, C_06, S_06, R_06, F_06, SA_02, Poto, YOBI, MEMO1 FROM HAMCAN"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As JALVOLINDataSet.HAMCANDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As JALVOLINDataSet.HAMCANDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JALVOLINDataSet.HAMCANDataTable = New JALVOLINDataSet.HAMCANDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As JALVOLINDataSet.HAMCANDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As JALVOLINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "HAMCAN")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_PRE As String, ByVal Original_DXCCno As String, ByVal Original_ZONE As String, ByVal Original_CAN As String, ByVal Original_GL As String, ByVal Original_T_RAG As String, ByVal Original_KM As String, ByVal Original_Beam As String, ByVal Original_LP As String, ByVal Original_MIX As String, ByVal Original_SSB As String, ByVal Original_CW As String, ByVal Original_RTTY As String, ByVal Original_SATE As String, ByVal Original_F160 As String, ByVal Original_F80 As String, ByVal Original_F40 As String, ByVal Original_F30 As String, ByVal Original_F20 As String, ByVal Original_F17 As String, ByVal Original_F15 As String, ByVal Original_F12 As String, ByVal Original_F10 As String, ByVal Original_F06 As String, ByVal Original_F02 As String, ByVal Original_C_19 As String, ByVal Original_R_19 As String, ByVal Original_C_80 As String, ByVal Original_S_80 As String, ByVal Original_R_80 As String, ByVal Original_C_40 As String, ByVal Original_S_40 As String, ByVal Original_R_40 As String, ByVal Original_C_30 As String, ByVal Original_R_30 As String, ByVal Original_C_20 As String, ByVal Original_S_20 As String, ByVal Original_R_20 As String, ByVal Original_C_17 As String, ByVal Original_S_17 As String, ByVal Original_R_17 As String, ByVal Original_C_15 As String, ByVal Original_S_15 As String, ByVal Original_R_15 As String, ByVal Original_C_12 As String, ByVal Original_S_12 As String, ByVal Original_R_12 As String, ByVal Original_C_10 As String, ByVal Original_S_10 As String, ByVal Original_R_10 As String, ByVal Original_F_10 As String, ByVal Original_C_06 As String, ByVal Original_S_06 As String, ByVal Original_R_06 As String, ByVal Original_F_06 As String, ByVal Original_SA_02 As String, ByVal Original_Poto As String, ByVal Original_YOBI As String, ByVal Original_MEMO1 As String) As Integer
            If (Original_PRE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PRE")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PRE,String)
            End If
            If (Original_DXCCno Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_DXCCno,String)
            End If
            If (Original_ZONE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ZONE,String)
            End If
            If (Original_CAN Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CAN,String)
            End If
            If (Original_GL Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_GL,String)
            End If
            If (Original_T_RAG Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_T_RAG,String)
            End If
            If (Original_KM Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_KM,String)
            End If
            If (Original_Beam Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Beam,String)
            End If
            If (Original_LP Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_LP,String)
            End If
            If (Original_MIX Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_MIX,String)
            End If
            If (Original_SSB Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SSB,String)
            End If
            If (Original_CW Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CW,String)
            End If
            If (Original_RTTY Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_RTTY,String)
            End If
            If (Original_SATE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_SATE,String)
            End If
            If (Original_F160 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_F160,String)
            End If
            If (Original_F80 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_F80,String)
            End If
            If (Original_F40 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_F40,String)
            End If
            If (Original_F30 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_F30,String)
            End If
            If (Original_F20 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_F20,String)
            End If
            If (Original_F17 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_F17,String)
            End If
            If (Original_F15 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_F15,String)
            End If
            If (Original_F12 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_F12,String)
            End If
            If (Original_F10 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_F10,String)
            End If
            If (Original_F06 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_F06,String)
            End If
            If (Original_F02 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_F02,String)
            End If
            If (Original_C_19 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_C_19,String)
            End If
            If (Original_R_19 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_R_19,String)
            End If
            If (Original_C_80 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_C_80,String)
            End If
            If (Original_S_80 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_S_80,String)
            End If
            If (Original_R_80 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_R_80,String)
            End If
            If (Original_C_40 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_C_40,String)
            End If
            If (Original_S_40 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_S_40,String)
            End If
            If (Original_R_40 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_R_40,String)
            End If
            If (Original_C_30 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_C_30,String)
            End If
            If (Original_R_30 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_R_30,String)
            End If
            If (Original_C_20 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_C_20,String)
            End If
            If (Original_S_20 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_S_20,String)
            End If
            If (Original_R_20 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_R_20,String)
            End If
            If (Original_C_17 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_C_17,String)
            End If
            If (Original_S_17 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_S_17,String)
            End If
            If (Original_R_17 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_R_17,String)
            End If
            If (Original_C_15 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_C_15,String)
            End If
            If (Original_S_15 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_S_15,String)
            End If
            If (Original_R_15 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_R_15,String)
            End If
            If (Original_C_12 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_C_12,String)
            End If
            If (Original_S_12 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_S_12,String)
            End If
            If (Original_R_12 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_R_12,String)
            End If
            If (Original_C_10 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_C_10,String)
            End If
            If (Original_S_10 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_S_10,String)
            End If
            If (Original_R_10 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_R_10,String)
            End If
            If (Original_F_10 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_F_10,String)
            End If
            If (Original_C_06 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_C_06,String)
            End If
            If (Original_S_06 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_S_06,String)
            End If
            If (Original_R_06 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_R_06,String)
            End If
            If (Original_F_06 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_F_06,String)
            End If
            If (Original_SA_02 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_SA_02,String)
            End If
            If (Original_Poto Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Poto,String)
            End If
            If (Original_YOBI Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_YOBI,String)
            End If
            If (Original_MEMO1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_MEMO1,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PRE As String, ByVal DXCCno As String, ByVal ZONE As String, ByVal CAN As String, ByVal GL As String, ByVal T_RAG As String, ByVal KM As String, ByVal Beam As String, ByVal LP As String, ByVal MIX As String, ByVal SSB As String, ByVal CW As String, ByVal RTTY As String, ByVal SATE As String, ByVal F160 As String, ByVal F80 As String, ByVal F40 As String, ByVal F30 As String, ByVal F20 As String, ByVal F17 As String, ByVal F15 As String, ByVal F12 As String, ByVal F10 As String, ByVal F06 As String, ByVal F02 As String, ByVal C_19 As String, ByVal R_19 As String, ByVal C_80 As String, ByVal S_80 As String, ByVal R_80 As String, ByVal C_40 As String, ByVal S_40 As String, ByVal R_40 As String, ByVal C_30 As String, ByVal R_30 As String, ByVal C_20 As String, ByVal S_20 As String, ByVal R_20 As String, ByVal C_17 As String, ByVal S_17 As String, ByVal R_17 As String, ByVal C_15 As String, ByVal S_15 As String, ByVal R_15 As String, ByVal C_12 As String, ByVal S_12 As String, ByVal R_12 As String, ByVal C_10 As String, ByVal S_10 As String, ByVal R_10 As String, ByVal F_10 As String, ByVal C_06 As String, ByVal S_06 As String, ByVal R_06 As String, ByVal F_06 As String, ByVal SA_02 As String, ByVal Poto As String, ByVal YOBI As String, ByVal MEMO1 As String, ByVal Original_PRE As String, ByVal Original_DXCCno As String, ByVal Original_ZONE As String, ByVal Original_CAN As String, ByVal Original_GL As String, ByVal Original_T_RAG As String, ByVal Original_KM As String, ByVal Original_Beam As String, ByVal Original_LP As String, ByVal Original_MIX As String, ByVal Original_SSB As String, ByVal Original_CW As String, ByVal Original_RTTY As String, ByVal Original_SATE As String, ByVal Original_F160 As String, ByVal Original_F80 As String, ByVal Original_F40 As String, ByVal Original_F30 As String, ByVal Original_F20 As String, ByVal Original_F17 As String, ByVal Original_F15 As String, ByVal Original_F12 As String, ByVal Original_F10 As String, ByVal Original_F06 As String, ByVal Original_F02 As String, ByVal Original_C_19 As String, ByVal Original_R_19 As String, ByVal Original_C_80 As String, ByVal Original_S_80 As String, ByVal Original_R_80 As String, ByVal Original_C_40 As String, ByVal Original_S_40 As String, ByVal Original_R_40 As String, ByVal Original_C_30 As String, ByVal Original_R_30 As String, ByVal Original_C_20 As String, ByVal Original_S_20 As String, ByVal Original_R_20 As String, ByVal Original_C_17 As String, ByVal Original_S_17 As String, ByVal Original_R_17 As String, ByVal Original_C_15 As String, ByVal Original_S_15 As String, ByVal Original_R_15 As String, ByVal Original_C_12 As String, ByVal Original_S_12 As String, ByVal Original_R_12 As String, ByVal Original_C_10 As String, ByVal Original_S_10 As String, ByVal Original_R_10 As String, ByVal Original_F_10 As String, ByVal Original_C_06 As String, ByVal Original_S_06 As String, ByVal Original_R_06 As String, ByVal Original_F_06 As String, ByVal Original_SA_02 As String, ByVal Original_Poto As String, ByVal Original_YOBI As String, ByVal Original_MEMO1 As String) As Integer
            If (PRE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRE")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PRE,String)
            End If
            If (DXCCno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DXCCno,String)
            End If
            If (ZONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ZONE,String)
            End If
            If (CAN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CAN,String)
            End If
            If (GL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(GL,String)
            End If
            If (T_RAG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(T_RAG,String)
            End If
            If (KM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(KM,String)
            End If
            If (Beam Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Beam,String)
            End If
            If (LP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LP,String)
            End If
            If (MIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MIX,String)
            End If
            If (SSB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SSB,String)
            End If
            If (CW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CW,String)
            End If
            If (RTTY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RTTY,String)
            End If
            If (SATE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SATE,String)
            End If
            If (F160 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(F160,String)
            End If
            If (F80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(F80,String)
            End If
            If (F40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(F40,String)
            End If
            If (F30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(F30,String)
            End If
            If (F20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(F20,String)
            End If
            If (F17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(F17,String)
            End If
            If (F15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(F15,String)
            End If
            If (F12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(F12,String)
            End If
            If (F10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(F10,String)
            End If
            If (F06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(F06,String)
            End If
            If (F02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(F02,String)
            End If
            If (C_19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(C_19,String)
            End If
            If (R_19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(R_19,String)
            End If
            If (C_80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(C_80,String)
            End If
            If (S_80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(S_80,String)
            End If
            If (R_80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(R_80,String)
            End If
            If (C_40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(C_40,String)
            End If
            If (S_40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(S_40,String)
            End If
            If (R_40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(R_40,String)
            End If
            If (C_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(C_30,String)
            End If
            If (R_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(R_30,String)
            End If
            If (C_20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(C_20,String)
            End If
            If (S_20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(S_20,String)
            End If
            If (R_20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(R_20,String)
            End If
            If (C_17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(C_17,String)
            End If
            If (S_17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(S_17,String)
            End If
            If (R_17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(R_17,String)
            End If
            If (C_15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(C_15,String)
            End If
            If (S_15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(S_15,String)
            End If
            If (R_15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(R_15,String)
            End If
            If (C_12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(C_12,String)
            End If
            If (S_12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(S_12,String)
            End If
            If (R_12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(R_12,String)
            End If
            If (C_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(C_10,String)
            End If
            If (S_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(S_10,String)
            End If
            If (R_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(R_10,String)
            End If
            If (F_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(F_10,String)
            End If
            If (C_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(C_06,String)
            End If
            If (S_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(S_06,String)
            End If
            If (R_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(R_06,String)
            End If
            If (F_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(F_06,String)
            End If
            If (SA_02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(SA_02,String)
            End If
            If (Poto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Poto,String)
            End If
            If (YOBI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(YOBI,String)
            End If
            If (MEMO1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(MEMO1,String)
            End If
            If (Original_PRE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PRE")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_PRE,String)
            End If
            If (Original_DXCCno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_DXCCno,String)
            End If
            If (Original_ZONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ZONE,String)
            End If
            If (Original_CAN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_CAN,String)
            End If
            If (Original_GL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_GL,String)
            End If
            If (Original_T_RAG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_T_RAG,String)
            End If
            If (Original_KM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_KM,String)
            End If
            If (Original_Beam Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Beam,String)
            End If
            If (Original_LP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_LP,String)
            End If
            If (Original_MIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_MIX,String)
            End If
            If (Original_SSB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_SSB,String)
            End If
            If (Original_CW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CW,String)
            End If
            If (Original_RTTY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_RTTY,String)
            End If
            If (Original_SATE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_SATE,String)
            End If
            If (Original_F160 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_F160,String)
            End If
            If (Original_F80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_F80,String)
            End If
            If (Original_F40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_F40,String)
            End If
            If (Original_F30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_F30,String)
            End If
            If (Original_F20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_F20,String)
            End If
            If (Original_F17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_F17,String)
            End If
            If (Original_F15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_F15,String)
            End If
            If (Original_F12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_F12,String)
            End If
            If (Original_F10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_F10,String)
            End If
            If (Original_F06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_F06,String)
            End If
            If (Original_F02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_F02,String)
            End If
            If (Original_C_19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_C_19,String)
            End If
            If (Original_R_19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_R_19,String)
            End If
            If (Original_C_80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_C_80,String)
            End If
            If (Original_S_80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_S_80,String)
            End If
            If (Original_R_80 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_R_80,String)
            End If
            If (Original_C_40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_C_40,String)
            End If
            If (Original_S_40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_S_40,String)
            End If
            If (Original_R_40 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_R_40,String)
            End If
            If (Original_C_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_C_30,String)
            End If
            If (Original_R_30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_R_30,String)
            End If
            If (Original_C_20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_C_20,String)
            End If
            If (Original_S_20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_S_20,String)
            End If
            If (Original_R_20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_R_20,String)
            End If
            If (Original_C_17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_C_17,String)
            End If
            If (Original_S_17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_S_17,String)
            End If
            If (Original_R_17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_R_17,String)
            End If
            If (Original_C_15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_C_15,String)
            End If
            If (Original_S_15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_S_15,String)
            End If
            If (Original_R_15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_R_15,String)
            End If
            If (Original_C_12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_C_12,String)
            End If
            If (Original_S_12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_S_12,String)
            End If
            If (Original_R_12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_R_12,String)
            End If
            If (Original_C_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_C_10,String)
            End If
            If (Original_S_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_S_10,String)
            End If
            If (Original_R_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_R_10,String)
            End If
            If (Original_F_10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_F_10,String)
            End If
            If (Original_C_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_C_06,String)
            End If
            If (Original_S_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_S_06,String)
            End If
            If (Original_R_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_R_06,String)
            End If
            If (Original_F_06 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_F_06,String)
            End If
            If (Original_SA_02 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_SA_02,String)
            End If
            If (Original_Poto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Poto,String)
            End If
            If (Original_YOBI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_YOBI,String)
            End If
            If (Original_MEMO1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_MEMO1,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
