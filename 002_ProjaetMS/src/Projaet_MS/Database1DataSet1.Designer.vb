Option Strict Off
Option Explicit On

Namespace Projaet_MS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database1DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableCOMPANY As COMPANYDataTable
    
    Private tableEMPLOYEE As EMPLOYEEDataTable
    
    Private tableMEMBER As MEMBERDataTable
    
    Private tableOder_Detail As Oder_DetailDataTable
    
    Private tableOder_H As Oder_HDataTable
    
    Private tablePRODUCTS As PRODUCTSDataTable
    
    Private tableReCeive As ReCeiveDataTable
    
    Private tableReceive_Detail As Receive_DetailDataTable
    
    Private tableRunDoc As RunDocDataTable
    
    Private tableSale_Detail As Sale_DetailDataTable
    
    Private tableSale_H As Sale_HDataTable
    
    Private tableSHARE As SHAREDataTable
    
    Private tableTYPE As TYPEDataTable
    
    Private tableUnit As UnitDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New COMPANYDataTable(ds.Tables("COMPANY")))
            End If
            If (Not (ds.Tables("EMPLOYEE")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLOYEEDataTable(ds.Tables("EMPLOYEE")))
            End If
            If (Not (ds.Tables("MEMBER")) Is Nothing) Then
                MyBase.Tables.Add(New MEMBERDataTable(ds.Tables("MEMBER")))
            End If
            If (Not (ds.Tables("Oder_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Oder_DetailDataTable(ds.Tables("Oder_Detail")))
            End If
            If (Not (ds.Tables("Oder_H")) Is Nothing) Then
                MyBase.Tables.Add(New Oder_HDataTable(ds.Tables("Oder_H")))
            End If
            If (Not (ds.Tables("PRODUCTS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUCTSDataTable(ds.Tables("PRODUCTS")))
            End If
            If (Not (ds.Tables("ReCeive")) Is Nothing) Then
                MyBase.Tables.Add(New ReCeiveDataTable(ds.Tables("ReCeive")))
            End If
            If (Not (ds.Tables("Receive_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Receive_DetailDataTable(ds.Tables("Receive_Detail")))
            End If
            If (Not (ds.Tables("RunDoc")) Is Nothing) Then
                MyBase.Tables.Add(New RunDocDataTable(ds.Tables("RunDoc")))
            End If
            If (Not (ds.Tables("Sale_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_DetailDataTable(ds.Tables("Sale_Detail")))
            End If
            If (Not (ds.Tables("Sale_H")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_HDataTable(ds.Tables("Sale_H")))
            End If
            If (Not (ds.Tables("SHARE")) Is Nothing) Then
                MyBase.Tables.Add(New SHAREDataTable(ds.Tables("SHARE")))
            End If
            If (Not (ds.Tables("TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TYPEDataTable(ds.Tables("TYPE")))
            End If
            If (Not (ds.Tables("Unit")) Is Nothing) Then
                MyBase.Tables.Add(New UnitDataTable(ds.Tables("Unit")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COMPANY() As COMPANYDataTable
        Get
            Return Me.tableCOMPANY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMPLOYEE() As EMPLOYEEDataTable
        Get
            Return Me.tableEMPLOYEE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MEMBER() As MEMBERDataTable
        Get
            Return Me.tableMEMBER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Oder_Detail() As Oder_DetailDataTable
        Get
            Return Me.tableOder_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Oder_H() As Oder_HDataTable
        Get
            Return Me.tableOder_H
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRODUCTS() As PRODUCTSDataTable
        Get
            Return Me.tablePRODUCTS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReCeive() As ReCeiveDataTable
        Get
            Return Me.tableReCeive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Receive_Detail() As Receive_DetailDataTable
        Get
            Return Me.tableReceive_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RunDoc() As RunDocDataTable
        Get
            Return Me.tableRunDoc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sale_Detail() As Sale_DetailDataTable
        Get
            Return Me.tableSale_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sale_H() As Sale_HDataTable
        Get
            Return Me.tableSale_H
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHARE() As SHAREDataTable
        Get
            Return Me.tableSHARE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TYPE() As TYPEDataTable
        Get
            Return Me.tableTYPE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Unit() As UnitDataTable
        Get
            Return Me.tableUnit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Database1DataSet1 = CType(MyBase.Clone,Database1DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New COMPANYDataTable(ds.Tables("COMPANY")))
            End If
            If (Not (ds.Tables("EMPLOYEE")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLOYEEDataTable(ds.Tables("EMPLOYEE")))
            End If
            If (Not (ds.Tables("MEMBER")) Is Nothing) Then
                MyBase.Tables.Add(New MEMBERDataTable(ds.Tables("MEMBER")))
            End If
            If (Not (ds.Tables("Oder_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Oder_DetailDataTable(ds.Tables("Oder_Detail")))
            End If
            If (Not (ds.Tables("Oder_H")) Is Nothing) Then
                MyBase.Tables.Add(New Oder_HDataTable(ds.Tables("Oder_H")))
            End If
            If (Not (ds.Tables("PRODUCTS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUCTSDataTable(ds.Tables("PRODUCTS")))
            End If
            If (Not (ds.Tables("ReCeive")) Is Nothing) Then
                MyBase.Tables.Add(New ReCeiveDataTable(ds.Tables("ReCeive")))
            End If
            If (Not (ds.Tables("Receive_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Receive_DetailDataTable(ds.Tables("Receive_Detail")))
            End If
            If (Not (ds.Tables("RunDoc")) Is Nothing) Then
                MyBase.Tables.Add(New RunDocDataTable(ds.Tables("RunDoc")))
            End If
            If (Not (ds.Tables("Sale_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_DetailDataTable(ds.Tables("Sale_Detail")))
            End If
            If (Not (ds.Tables("Sale_H")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_HDataTable(ds.Tables("Sale_H")))
            End If
            If (Not (ds.Tables("SHARE")) Is Nothing) Then
                MyBase.Tables.Add(New SHAREDataTable(ds.Tables("SHARE")))
            End If
            If (Not (ds.Tables("TYPE")) Is Nothing) Then
                MyBase.Tables.Add(New TYPEDataTable(ds.Tables("TYPE")))
            End If
            If (Not (ds.Tables("Unit")) Is Nothing) Then
                MyBase.Tables.Add(New UnitDataTable(ds.Tables("Unit")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCOMPANY = CType(MyBase.Tables("COMPANY"),COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMPANY) Is Nothing) Then
                Me.tableCOMPANY.InitVars
            End If
        End If
        Me.tableEMPLOYEE = CType(MyBase.Tables("EMPLOYEE"),EMPLOYEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMPLOYEE) Is Nothing) Then
                Me.tableEMPLOYEE.InitVars
            End If
        End If
        Me.tableMEMBER = CType(MyBase.Tables("MEMBER"),MEMBERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMEMBER) Is Nothing) Then
                Me.tableMEMBER.InitVars
            End If
        End If
        Me.tableOder_Detail = CType(MyBase.Tables("Oder_Detail"),Oder_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOder_Detail) Is Nothing) Then
                Me.tableOder_Detail.InitVars
            End If
        End If
        Me.tableOder_H = CType(MyBase.Tables("Oder_H"),Oder_HDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOder_H) Is Nothing) Then
                Me.tableOder_H.InitVars
            End If
        End If
        Me.tablePRODUCTS = CType(MyBase.Tables("PRODUCTS"),PRODUCTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUCTS) Is Nothing) Then
                Me.tablePRODUCTS.InitVars
            End If
        End If
        Me.tableReCeive = CType(MyBase.Tables("ReCeive"),ReCeiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReCeive) Is Nothing) Then
                Me.tableReCeive.InitVars
            End If
        End If
        Me.tableReceive_Detail = CType(MyBase.Tables("Receive_Detail"),Receive_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceive_Detail) Is Nothing) Then
                Me.tableReceive_Detail.InitVars
            End If
        End If
        Me.tableRunDoc = CType(MyBase.Tables("RunDoc"),RunDocDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRunDoc) Is Nothing) Then
                Me.tableRunDoc.InitVars
            End If
        End If
        Me.tableSale_Detail = CType(MyBase.Tables("Sale_Detail"),Sale_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSale_Detail) Is Nothing) Then
                Me.tableSale_Detail.InitVars
            End If
        End If
        Me.tableSale_H = CType(MyBase.Tables("Sale_H"),Sale_HDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSale_H) Is Nothing) Then
                Me.tableSale_H.InitVars
            End If
        End If
        Me.tableSHARE = CType(MyBase.Tables("SHARE"),SHAREDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHARE) Is Nothing) Then
                Me.tableSHARE.InitVars
            End If
        End If
        Me.tableTYPE = CType(MyBase.Tables("TYPE"),TYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTYPE) Is Nothing) Then
                Me.tableTYPE.InitVars
            End If
        End If
        Me.tableUnit = CType(MyBase.Tables("Unit"),UnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnit) Is Nothing) Then
                Me.tableUnit.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Database1DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database1DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCOMPANY = New COMPANYDataTable()
        MyBase.Tables.Add(Me.tableCOMPANY)
        Me.tableEMPLOYEE = New EMPLOYEEDataTable()
        MyBase.Tables.Add(Me.tableEMPLOYEE)
        Me.tableMEMBER = New MEMBERDataTable()
        MyBase.Tables.Add(Me.tableMEMBER)
        Me.tableOder_Detail = New Oder_DetailDataTable()
        MyBase.Tables.Add(Me.tableOder_Detail)
        Me.tableOder_H = New Oder_HDataTable()
        MyBase.Tables.Add(Me.tableOder_H)
        Me.tablePRODUCTS = New PRODUCTSDataTable()
        MyBase.Tables.Add(Me.tablePRODUCTS)
        Me.tableReCeive = New ReCeiveDataTable()
        MyBase.Tables.Add(Me.tableReCeive)
        Me.tableReceive_Detail = New Receive_DetailDataTable()
        MyBase.Tables.Add(Me.tableReceive_Detail)
        Me.tableRunDoc = New RunDocDataTable()
        MyBase.Tables.Add(Me.tableRunDoc)
        Me.tableSale_Detail = New Sale_DetailDataTable()
        MyBase.Tables.Add(Me.tableSale_Detail)
        Me.tableSale_H = New Sale_HDataTable()
        MyBase.Tables.Add(Me.tableSale_H)
        Me.tableSHARE = New SHAREDataTable()
        MyBase.Tables.Add(Me.tableSHARE)
        Me.tableTYPE = New TYPEDataTable()
        MyBase.Tables.Add(Me.tableTYPE)
        Me.tableUnit = New UnitDataTable()
        MyBase.Tables.Add(Me.tableUnit)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCOMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEMPLOYEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMEMBER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOder_Detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOder_H() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePRODUCTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReCeive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReceive_Detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRunDoc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSale_Detail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSale_H() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSHARE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class

End Namespace
