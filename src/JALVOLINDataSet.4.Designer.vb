Option Strict Off
Option Explicit On

Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HAMJCCDataTable
        Inherits Global.System.Data.TypedTableBase(Of HAMJCCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddHAMJCCRow(ByVal row As HAMJCCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddHAMJCCRow( _
                    ByVal JCCno As String,  _
                    ByVal JCCkana As String,  _
                    ByVal JCCname As String,  _
                    ByVal JCCmemo As String,  _
                    ByVal MIX As String,  _
                    ByVal SSB As String,  _
                    ByVal CW As String,  _
                    ByVal RTTY As String,  _
                    ByVal FM As String,  _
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
                    ByVal F07 As String,  _
                    ByVal F_2 As String,  _
                    ByVal Poto As String,  _
                    ByVal MEMO1 As String) As HAMJCCRow
            Dim rowHAMJCCRow As HAMJCCRow = CType(Me.NewRow,HAMJCCRow)
            Dim columnValuesArray() As Object = New Object() {JCCno, JCCkana, JCCname, JCCmemo, MIX, SSB, CW, RTTY, FM, F160, F80, F40, F30, F20, F17, F15, F12, F10, F06, F02, F07, F_2, Poto, MEMO1}
            rowHAMJCCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHAMJCCRow)
            Return rowHAMJCCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByJCCno(ByVal JCCno As String) As HAMJCCRow
            Return CType(Me.Rows.Find(New Object() {JCCno}),HAMJCCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HAMJCCDataTable = CType(MyBase.Clone,HAMJCCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HAMJCCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJCCno = MyBase.Columns("JCCno")
            Me.columnJCCkana = MyBase.Columns("JCCkana")
            Me.columnJCCname = MyBase.Columns("JCCname")
            Me.columnJCCmemo = MyBase.Columns("JCCmemo")
            Me.columnMIX = MyBase.Columns("MIX")
            Me.columnSSB = MyBase.Columns("SSB")
            Me.columnCW = MyBase.Columns("CW")
            Me.columnRTTY = MyBase.Columns("RTTY")
            Me.columnFM = MyBase.Columns("FM")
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
            Me.columnF07 = MyBase.Columns("F07")
            Me.columnF_2 = MyBase.Columns("F_2")
            Me.columnPoto = MyBase.Columns("Poto")
            Me.columnMEMO1 = MyBase.Columns("MEMO1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJCCno = New Global.System.Data.DataColumn("JCCno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJCCno)
            Me.columnJCCkana = New Global.System.Data.DataColumn("JCCkana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJCCkana)
            Me.columnJCCname = New Global.System.Data.DataColumn("JCCname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJCCname)
            Me.columnJCCmemo = New Global.System.Data.DataColumn("JCCmemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJCCmemo)
            Me.columnMIX = New Global.System.Data.DataColumn("MIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIX)
            Me.columnSSB = New Global.System.Data.DataColumn("SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSB)
            Me.columnCW = New Global.System.Data.DataColumn("CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCW)
            Me.columnRTTY = New Global.System.Data.DataColumn("RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTTY)
            Me.columnFM = New Global.System.Data.DataColumn("FM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFM)
            Me.columnF160 = New Global.System.Data.DataColumn("F160", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF160)
            Me.columnF80 = New Global.System.Data.DataColumn("F80", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF80)
            Me.columnF40 = New Global.System.Data.DataColumn("F40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF40)
            Me.columnF30 = New Global.System.Data.DataColumn("F30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF30)
            Me.columnF20 = New Global.System.Data.DataColumn("F20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF20)
            Me.columnF17 = New Global.System.Data.DataColumn("F17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF17)
            Me.columnF15 = New Global.System.Data.DataColumn("F15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF15)
            Me.columnF12 = New Global.System.Data.DataColumn("F12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12)
            Me.columnF10 = New Global.System.Data.DataColumn("F10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF10)
            Me.columnF06 = New Global.System.Data.DataColumn("F06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF06)
            Me.columnF02 = New Global.System.Data.DataColumn("F02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF02)
            Me.columnF07 = New Global.System.Data.DataColumn("F07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF07)
            Me.columnF_2 = New Global.System.Data.DataColumn("F_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_2)
            Me.columnPoto = New Global.System.Data.DataColumn("Poto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoto)
            Me.columnMEMO1 = New Global.System.Data.DataColumn("MEMO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEMO1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJCCno}, true))
            Me.columnJCCno.AllowDBNull = false
            Me.columnJCCno.Unique = true
            Me.columnJCCno.MaxLength = 10
            Me.columnJCCkana.MaxLength = 25
            Me.columnJCCname.MaxLength = 16
            Me.columnJCCmemo.MaxLength = 15
            Me.columnMIX.MaxLength = 1
            Me.columnSSB.MaxLength = 1
            Me.columnCW.MaxLength = 1
            Me.columnRTTY.MaxLength = 1
            Me.columnFM.MaxLength = 1
            Me.columnF160.MaxLength = 1
            Me.columnF80.MaxLength = 1
            Me.columnF40.MaxLength = 1
            Me.columnF30.MaxLength = 1
            Me.columnF20.MaxLength = 1
            Me.columnF17.MaxLength = 1
            Me.columnF15.MaxLength = 1
            Me.columnF12.MaxLength = 1
            Me.columnF10.MaxLength = 1
            Me.columnF06.MaxLength = 1
            Me.columnF02.MaxLength = 1
            Me.columnF07.MaxLength = 1
            Me.columnF_2.MaxLength = 1
            Me.columnPoto.MaxLength = 10
            Me.columnMEMO1.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewHAMJCCRow() As HAMJCCRow
            Return CType(Me.NewRow,HAMJCCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HAMJCCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HAMJCCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HAMJCCRowChanged(Me, New HAMJCCRowChangeEvent(CType(e.Row,HAMJCCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HAMJCCRowChanging(Me, New HAMJCCRowChangeEvent(CType(e.Row,HAMJCCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HAMJCCRowDeleted(Me, New HAMJCCRowChangeEvent(CType(e.Row,HAMJCCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HAMJCCRowDeleting(Me, New HAMJCCRowChangeEvent(CType(e.Row,HAMJCCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveHAMJCCRow(ByVal row As HAMJCCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As JALVOLINDataSet = New JALVOLINDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HAMJCCDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class HAMLOGDataTable
        Inherits Global.System.Data.TypedTableBase(Of HAMLOGRow)
        
        Private columnQSOno As Global.System.Data.DataColumn
        
        Private columnCallsign As Global.System.Data.DataColumn
        
        Private columnDateTime As Global.System.Data.DataColumn
        
        Private columnMode As Global.System.Data.DataColumn
        
        Private columnFRQ As Global.System.Data.DataColumn
        
        Private columnHRS As Global.System.Data.DataColumn
        
        Private columnMRS As Global.System.Data.DataColumn
        
        Private columnPRE As Global.System.Data.DataColumn
        
        Private columnDXCCno As Global.System.Data.DataColumn
        
        Private columnHandle As Global.System.Data.DataColumn
        
        Private columnQTH As Global.System.Data.DataColumn
        
        Private columnManager As Global.System.Data.DataColumn
        
        Private columnP As Global.System.Data.DataColumn
        
        Private columnZONE As Global.System.Data.DataColumn
        
        Private columnQSLT As Global.System.Data.DataColumn
        
        Private columnQSLR As Global.System.Data.DataColumn
        
        Private columnLoTW_R As Global.System.Data.DataColumn
        
        Private columneQSL As Global.System.Data.DataColumn
        
        Private columnMEMO1 As Global.System.Data.DataColumn
        
        Private columnMEMO2 As Global.System.Data.DataColumn
        
        Private columnIOTA As Global.System.Data.DataColumn
        
        Private columnJCC As Global.System.Data.DataColumn
        
        Private columnGL As Global.System.Data.DataColumn
        
        Private columnPoto As Global.System.Data.DataColumn
        
        Private columnHidou As Global.System.Data.DataColumn
        
        Private columnMidou As Global.System.Data.DataColumn
        
        Private columnPREsort As Global.System.Data.DataColumn
        
        Private columnRIG As Global.System.Data.DataColumn
        
        Private columnINP As Global.System.Data.DataColumn
        
        Private columnDXsinsei As Global.System.Data.DataColumn
        
        Private columnYobi1 As Global.System.Data.DataColumn
        
        Private columnYobi2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HAMLOG"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QSOnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQSOno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CallsignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallsign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FRQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DXCCnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDXCCno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HandleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManager
            End Get
        End Property
        
    End Class
    
End Class
