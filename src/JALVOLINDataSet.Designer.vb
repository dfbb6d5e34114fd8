Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("JALVOLINDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class JALVOLINDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableHAMCAN As HAMCANDataTable
    
    Private tableHAMJCC As HAMJCCDataTable
    
    Private tableHAMLOG As HAMLOGDataTable
    
    Private tableHAMXC As HAMXCDataTable
    
    Private tableIOTA As IOTADataTable
    
    Private tableKankyou As KankyouDataTable
    
    Private tableNenHamCan As NenHamCanDataTable
    
    Private tablepedStation As pedStationDataTable
    
    Private tablePK_QSL As PK_QSLDataTable
    
    Private tableTelNet As TelNetDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("HAMCAN")) Is Nothing) Then
                MyBase.Tables.Add(New HAMCANDataTable(ds.Tables("HAMCAN")))
            End If
            If (Not (ds.Tables("HAMJCC")) Is Nothing) Then
                MyBase.Tables.Add(New HAMJCCDataTable(ds.Tables("HAMJCC")))
            End If
            If (Not (ds.Tables("HAMLOG")) Is Nothing) Then
                MyBase.Tables.Add(New HAMLOGDataTable(ds.Tables("HAMLOG")))
            End If
            If (Not (ds.Tables("HAMXC")) Is Nothing) Then
                MyBase.Tables.Add(New HAMXCDataTable(ds.Tables("HAMXC")))
            End If
            If (Not (ds.Tables("IOTA")) Is Nothing) Then
                MyBase.Tables.Add(New IOTADataTable(ds.Tables("IOTA")))
            End If
            If (Not (ds.Tables("Kankyou")) Is Nothing) Then
                MyBase.Tables.Add(New KankyouDataTable(ds.Tables("Kankyou")))
            End If
            If (Not (ds.Tables("NenHamCan")) Is Nothing) Then
                MyBase.Tables.Add(New NenHamCanDataTable(ds.Tables("NenHamCan")))
            End If
            If (Not (ds.Tables("pedStation")) Is Nothing) Then
                MyBase.Tables.Add(New pedStationDataTable(ds.Tables("pedStation")))
            End If
            If (Not (ds.Tables("PK_QSL")) Is Nothing) Then
                MyBase.Tables.Add(New PK_QSLDataTable(ds.Tables("PK_QSL")))
            End If
            If (Not (ds.Tables("TelNet")) Is Nothing) Then
                MyBase.Tables.Add(New TelNetDataTable(ds.Tables("TelNet")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HAMCAN() As HAMCANDataTable
        Get
            Return Me.tableHAMCAN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HAMJCC() As HAMJCCDataTable
        Get
            Return Me.tableHAMJCC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HAMLOG() As HAMLOGDataTable
        Get
            Return Me.tableHAMLOG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HAMXC() As HAMXCDataTable
        Get
            Return Me.tableHAMXC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IOTA() As IOTADataTable
        Get
            Return Me.tableIOTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kankyou() As KankyouDataTable
        Get
            Return Me.tableKankyou
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NenHamCan() As NenHamCanDataTable
        Get
            Return Me.tableNenHamCan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pedStation() As pedStationDataTable
        Get
            Return Me.tablepedStation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PK_QSL() As PK_QSLDataTable
        Get
            Return Me.tablePK_QSL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TelNet() As TelNetDataTable
        Get
            Return Me.tableTelNet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As JALVOLINDataSet = CType(MyBase.Clone,JALVOLINDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("HAMCAN")) Is Nothing) Then
                MyBase.Tables.Add(New HAMCANDataTable(ds.Tables("HAMCAN")))
            End If
            If (Not (ds.Tables("HAMJCC")) Is Nothing) Then
                MyBase.Tables.Add(New HAMJCCDataTable(ds.Tables("HAMJCC")))
            End If
            If (Not (ds.Tables("HAMLOG")) Is Nothing) Then
                MyBase.Tables.Add(New HAMLOGDataTable(ds.Tables("HAMLOG")))
            End If
            If (Not (ds.Tables("HAMXC")) Is Nothing) Then
                MyBase.Tables.Add(New HAMXCDataTable(ds.Tables("HAMXC")))
            End If
            If (Not (ds.Tables("IOTA")) Is Nothing) Then
                MyBase.Tables.Add(New IOTADataTable(ds.Tables("IOTA")))
            End If
            If (Not (ds.Tables("Kankyou")) Is Nothing) Then
                MyBase.Tables.Add(New KankyouDataTable(ds.Tables("Kankyou")))
            End If
            If (Not (ds.Tables("NenHamCan")) Is Nothing) Then
                MyBase.Tables.Add(New NenHamCanDataTable(ds.Tables("NenHamCan")))
            End If
            If (Not (ds.Tables("pedStation")) Is Nothing) Then
                MyBase.Tables.Add(New pedStationDataTable(ds.Tables("pedStation")))
            End If
            If (Not (ds.Tables("PK_QSL")) Is Nothing) Then
                MyBase.Tables.Add(New PK_QSLDataTable(ds.Tables("PK_QSL")))
            End If
            If (Not (ds.Tables("TelNet")) Is Nothing) Then
                MyBase.Tables.Add(New TelNetDataTable(ds.Tables("TelNet")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableHAMCAN = CType(MyBase.Tables("HAMCAN"),HAMCANDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHAMCAN) Is Nothing) Then
                Me.tableHAMCAN.InitVars
            End If
        End If
        Me.tableHAMJCC = CType(MyBase.Tables("HAMJCC"),HAMJCCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHAMJCC) Is Nothing) Then
                Me.tableHAMJCC.InitVars
            End If
        End If
        Me.tableHAMLOG = CType(MyBase.Tables("HAMLOG"),HAMLOGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHAMLOG) Is Nothing) Then
                Me.tableHAMLOG.InitVars
            End If
        End If
        Me.tableHAMXC = CType(MyBase.Tables("HAMXC"),HAMXCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHAMXC) Is Nothing) Then
                Me.tableHAMXC.InitVars
            End If
        End If
        Me.tableIOTA = CType(MyBase.Tables("IOTA"),IOTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableIOTA) Is Nothing) Then
                Me.tableIOTA.InitVars
            End If
        End If
        Me.tableKankyou = CType(MyBase.Tables("Kankyou"),KankyouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKankyou) Is Nothing) Then
                Me.tableKankyou.InitVars
            End If
        End If
        Me.tableNenHamCan = CType(MyBase.Tables("NenHamCan"),NenHamCanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNenHamCan) Is Nothing) Then
                Me.tableNenHamCan.InitVars
            End If
        End If
        Me.tablepedStation = CType(MyBase.Tables("pedStation"),pedStationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepedStation) Is Nothing) Then
                Me.tablepedStation.InitVars
            End If
        End If
        Me.tablePK_QSL = CType(MyBase.Tables("PK_QSL"),PK_QSLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePK_QSL) Is Nothing) Then
                Me.tablePK_QSL.InitVars
            End If
        End If
        Me.tableTelNet = CType(MyBase.Tables("TelNet"),TelNetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelNet) Is Nothing) Then
                Me.tableTelNet.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "JALVOLINDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/JALVOLINDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableHAMCAN = New HAMCANDataTable()
        MyBase.Tables.Add(Me.tableHAMCAN)
        Me.tableHAMJCC = New HAMJCCDataTable()
        MyBase.Tables.Add(Me.tableHAMJCC)
        Me.tableHAMLOG = New HAMLOGDataTable()
        MyBase.Tables.Add(Me.tableHAMLOG)
        Me.tableHAMXC = New HAMXCDataTable()
        MyBase.Tables.Add(Me.tableHAMXC)
        Me.tableIOTA = New IOTADataTable()
        MyBase.Tables.Add(Me.tableIOTA)
        Me.tableKankyou = New KankyouDataTable()
        MyBase.Tables.Add(Me.tableKankyou)
        Me.tableNenHamCan = New NenHamCanDataTable()
        MyBase.Tables.Add(Me.tableNenHamCan)
        Me.tablepedStation = New pedStationDataTable()
        MyBase.Tables.Add(Me.tablepedStation)
        Me.tablePK_QSL = New PK_QSLDataTable()
        MyBase.Tables.Add(Me.tablePK_QSL)
        Me.tableTelNet = New TelNetDataTable()
        MyBase.Tables.Add(Me.tableTelNet)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeHAMCAN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeHAMJCC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeHAMLOG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeHAMXC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIOTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKankyou() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNenHamCan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepedStation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePK_QSL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTelNet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As JALVOLINDataSet = New JALVOLINDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class HAMCANDataTable
        Inherits Global.System.Data.TypedTableBase(Of HAMCANRow)
        
        Private columnPRE As Global.System.Data.DataColumn
        
        Private columnDXCCno As Global.System.Data.DataColumn
        
        Private columnZONE As Global.System.Data.DataColumn
        
        Private columnCAN As Global.System.Data.DataColumn
        
        Private columnGL As Global.System.Data.DataColumn
        
        Private columnT_RAG As Global.System.Data.DataColumn
        
        Private columnKM As Global.System.Data.DataColumn
        
        Private columnBeam As Global.System.Data.DataColumn
        
        Private columnLP As Global.System.Data.DataColumn
        
        Private columnMIX As Global.System.Data.DataColumn
        
        Private columnSSB As Global.System.Data.DataColumn
        
        Private columnCW As Global.System.Data.DataColumn
        
        Private columnRTTY As Global.System.Data.DataColumn
        
        Private columnSATE As Global.System.Data.DataColumn
        
        Private columnF160 As Global.System.Data.DataColumn
        
        Private columnF80 As Global.System.Data.DataColumn
        
        Private columnF40 As Global.System.Data.DataColumn
        
        Private columnF30 As Global.System.Data.DataColumn
        
        Private columnF20 As Global.System.Data.DataColumn
        
        Private columnF17 As Global.System.Data.DataColumn
        
        Private columnF15 As Global.System.Data.DataColumn
        
        Private columnF12 As Global.System.Data.DataColumn
        
        Private columnF10 As Global.System.Data.DataColumn
        
        Private columnF06 As Global.System.Data.DataColumn
        
        Private columnF02 As Global.System.Data.DataColumn
        
        Private columnC_19 As Global.System.Data.DataColumn
        
        Private columnR_19 As Global.System.Data.DataColumn
        
        Private columnC_80 As Global.System.Data.DataColumn
        
        Private columnS_80 As Global.System.Data.DataColumn
        
        Private columnR_80 As Global.System.Data.DataColumn
        
        Private columnC_40 As Global.System.Data.DataColumn
        
        Private columnS_40 As Global.System.Data.DataColumn
        
        Private columnR_40 As Global.System.Data.DataColumn
        
        Private columnC_30 As Global.System.Data.DataColumn
        
        Private columnR_30 As Global.System.Data.DataColumn
        
        Private columnC_20 As Global.System.Data.DataColumn
        
        Private columnS_20 As Global.System.Data.DataColumn
        
        Private columnR_20 As Global.System.Data.DataColumn
        
        Private columnC_17 As Global.System.Data.DataColumn
        
        Private columnS_17 As Global.System.Data.DataColumn
        
        Private columnR_17 As Global.System.Data.DataColumn
        
        Private columnC_15 As Global.System.Data.DataColumn
        
        Private columnS_15 As Global.System.Data.DataColumn
        
        Private columnR_15 As Global.System.Data.DataColumn
        
        Private columnC_12 As Global.System.Data.DataColumn
        
        Private columnS_12 As Global.System.Data.DataColumn
        
        Private columnR_12 As Global.System.Data.DataColumn
        
        Private columnC_10 As Global.System.Data.DataColumn
        
        Private columnS_10 As Global.System.Data.DataColumn
        
        Private columnR_10 As Global.System.Data.DataColumn
        
        Private columnF_10 As Global.System.Data.DataColumn
        
        Private columnC_06 As Global.System.Data.DataColumn
        
        Private columnS_06 As Global.System.Data.DataColumn
        
        Private columnR_06 As Global.System.Data.DataColumn
        
        Private columnF_06 As Global.System.Data.DataColumn
        
        Private columnSA_02 As Global.System.Data.DataColumn
        
        Private columnPoto As Global.System.Data.DataColumn
        
        Private columnYOBI As Global.System.Data.DataColumn
        
        Private columnMEMO1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HAMCAN"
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
        Public ReadOnly Property PREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMCANRowChanging As HAMCANRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMCANRowChanged As HAMCANRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMCANRowDeleting As HAMCANRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event HAMCANRowDeleted As HAMCANRowChangeEventHandler
        
    End Class
    
End Class
