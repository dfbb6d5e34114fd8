Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pedStationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _35PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._35PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '35PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._35PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._7CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '7CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._7CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._7SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '7SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._7SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._7RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '7RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._7RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._7PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '7PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._7PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _10CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._10CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '10CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._10CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _10RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._10RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '10RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._10RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _10PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._10PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '10PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._10PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _14CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._14CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '14CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._14CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _14SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._14SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '14SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._14SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _14RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._14RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '14RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._14RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _14PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._14PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '14PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._14PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _18CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._18CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '18CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._18CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _18SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._18SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '18SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._18SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _18RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._18RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '18RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._18RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _18PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._18PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '18PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._18PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _21CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._21CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '21CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._21CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _21SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._21SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '21SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._21SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _21RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._21RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '21RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._21RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _21PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._21PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '21PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._21PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _24CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._24CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '24CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._24CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _24SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._24SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '24SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._24SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _24RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._24RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '24RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._24RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _24PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._24PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '24PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._24PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _28CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._28CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '28CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._28CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _28SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._28SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '28SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._28SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _28RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._28RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '28RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._28RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _28PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._28PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '28PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._28PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _50CW() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._50CWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '50CW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._50CWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _50SSB() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._50SSBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '50SSB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._50SSBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _50RTTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._50RTTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '50RTTY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._50RTTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _50PSK() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation._50PSKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 '50PSK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation._50PSKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation.PedDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 'PedDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation.PedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Yobi() As String
            Get
                Try 
                    Return CType(Me(Me.tablepedStation.YobiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pedStation' にある列 'Yobi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepedStation.YobiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_19CWNull() As Boolean
            Return Me.IsNull(Me.tablepedStation._19CWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_19CWNull()
            Me(Me.tablepedStation._19CWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_19PSKNull() As Boolean
            Return Me.IsNull(Me.tablepedStation._19PSKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_19PSKNull()
            Me(Me.tablepedStation._19PSKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_35CWNull() As Boolean
            Return Me.IsNull(Me.tablepedStation._35CWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_35CWNull()
            Me(Me.tablepedStation._35CWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_35SSBNull() As Boolean
            Return Me.IsNull(Me.tablepedStation._35SSBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_35SSBNull()
            Me(Me.tablepedStation._35SSBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_35RTTYNull() As Boolean
            Return Me.IsNull(Me.tablepedStation._35RTTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_35RTTYNull()
            Me(Me.tablepedStation._35RTTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_35PSKNull() As Boolean
            Return Me.IsNull(Me.tablepedStation._35PSKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_35PSKNull()
            Me(Me.tablepedStation._35PSKColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
