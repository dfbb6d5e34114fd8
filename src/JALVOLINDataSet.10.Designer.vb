Option Strict Off
Option Explicit On

Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pedStationDataTable
        Inherits Global.System.Data.TypedTableBase(Of pedStationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpedStationRow(ByVal row As pedStationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpedStationRow( _
                    ByVal PDcallL As String,  _
                    ByVal _19CW As String,  _
                    ByVal _19PSK As String,  _
                    ByVal _35CW As String,  _
                    ByVal _35SSB As String,  _
                    ByVal _35RTTY As String,  _
                    ByVal _35PSK As String,  _
                    ByVal _7CW As String,  _
                    ByVal _7SSB As String,  _
                    ByVal _7RTTY As String,  _
                    ByVal _7PSK As String,  _
                    ByVal _10CW As String,  _
                    ByVal _10RTTY As String,  _
                    ByVal _10PSK As String,  _
                    ByVal _14CW As String,  _
                    ByVal _14SSB As String,  _
                    ByVal _14RTTY As String,  _
                    ByVal _14PSK As String,  _
                    ByVal _18CW As String,  _
                    ByVal _18SSB As String,  _
                    ByVal _18RTTY As String,  _
                    ByVal _18PSK As String,  _
                    ByVal _21CW As String,  _
                    ByVal _21SSB As String,  _
                    ByVal _21RTTY As String,  _
                    ByVal _21PSK As String,  _
                    ByVal _24CW As String,  _
                    ByVal _24SSB As String,  _
                    ByVal _24RTTY As String,  _
                    ByVal _24PSK As String,  _
                    ByVal _28CW As String,  _
                    ByVal _28SSB As String,  _
                    ByVal _28RTTY As String,  _
                    ByVal _28PSK As String,  _
                    ByVal _50CW As String,  _
                    ByVal _50SSB As String,  _
                    ByVal _50RTTY As String,  _
                    ByVal _50PSK As String,  _
                    ByVal PedDate As String,  _
                    ByVal Yobi As String) As pedStationRow
            Dim rowpedStationRow As pedStationRow = CType(Me.NewRow,pedStationRow)
            Dim columnValuesArray() As Object = New Object() {PDcallL, _19CW, _19PSK, _35CW, _35SSB, _35RTTY, _35PSK, _7CW, _7SSB, _7RTTY, _7PSK, _10CW, _10RTTY, _10PSK, _14CW, _14SSB, _14RTTY, _14PSK, _18CW, _18SSB, _18RTTY, _18PSK, _21CW, _21SSB, _21RTTY, _21PSK, _24CW, _24SSB, _24RTTY, _24PSK, _28CW, _28SSB, _28RTTY, _28PSK, _50CW, _50SSB, _50RTTY, _50PSK, PedDate, Yobi}
            rowpedStationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpedStationRow)
            Return rowpedStationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPDcallL(ByVal PDcallL As String) As pedStationRow
            Return CType(Me.Rows.Find(New Object() {PDcallL}),pedStationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pedStationDataTable = CType(MyBase.Clone,pedStationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pedStationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPDcallL = MyBase.Columns("PDcallL")
            Me.column19CW = MyBase.Columns("19CW")
            Me.column19PSK = MyBase.Columns("19PSK")
            Me.column35CW = MyBase.Columns("35CW")
            Me.column35SSB = MyBase.Columns("35SSB")
            Me.column35RTTY = MyBase.Columns("35RTTY")
            Me.column35PSK = MyBase.Columns("35PSK")
            Me.column7CW = MyBase.Columns("7CW")
            Me.column7SSB = MyBase.Columns("7SSB")
            Me.column7RTTY = MyBase.Columns("7RTTY")
            Me.column7PSK = MyBase.Columns("7PSK")
            Me.column10CW = MyBase.Columns("10CW")
            Me.column10RTTY = MyBase.Columns("10RTTY")
            Me.column10PSK = MyBase.Columns("10PSK")
            Me.column14CW = MyBase.Columns("14CW")
            Me.column14SSB = MyBase.Columns("14SSB")
            Me.column14RTTY = MyBase.Columns("14RTTY")
            Me.column14PSK = MyBase.Columns("14PSK")
            Me.column18CW = MyBase.Columns("18CW")
            Me.column18SSB = MyBase.Columns("18SSB")
            Me.column18RTTY = MyBase.Columns("18RTTY")
            Me.column18PSK = MyBase.Columns("18PSK")
            Me.column21CW = MyBase.Columns("21CW")
            Me.column21SSB = MyBase.Columns("21SSB")
            Me.column21RTTY = MyBase.Columns("21RTTY")
            Me.column21PSK = MyBase.Columns("21PSK")
            Me.column24CW = MyBase.Columns("24CW")
            Me.column24SSB = MyBase.Columns("24SSB")
            Me.column24RTTY = MyBase.Columns("24RTTY")
            Me.column24PSK = MyBase.Columns("24PSK")
            Me.column28CW = MyBase.Columns("28CW")
            Me.column28SSB = MyBase.Columns("28SSB")
            Me.column28RTTY = MyBase.Columns("28RTTY")
            Me.column28PSK = MyBase.Columns("28PSK")
            Me.column50CW = MyBase.Columns("50CW")
            Me.column50SSB = MyBase.Columns("50SSB")
            Me.column50RTTY = MyBase.Columns("50RTTY")
            Me.column50PSK = MyBase.Columns("50PSK")
            Me.columnPedDate = MyBase.Columns("PedDate")
            Me.columnYobi = MyBase.Columns("Yobi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPDcallL = New Global.System.Data.DataColumn("PDcallL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDcallL)
            Me.column19CW = New Global.System.Data.DataColumn("19CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19CW")
            Me.column19CW.ExtendedProperties.Add("Generator_UserColumnName", "19CW")
            MyBase.Columns.Add(Me.column19CW)
            Me.column19PSK = New Global.System.Data.DataColumn("19PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column19PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column19PSK")
            Me.column19PSK.ExtendedProperties.Add("Generator_UserColumnName", "19PSK")
            MyBase.Columns.Add(Me.column19PSK)
            Me.column35CW = New Global.System.Data.DataColumn("35CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column35CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column35CW")
            Me.column35CW.ExtendedProperties.Add("Generator_UserColumnName", "35CW")
            MyBase.Columns.Add(Me.column35CW)
            Me.column35SSB = New Global.System.Data.DataColumn("35SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column35SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column35SSB")
            Me.column35SSB.ExtendedProperties.Add("Generator_UserColumnName", "35SSB")
            MyBase.Columns.Add(Me.column35SSB)
            Me.column35RTTY = New Global.System.Data.DataColumn("35RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column35RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column35RTTY")
            Me.column35RTTY.ExtendedProperties.Add("Generator_UserColumnName", "35RTTY")
            MyBase.Columns.Add(Me.column35RTTY)
            Me.column35PSK = New Global.System.Data.DataColumn("35PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column35PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column35PSK")
            Me.column35PSK.ExtendedProperties.Add("Generator_UserColumnName", "35PSK")
            MyBase.Columns.Add(Me.column35PSK)
            Me.column7CW = New Global.System.Data.DataColumn("7CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7CW")
            Me.column7CW.ExtendedProperties.Add("Generator_UserColumnName", "7CW")
            MyBase.Columns.Add(Me.column7CW)
            Me.column7SSB = New Global.System.Data.DataColumn("7SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7SSB")
            Me.column7SSB.ExtendedProperties.Add("Generator_UserColumnName", "7SSB")
            MyBase.Columns.Add(Me.column7SSB)
            Me.column7RTTY = New Global.System.Data.DataColumn("7RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7RTTY")
            Me.column7RTTY.ExtendedProperties.Add("Generator_UserColumnName", "7RTTY")
            MyBase.Columns.Add(Me.column7RTTY)
            Me.column7PSK = New Global.System.Data.DataColumn("7PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7PSK")
            Me.column7PSK.ExtendedProperties.Add("Generator_UserColumnName", "7PSK")
            MyBase.Columns.Add(Me.column7PSK)
            Me.column10CW = New Global.System.Data.DataColumn("10CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10CW")
            Me.column10CW.ExtendedProperties.Add("Generator_UserColumnName", "10CW")
            MyBase.Columns.Add(Me.column10CW)
            Me.column10RTTY = New Global.System.Data.DataColumn("10RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10RTTY")
            Me.column10RTTY.ExtendedProperties.Add("Generator_UserColumnName", "10RTTY")
            MyBase.Columns.Add(Me.column10RTTY)
            Me.column10PSK = New Global.System.Data.DataColumn("10PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10PSK")
            Me.column10PSK.ExtendedProperties.Add("Generator_UserColumnName", "10PSK")
            MyBase.Columns.Add(Me.column10PSK)
            Me.column14CW = New Global.System.Data.DataColumn("14CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14CW")
            Me.column14CW.ExtendedProperties.Add("Generator_UserColumnName", "14CW")
            MyBase.Columns.Add(Me.column14CW)
            Me.column14SSB = New Global.System.Data.DataColumn("14SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14SSB")
            Me.column14SSB.ExtendedProperties.Add("Generator_UserColumnName", "14SSB")
            MyBase.Columns.Add(Me.column14SSB)
            Me.column14RTTY = New Global.System.Data.DataColumn("14RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14RTTY")
            Me.column14RTTY.ExtendedProperties.Add("Generator_UserColumnName", "14RTTY")
            MyBase.Columns.Add(Me.column14RTTY)
            Me.column14PSK = New Global.System.Data.DataColumn("14PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column14PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column14PSK")
            Me.column14PSK.ExtendedProperties.Add("Generator_UserColumnName", "14PSK")
            MyBase.Columns.Add(Me.column14PSK)
            Me.column18CW = New Global.System.Data.DataColumn("18CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18CW")
            Me.column18CW.ExtendedProperties.Add("Generator_UserColumnName", "18CW")
            MyBase.Columns.Add(Me.column18CW)
            Me.column18SSB = New Global.System.Data.DataColumn("18SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18SSB")
            Me.column18SSB.ExtendedProperties.Add("Generator_UserColumnName", "18SSB")
            MyBase.Columns.Add(Me.column18SSB)
            Me.column18RTTY = New Global.System.Data.DataColumn("18RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18RTTY")
            Me.column18RTTY.ExtendedProperties.Add("Generator_UserColumnName", "18RTTY")
            MyBase.Columns.Add(Me.column18RTTY)
            Me.column18PSK = New Global.System.Data.DataColumn("18PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column18PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18PSK")
            Me.column18PSK.ExtendedProperties.Add("Generator_UserColumnName", "18PSK")
            MyBase.Columns.Add(Me.column18PSK)
            Me.column21CW = New Global.System.Data.DataColumn("21CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21CW")
            Me.column21CW.ExtendedProperties.Add("Generator_UserColumnName", "21CW")
            MyBase.Columns.Add(Me.column21CW)
            Me.column21SSB = New Global.System.Data.DataColumn("21SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21SSB")
            Me.column21SSB.ExtendedProperties.Add("Generator_UserColumnName", "21SSB")
            MyBase.Columns.Add(Me.column21SSB)
            Me.column21RTTY = New Global.System.Data.DataColumn("21RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21RTTY")
            Me.column21RTTY.ExtendedProperties.Add("Generator_UserColumnName", "21RTTY")
            MyBase.Columns.Add(Me.column21RTTY)
            Me.column21PSK = New Global.System.Data.DataColumn("21PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column21PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column21PSK")
            Me.column21PSK.ExtendedProperties.Add("Generator_UserColumnName", "21PSK")
            MyBase.Columns.Add(Me.column21PSK)
            Me.column24CW = New Global.System.Data.DataColumn("24CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24CW")
            Me.column24CW.ExtendedProperties.Add("Generator_UserColumnName", "24CW")
            MyBase.Columns.Add(Me.column24CW)
            Me.column24SSB = New Global.System.Data.DataColumn("24SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24SSB")
            Me.column24SSB.ExtendedProperties.Add("Generator_UserColumnName", "24SSB")
            MyBase.Columns.Add(Me.column24SSB)
            Me.column24RTTY = New Global.System.Data.DataColumn("24RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24RTTY")
            Me.column24RTTY.ExtendedProperties.Add("Generator_UserColumnName", "24RTTY")
            MyBase.Columns.Add(Me.column24RTTY)
            Me.column24PSK = New Global.System.Data.DataColumn("24PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column24PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column24PSK")
            Me.column24PSK.ExtendedProperties.Add("Generator_UserColumnName", "24PSK")
            MyBase.Columns.Add(Me.column24PSK)
            Me.column28CW = New Global.System.Data.DataColumn("28CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column28CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28CW")
            Me.column28CW.ExtendedProperties.Add("Generator_UserColumnName", "28CW")
            MyBase.Columns.Add(Me.column28CW)
            Me.column28SSB = New Global.System.Data.DataColumn("28SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column28SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28SSB")
            Me.column28SSB.ExtendedProperties.Add("Generator_UserColumnName", "28SSB")
            MyBase.Columns.Add(Me.column28SSB)
            Me.column28RTTY = New Global.System.Data.DataColumn("28RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column28RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28RTTY")
            Me.column28RTTY.ExtendedProperties.Add("Generator_UserColumnName", "28RTTY")
            MyBase.Columns.Add(Me.column28RTTY)
            Me.column28PSK = New Global.System.Data.DataColumn("28PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column28PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column28PSK")
            Me.column28PSK.ExtendedProperties.Add("Generator_UserColumnName", "28PSK")
            MyBase.Columns.Add(Me.column28PSK)
            Me.column50CW = New Global.System.Data.DataColumn("50CW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column50CW.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50CW")
            Me.column50CW.ExtendedProperties.Add("Generator_UserColumnName", "50CW")
            MyBase.Columns.Add(Me.column50CW)
            Me.column50SSB = New Global.System.Data.DataColumn("50SSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column50SSB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50SSB")
            Me.column50SSB.ExtendedProperties.Add("Generator_UserColumnName", "50SSB")
            MyBase.Columns.Add(Me.column50SSB)
            Me.column50RTTY = New Global.System.Data.DataColumn("50RTTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column50RTTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50RTTY")
            Me.column50RTTY.ExtendedProperties.Add("Generator_UserColumnName", "50RTTY")
            MyBase.Columns.Add(Me.column50RTTY)
            Me.column50PSK = New Global.System.Data.DataColumn("50PSK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column50PSK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column50PSK")
            Me.column50PSK.ExtendedProperties.Add("Generator_UserColumnName", "50PSK")
            MyBase.Columns.Add(Me.column50PSK)
            Me.columnPedDate = New Global.System.Data.DataColumn("PedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedDate)
            Me.columnYobi = New Global.System.Data.DataColumn("Yobi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYobi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPDcallL}, true))
            Me.columnPDcallL.AllowDBNull = false
            Me.columnPDcallL.Unique = true
            Me.columnPDcallL.MaxLength = 15
            Me.column19CW.MaxLength = 2
            Me.column19PSK.MaxLength = 2
            Me.column35CW.MaxLength = 2
            Me.column35SSB.MaxLength = 2
            Me.column35RTTY.MaxLength = 2
            Me.column35PSK.MaxLength = 2
            Me.column7CW.MaxLength = 2
            Me.column7SSB.MaxLength = 2
            Me.column7RTTY.MaxLength = 2
            Me.column7PSK.MaxLength = 2
            Me.column10CW.MaxLength = 2
            Me.column10RTTY.MaxLength = 2
            Me.column10PSK.MaxLength = 2
            Me.column14CW.MaxLength = 2
            Me.column14SSB.MaxLength = 2
            Me.column14RTTY.MaxLength = 2
            Me.column14PSK.MaxLength = 2
            Me.column18CW.MaxLength = 2
            Me.column18SSB.MaxLength = 2
            Me.column18RTTY.MaxLength = 2
            Me.column18PSK.MaxLength = 2
            Me.column21CW.MaxLength = 2
            Me.column21SSB.MaxLength = 2
            Me.column21RTTY.MaxLength = 2
            Me.column21PSK.MaxLength = 2
            Me.column24CW.MaxLength = 2
            Me.column24SSB.MaxLength = 2
            Me.column24RTTY.MaxLength = 2
            Me.column24PSK.MaxLength = 2
            Me.column28CW.MaxLength = 2
            Me.column28SSB.MaxLength = 2
            Me.column28RTTY.MaxLength = 2
            Me.column28PSK.MaxLength = 2
            Me.column50CW.MaxLength = 2
            Me.column50SSB.MaxLength = 2
            Me.column50RTTY.MaxLength = 2
            Me.column50PSK.MaxLength = 2
            Me.columnPedDate.MaxLength = 30
            Me.columnYobi.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpedStationRow() As pedStationRow
            Return CType(Me.NewRow,pedStationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pedStationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pedStationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pedStationRowChangedEvent) Is Nothing) Then
                RaiseEvent pedStationRowChanged(Me, New pedStationRowChangeEvent(CType(e.Row,pedStationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pedStationRowChangingEvent) Is Nothing) Then
                RaiseEvent pedStationRowChanging(Me, New pedStationRowChangeEvent(CType(e.Row,pedStationRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
