Option Strict Off
Option Explicit On

Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HAMLOGDataTable
        Inherits Global.System.Data.TypedTableBase(Of HAMLOGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP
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
        Public ReadOnly Property QSLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QSLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSLR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoTW_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoTW_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eQSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneQSL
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MEMO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEMO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IOTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJCC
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
        Public ReadOnly Property PotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HidouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHidou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MidouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMidou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PREsortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREsort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DXsinseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDXsinsei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Yobi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYobi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Yobi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYobi2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HAMLOGRow
            Get
                Return CType(Me.Rows(index),HAMLOGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMLOGRowChanging As HAMLOGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMLOGRowChanged As HAMLOGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMLOGRowDeleting As HAMLOGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMLOGRowDeleted As HAMLOGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddHAMLOGRow(ByVal row As HAMLOGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddHAMLOGRow( _
                    ByVal QSOno As String,  _
                    ByVal Callsign As String,  _
                    ByVal DateTime As String,  _
                    ByVal Mode As String,  _
                    ByVal FRQ As String,  _
                    ByVal HRS As String,  _
                    ByVal MRS As String,  _
                    ByVal PRE As String,  _
                    ByVal DXCCno As String,  _
                    ByVal Handle As String,  _
                    ByVal QTH As String,  _
                    ByVal Manager As String,  _
                    ByVal P As String,  _
                    ByVal ZONE As String,  _
                    ByVal QSLT As String,  _
                    ByVal QSLR As String,  _
                    ByVal LoTW_R As String,  _
                    ByVal eQSL As String,  _
                    ByVal MEMO1 As String,  _
                    ByVal MEMO2 As String,  _
                    ByVal IOTA As String,  _
                    ByVal JCC As String,  _
                    ByVal GL As String,  _
                    ByVal Poto As String,  _
                    ByVal Hidou As String,  _
                    ByVal Midou As String,  _
                    ByVal PREsort As String,  _
                    ByVal RIG As String,  _
                    ByVal INP As String,  _
                    ByVal DXsinsei As String,  _
                    ByVal Yobi1 As String,  _
                    ByVal Yobi2 As String) As HAMLOGRow
            Dim rowHAMLOGRow As HAMLOGRow = CType(Me.NewRow,HAMLOGRow)
            Dim columnValuesArray() As Object = New Object() {QSOno, Callsign, DateTime, Mode, FRQ, HRS, MRS, PRE, DXCCno, Handle, QTH, Manager, P, ZONE, QSLT, QSLR, LoTW_R, eQSL, MEMO1, MEMO2, IOTA, JCC, GL, Poto, Hidou, Midou, PREsort, RIG, INP, DXsinsei, Yobi1, Yobi2}
            rowHAMLOGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHAMLOGRow)
            Return rowHAMLOGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByQSOno(ByVal QSOno As String) As HAMLOGRow
            Return CType(Me.Rows.Find(New Object() {QSOno}),HAMLOGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HAMLOGDataTable = CType(MyBase.Clone,HAMLOGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HAMLOGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnQSOno = MyBase.Columns("QSOno")
            Me.columnCallsign = MyBase.Columns("Callsign")
            Me.columnDateTime = MyBase.Columns("DateTime")
            Me.columnMode = MyBase.Columns("Mode")
            Me.columnFRQ = MyBase.Columns("FRQ")
            Me.columnHRS = MyBase.Columns("HRS")
            Me.columnMRS = MyBase.Columns("MRS")
            Me.columnPRE = MyBase.Columns("PRE")
            Me.columnDXCCno = MyBase.Columns("DXCCno")
            Me.columnHandle = MyBase.Columns("Handle")
            Me.columnQTH = MyBase.Columns("QTH")
            Me.columnManager = MyBase.Columns("Manager")
            Me.columnP = MyBase.Columns("P")
            Me.columnZONE = MyBase.Columns("ZONE")
            Me.columnQSLT = MyBase.Columns("QSLT")
            Me.columnQSLR = MyBase.Columns("QSLR")
            Me.columnLoTW_R = MyBase.Columns("LoTW_R")
            Me.columneQSL = MyBase.Columns("eQSL")
            Me.columnMEMO1 = MyBase.Columns("MEMO1")
            Me.columnMEMO2 = MyBase.Columns("MEMO2")
            Me.columnIOTA = MyBase.Columns("IOTA")
            Me.columnJCC = MyBase.Columns("JCC")
            Me.columnGL = MyBase.Columns("GL")
            Me.columnPoto = MyBase.Columns("Poto")
            Me.columnHidou = MyBase.Columns("Hidou")
            Me.columnMidou = MyBase.Columns("Midou")
            Me.columnPREsort = MyBase.Columns("PREsort")
            Me.columnRIG = MyBase.Columns("RIG")
            Me.columnINP = MyBase.Columns("INP")
            Me.columnDXsinsei = MyBase.Columns("DXsinsei")
            Me.columnYobi1 = MyBase.Columns("Yobi1")
            Me.columnYobi2 = MyBase.Columns("Yobi2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnQSOno = New Global.System.Data.DataColumn("QSOno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSOno)
            Me.columnCallsign = New Global.System.Data.DataColumn("Callsign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallsign)
            Me.columnDateTime = New Global.System.Data.DataColumn("DateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime)
            Me.columnMode = New Global.System.Data.DataColumn("Mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode)
            Me.columnFRQ = New Global.System.Data.DataColumn("FRQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRQ)
            Me.columnHRS = New Global.System.Data.DataColumn("HRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRS)
            Me.columnMRS = New Global.System.Data.DataColumn("MRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRS)
            Me.columnPRE = New Global.System.Data.DataColumn("PRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRE)
            Me.columnDXCCno = New Global.System.Data.DataColumn("DXCCno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDXCCno)
            Me.columnHandle = New Global.System.Data.DataColumn("Handle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandle)
            Me.columnQTH = New Global.System.Data.DataColumn("QTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTH)
            Me.columnManager = New Global.System.Data.DataColumn("Manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManager)
            Me.columnP = New Global.System.Data.DataColumn("P", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP)
            Me.columnZONE = New Global.System.Data.DataColumn("ZONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZONE)
            Me.columnQSLT = New Global.System.Data.DataColumn("QSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSLT)
            Me.columnQSLR = New Global.System.Data.DataColumn("QSLR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQSLR)
            Me.columnLoTW_R = New Global.System.Data.DataColumn("LoTW_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoTW_R)
            Me.columneQSL = New Global.System.Data.DataColumn("eQSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneQSL)
            Me.columnMEMO1 = New Global.System.Data.DataColumn("MEMO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO1)
            Me.columnMEMO2 = New Global.System.Data.DataColumn("MEMO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO2)
            Me.columnIOTA = New Global.System.Data.DataColumn("IOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIOTA)
            Me.columnJCC = New Global.System.Data.DataColumn("JCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJCC)
            Me.columnGL = New Global.System.Data.DataColumn("GL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGL)
            Me.columnPoto = New Global.System.Data.DataColumn("Poto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoto)
            Me.columnHidou = New Global.System.Data.DataColumn("Hidou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHidou)
            Me.columnMidou = New Global.System.Data.DataColumn("Midou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMidou)
            Me.columnPREsort = New Global.System.Data.DataColumn("PREsort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREsort)
            Me.columnRIG = New Global.System.Data.DataColumn("RIG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIG)
            Me.columnINP = New Global.System.Data.DataColumn("INP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINP)
            Me.columnDXsinsei = New Global.System.Data.DataColumn("DXsinsei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDXsinsei)
            Me.columnYobi1 = New Global.System.Data.DataColumn("Yobi1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYobi1)
            Me.columnYobi2 = New Global.System.Data.DataColumn("Yobi2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYobi2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnQSOno}, true))
            Me.columnQSOno.AllowDBNull = false
            Me.columnQSOno.Unique = true
            Me.columnQSOno.MaxLength = 20
            Me.columnCallsign.MaxLength = 20
            Me.columnDateTime.MaxLength = 20
            Me.columnMode.MaxLength = 10
            Me.columnFRQ.MaxLength = 10
            Me.columnHRS.MaxLength = 4
            Me.columnMRS.MaxLength = 4
            Me.columnPRE.MaxLength = 15
            Me.columnDXCCno.MaxLength = 3
            Me.columnHandle.MaxLength = 30
            Me.columnQTH.MaxLength = 60
            Me.columnManager.MaxLength = 15
            Me.columnP.MaxLength = 1
            Me.columnZONE.MaxLength = 8
            Me.columnQSLT.MaxLength = 5
            Me.columnQSLR.MaxLength = 5
            Me.columnLoTW_R.MaxLength = 15
            Me.columneQSL.MaxLength = 15
            Me.columnMEMO1.MaxLength = 255
            Me.columnMEMO2.MaxLength = 255
            Me.columnIOTA.MaxLength = 10
            Me.columnJCC.MaxLength = 15
            Me.columnGL.MaxLength = 10
            Me.columnPoto.MaxLength = 10
            Me.columnHidou.MaxLength = 30
            Me.columnMidou.MaxLength = 20
            Me.columnPREsort.MaxLength = 20
            Me.columnRIG.MaxLength = 20
            Me.columnINP.MaxLength = 10
            Me.columnDXsinsei.MaxLength = 20
            Me.columnYobi1.MaxLength = 20
            Me.columnYobi2.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewHAMLOGRow() As HAMLOGRow
            Return CType(Me.NewRow,HAMLOGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HAMLOGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HAMLOGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HAMLOGRowChanged(Me, New HAMLOGRowChangeEvent(CType(e.Row,HAMLOGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HAMLOGRowChanging(Me, New HAMLOGRowChangeEvent(CType(e.Row,HAMLOGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HAMLOGRowDeleted(Me, New HAMLOGRowChangeEvent(CType(e.Row,HAMLOGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HAMLOGRowDeleting(Me, New HAMLOGRowChangeEvent(CType(e.Row,HAMLOGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveHAMLOGRow(ByVal row As HAMLOGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
