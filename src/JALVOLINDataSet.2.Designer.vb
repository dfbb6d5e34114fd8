Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class HAMCANDataTable
        Inherits Global.System.Data.TypedTableBase(Of HAMCANRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DXCCnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDXCCno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property T_RAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_RAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RTTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F160Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF160
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property S_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SA_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YOBIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYOBI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MEMO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As HAMCANRow
            Get
                Return CType(Me.Rows(index),HAMCANRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddHAMCANRow(ByVal row As HAMCANRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddHAMCANRow( _
                    ByVal PRE As String,  _
                    ByVal DXCCno As String,  _
                    ByVal ZONE As String,  _
                    ByVal CAN As String,  _
                    ByVal GL As String,  _
                    ByVal T_RAG As String,  _
                    ByVal KM As String,  _
                    ByVal Beam As String,  _
                    ByVal LP As String,  _
                    ByVal MIX As String,  _
                    ByVal SSB As String,  _
                    ByVal CW As String,  _
                    ByVal RTTY As String,  _
                    ByVal SATE As String,  _
                    ByVal F160 As String,  _
                    ByVal F80 As String,  _
                    ByVal F40 As String,  _
                    ByVal F30 As String,  _
                    ByVal F20 As String,  _
                    ByVal F17 As String,  _
                    ByVal F15 As String,  _
                    ByVal F12 As String,  _
                    ByVal F10 As String,  _
                    ByVal F06 As String,  _
                    ByVal F02 As String,  _
                    ByVal C_19 As String,  _
                    ByVal R_19 As String,  _
                    ByVal C_80 As String,  _
                    ByVal S_80 As String,  _
                    ByVal R_80 As String,  _
                    ByVal C_40 As String,  _
                    ByVal S_40 As String,  _
                    ByVal R_40 As String,  _
                    ByVal C_30 As String,  _
                    ByVal R_30 As String,  _
                    ByVal C_20 As String,  _
                    ByVal S_20 As String,  _
                    ByVal R_20 As String,  _
                    ByVal C_17 As String,  _
                    ByVal S_17 As String,  _
                    ByVal R_17 As String,  _
                    ByVal C_15 As String,  _
                    ByVal S_15 As String,  _
                    ByVal R_15 As String,  _
                    ByVal C_12 As String,  _
                    ByVal S_12 As String,  _
                    ByVal R_12 As String,  _
                    ByVal C_10 As String,  _
                    ByVal S_10 As String,  _
                    ByVal R_10 As String,  _
                    ByVal F_10 As String,  _
                    ByVal C_06 As String,  _
                    ByVal S_06 As String,  _
                    ByVal R_06 As String,  _
                    ByVal F_06 As String,  _
                    ByVal SA_02 As String,  _
                    ByVal Poto As String,  _
                    ByVal YOBI As String,  _
                    ByVal MEMO1 As String) As HAMCANRow
            Dim rowHAMCANRow As HAMCANRow = CType(Me.NewRow,HAMCANRow)
            Dim columnValuesArray() As Object = New Object() {PRE, DXCCno, ZONE, CAN, GL, T_RAG, KM, Beam, LP, MIX, SSB, CW, RTTY, SATE, F160, F80, F40, F30, F20, F17, F15, F12, F10, F06, F02, C_19, R_19, C_80, S_80, R_80, C_40, S_40, R_40, C_30, R_30, C_20, S_20, R_20, C_17, S_17, R_17, C_15, S_15, R_15, C_12, S_12, R_12, C_10, S_10, R_10, F_10, C_06, S_06, R_06, F_06, SA_02, Poto, YOBI, MEMO1}
            rowHAMCANRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHAMCANRow)
            Return rowHAMCANRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPRE(ByVal PRE As String) As HAMCANRow
            Return CType(Me.Rows.Find(New Object() {PRE}),HAMCANRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HAMCANDataTable = CType(MyBase.Clone,HAMCANDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HAMCANDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRE = MyBase.Columns("PRE")
            Me.columnDXCCno = MyBase.Columns("DXCCno")
            Me.columnZONE = MyBase.Columns("ZONE")
            Me.columnCAN = MyBase.Columns("CAN")
            Me.columnGL = MyBase.Columns("GL")
            Me.columnT_RAG = MyBase.Columns("T_RAG")
            Me.columnKM = MyBase.Columns("KM")
            Me.columnBeam = MyBase.Columns("Beam")
            Me.columnLP = MyBase.Columns("LP")
            Me.columnMIX = MyBase.Columns("MIX")
            Me.columnSSB = MyBase.Columns("SSB")
            Me.columnCW = MyBase.Columns("CW")
            Me.columnRTTY = MyBase.Columns("RTTY")
            Me.columnSATE = MyBase.Columns("SATE")
            Me.columnF160 = MyBase.Columns("F160")
            Me.columnF80 = MyBase.Columns("F80")
            Me.columnF40 = MyBase.Columns("F40")
            Me.columnF30 = MyBase.Columns("F30")
            Me.columnF20 = MyBase.Columns("F20")
            Me.columnF17 = MyBase.Columns("F17")
            Me.columnF15 = MyBase.Columns("F15")
            Me.columnF12 = MyBase.Columns("F12")
            Me.columnF10 = MyBase.Columns("F10")
            Me.columnF06 = MyBase.Columns("F06")
            Me.columnF02 = MyBase.Columns("F02")
            Me.columnC_19 = MyBase.Columns("C_19")
            Me.columnR_19 = MyBase.Columns("R_19")
            Me.columnC_80 = MyBase.Columns("C_80")
            Me.columnS_80 = MyBase.Columns("S_80")
            Me.columnR_80 = MyBase.Columns("R_80")
            Me.columnC_40 = MyBase.Columns("C_40")
            Me.columnS_40 = MyBase.Columns("S_40")
            Me.columnR_40 = MyBase.Columns("R_40")
            Me.columnC_30 = MyBase.Columns("C_30")
            Me.columnR_30 = MyBase.Columns("R_30")
            Me.columnC_20 = MyBase.Columns("C_20")
            Me.columnS_20 = MyBase.Columns("S_20")
            Me.columnR_20 = MyBase.Columns("R_20")
            Me.columnC_17 = MyBase.Columns("C_17")
            Me.columnS_17 = MyBase.Columns("S_17")
            Me.columnR_17 = MyBase.Columns("R_17")
            Me.columnC_15 = MyBase.Columns("C_15")
            Me.columnS_15 = MyBase.Columns("S_15")
            Me.columnR_15 = MyBase.Columns("R_15")
            Me.columnC_12 = MyBase.Columns("C_12")
            Me.columnS_12 = MyBase.Columns("S_12")
            Me.columnR_12 = MyBase.Columns("R_12")
            Me.columnC_10 = MyBase.Columns("C_10")
            Me.columnS_10 = MyBase.Columns("S_10")
            Me.columnR_10 = MyBase.Columns("R_10")
            Me.columnF_10 = MyBase.Columns("F_10")
            Me.columnC_06 = MyBase.Columns("C_06")
            Me.columnS_06 = MyBase.Columns("S_06")
            Me.columnR_06 = MyBase.Columns("R_06")
            Me.columnF_06 = MyBase.Columns("F_06")
            Me.columnSA_02 = MyBase.Columns("SA_02")
            Me.columnPoto = MyBase.Columns("Poto")
            Me.columnYOBI = MyBase.Columns("YOBI")
            Me.columnMEMO1 = MyBase.Columns("MEMO1")
        End Sub
        
    End Class
    
End Class
