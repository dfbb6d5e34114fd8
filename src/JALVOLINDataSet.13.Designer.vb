Option Strict Off
Option Explicit On

Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HAMCANRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Beam() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.BeamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'Beam' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.BeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LP() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.LPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'LP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.LPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.MIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'MIX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.MIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CW() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.SATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'SATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.SATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F160() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F160Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F160' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F160Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F80() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F80Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F40() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F30() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F20() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F17() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F15() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F12() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F10() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F06() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F02() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.F02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'F02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.F02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_19() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_19() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_80() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_80Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_80() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.S_80Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'S_80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.S_80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_80() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_80Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.S_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'S_40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.S_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_40() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_30() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.S_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'S_20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.S_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_17() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_17() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.S_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'S_17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.S_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_17() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.S_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'S_15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.S_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.R_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'R_15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.R_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.C_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'C_12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.C_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableHAMCAN.S_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'HAMCAN' にある列 'S_12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableHAMCAN.S_12Column) = value
            End Set
        End Property
        
    End Class
    
End Class
