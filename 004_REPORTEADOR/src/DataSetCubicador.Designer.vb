Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetCubicador"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSetCubicador
    Inherits Global.System.Data.DataSet
    
    Private tableFORMULAS As FORMULASDataTable
    
    Private tableESCENARIO As ESCENARIODataTable
    
    Private tableCONFIGURACION As CONFIGURACIONDataTable
    
    Private tableENTIDADES As ENTIDADESDataTable
    
    Private tablePARGENSIS As PARGENSISDataTable
    
    Private tablePLANOS As PLANOSDataTable
    
    Private tableArbolBiblioteca As ArbolBibliotecaDataTable
    
    Private tableCONENENT As CONENENTDataTable
    
    Private tableGENERADOREx As GENERADORExDataTable
    
    Private tableCONENESC As CONENESCDataTable
    
    Private tableCATALOGOS As CATALOGOSDataTable
    
    Private tableGPOCON As GPOCONDataTable
    
    Private tableGRUPOS As GRUPOSDataTable
    
    Private tableVINCULOS As VINCULOSDataTable
    
    Private tableENTENESC As ENTENESCDataTable
    
    Private tableGENERADOR As GENERADORDataTable
    
    Private relationRelacionArbolBibliotca1 As Global.System.Data.DataRelation
    
    Private relationGENERADOR_ENTIDADES As Global.System.Data.DataRelation
    
    Private relationGENERADOR_CONENENT As Global.System.Data.DataRelation
    
    Private relationCONENENT_FORMULAS As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("FORMULAS")) Is Nothing) Then
                MyBase.Tables.Add(New FORMULASDataTable(ds.Tables("FORMULAS")))
            End If
            If (Not (ds.Tables("ESCENARIO")) Is Nothing) Then
                MyBase.Tables.Add(New ESCENARIODataTable(ds.Tables("ESCENARIO")))
            End If
            If (Not (ds.Tables("CONFIGURACION")) Is Nothing) Then
                MyBase.Tables.Add(New CONFIGURACIONDataTable(ds.Tables("CONFIGURACION")))
            End If
            If (Not (ds.Tables("ENTIDADES")) Is Nothing) Then
                MyBase.Tables.Add(New ENTIDADESDataTable(ds.Tables("ENTIDADES")))
            End If
            If (Not (ds.Tables("PARGENSIS")) Is Nothing) Then
                MyBase.Tables.Add(New PARGENSISDataTable(ds.Tables("PARGENSIS")))
            End If
            If (Not (ds.Tables("PLANOS")) Is Nothing) Then
                MyBase.Tables.Add(New PLANOSDataTable(ds.Tables("PLANOS")))
            End If
            If (Not (ds.Tables("ArbolBiblioteca")) Is Nothing) Then
                MyBase.Tables.Add(New ArbolBibliotecaDataTable(ds.Tables("ArbolBiblioteca")))
            End If
            If (Not (ds.Tables("CONENENT")) Is Nothing) Then
                MyBase.Tables.Add(New CONENENTDataTable(ds.Tables("CONENENT")))
            End If
            If (Not (ds.Tables("GENERADOREx")) Is Nothing) Then
                MyBase.Tables.Add(New GENERADORExDataTable(ds.Tables("GENERADOREx")))
            End If
            If (Not (ds.Tables("CONENESC")) Is Nothing) Then
                MyBase.Tables.Add(New CONENESCDataTable(ds.Tables("CONENESC")))
            End If
            If (Not (ds.Tables("CATALOGOS")) Is Nothing) Then
                MyBase.Tables.Add(New CATALOGOSDataTable(ds.Tables("CATALOGOS")))
            End If
            If (Not (ds.Tables("GPOCON")) Is Nothing) Then
                MyBase.Tables.Add(New GPOCONDataTable(ds.Tables("GPOCON")))
            End If
            If (Not (ds.Tables("GRUPOS")) Is Nothing) Then
                MyBase.Tables.Add(New GRUPOSDataTable(ds.Tables("GRUPOS")))
            End If
            If (Not (ds.Tables("VINCULOS")) Is Nothing) Then
                MyBase.Tables.Add(New VINCULOSDataTable(ds.Tables("VINCULOS")))
            End If
            If (Not (ds.Tables("ENTENESC")) Is Nothing) Then
                MyBase.Tables.Add(New ENTENESCDataTable(ds.Tables("ENTENESC")))
            End If
            If (Not (ds.Tables("GENERADOR")) Is Nothing) Then
                MyBase.Tables.Add(New GENERADORDataTable(ds.Tables("GENERADOR")))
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
    Public ReadOnly Property FORMULAS() As FORMULASDataTable
        Get
            Return Me.tableFORMULAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ESCENARIO() As ESCENARIODataTable
        Get
            Return Me.tableESCENARIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONFIGURACION() As CONFIGURACIONDataTable
        Get
            Return Me.tableCONFIGURACION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENTIDADES() As ENTIDADESDataTable
        Get
            Return Me.tableENTIDADES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARGENSIS() As PARGENSISDataTable
        Get
            Return Me.tablePARGENSIS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PLANOS() As PLANOSDataTable
        Get
            Return Me.tablePLANOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArbolBiblioteca() As ArbolBibliotecaDataTable
        Get
            Return Me.tableArbolBiblioteca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONENENT() As CONENENTDataTable
        Get
            Return Me.tableCONENENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GENERADOREx() As GENERADORExDataTable
        Get
            Return Me.tableGENERADOREx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONENESC() As CONENESCDataTable
        Get
            Return Me.tableCONENESC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CATALOGOS() As CATALOGOSDataTable
        Get
            Return Me.tableCATALOGOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GPOCON() As GPOCONDataTable
        Get
            Return Me.tableGPOCON
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GRUPOS() As GRUPOSDataTable
        Get
            Return Me.tableGRUPOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VINCULOS() As VINCULOSDataTable
        Get
            Return Me.tableVINCULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENTENESC() As ENTENESCDataTable
        Get
            Return Me.tableENTENESC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GENERADOR() As GENERADORDataTable
        Get
            Return Me.tableGENERADOR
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
        Dim cln As DataSetCubicador = CType(MyBase.Clone,DataSetCubicador)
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
            If (Not (ds.Tables("FORMULAS")) Is Nothing) Then
                MyBase.Tables.Add(New FORMULASDataTable(ds.Tables("FORMULAS")))
            End If
            If (Not (ds.Tables("ESCENARIO")) Is Nothing) Then
                MyBase.Tables.Add(New ESCENARIODataTable(ds.Tables("ESCENARIO")))
            End If
            If (Not (ds.Tables("CONFIGURACION")) Is Nothing) Then
                MyBase.Tables.Add(New CONFIGURACIONDataTable(ds.Tables("CONFIGURACION")))
            End If
            If (Not (ds.Tables("ENTIDADES")) Is Nothing) Then
                MyBase.Tables.Add(New ENTIDADESDataTable(ds.Tables("ENTIDADES")))
            End If
            If (Not (ds.Tables("PARGENSIS")) Is Nothing) Then
                MyBase.Tables.Add(New PARGENSISDataTable(ds.Tables("PARGENSIS")))
            End If
            If (Not (ds.Tables("PLANOS")) Is Nothing) Then
                MyBase.Tables.Add(New PLANOSDataTable(ds.Tables("PLANOS")))
            End If
            If (Not (ds.Tables("ArbolBiblioteca")) Is Nothing) Then
                MyBase.Tables.Add(New ArbolBibliotecaDataTable(ds.Tables("ArbolBiblioteca")))
            End If
            If (Not (ds.Tables("CONENENT")) Is Nothing) Then
                MyBase.Tables.Add(New CONENENTDataTable(ds.Tables("CONENENT")))
            End If
            If (Not (ds.Tables("GENERADOREx")) Is Nothing) Then
                MyBase.Tables.Add(New GENERADORExDataTable(ds.Tables("GENERADOREx")))
            End If
            If (Not (ds.Tables("CONENESC")) Is Nothing) Then
                MyBase.Tables.Add(New CONENESCDataTable(ds.Tables("CONENESC")))
            End If
            If (Not (ds.Tables("CATALOGOS")) Is Nothing) Then
                MyBase.Tables.Add(New CATALOGOSDataTable(ds.Tables("CATALOGOS")))
            End If
            If (Not (ds.Tables("GPOCON")) Is Nothing) Then
                MyBase.Tables.Add(New GPOCONDataTable(ds.Tables("GPOCON")))
            End If
            If (Not (ds.Tables("GRUPOS")) Is Nothing) Then
                MyBase.Tables.Add(New GRUPOSDataTable(ds.Tables("GRUPOS")))
            End If
            If (Not (ds.Tables("VINCULOS")) Is Nothing) Then
                MyBase.Tables.Add(New VINCULOSDataTable(ds.Tables("VINCULOS")))
            End If
            If (Not (ds.Tables("ENTENESC")) Is Nothing) Then
                MyBase.Tables.Add(New ENTENESCDataTable(ds.Tables("ENTENESC")))
            End If
            If (Not (ds.Tables("GENERADOR")) Is Nothing) Then
                MyBase.Tables.Add(New GENERADORDataTable(ds.Tables("GENERADOR")))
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
        Me.tableFORMULAS = CType(MyBase.Tables("FORMULAS"),FORMULASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORMULAS) Is Nothing) Then
                Me.tableFORMULAS.InitVars
            End If
        End If
        Me.tableESCENARIO = CType(MyBase.Tables("ESCENARIO"),ESCENARIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableESCENARIO) Is Nothing) Then
                Me.tableESCENARIO.InitVars
            End If
        End If
        Me.tableCONFIGURACION = CType(MyBase.Tables("CONFIGURACION"),CONFIGURACIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONFIGURACION) Is Nothing) Then
                Me.tableCONFIGURACION.InitVars
            End If
        End If
        Me.tableENTIDADES = CType(MyBase.Tables("ENTIDADES"),ENTIDADESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENTIDADES) Is Nothing) Then
                Me.tableENTIDADES.InitVars
            End If
        End If
        Me.tablePARGENSIS = CType(MyBase.Tables("PARGENSIS"),PARGENSISDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARGENSIS) Is Nothing) Then
                Me.tablePARGENSIS.InitVars
            End If
        End If
        Me.tablePLANOS = CType(MyBase.Tables("PLANOS"),PLANOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePLANOS) Is Nothing) Then
                Me.tablePLANOS.InitVars
            End If
        End If
        Me.tableArbolBiblioteca = CType(MyBase.Tables("ArbolBiblioteca"),ArbolBibliotecaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArbolBiblioteca) Is Nothing) Then
                Me.tableArbolBiblioteca.InitVars
            End If
        End If
        Me.tableCONENENT = CType(MyBase.Tables("CONENENT"),CONENENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONENENT) Is Nothing) Then
                Me.tableCONENENT.InitVars
            End If
        End If
        Me.tableGENERADOREx = CType(MyBase.Tables("GENERADOREx"),GENERADORExDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGENERADOREx) Is Nothing) Then
                Me.tableGENERADOREx.InitVars
            End If
        End If
        Me.tableCONENESC = CType(MyBase.Tables("CONENESC"),CONENESCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONENESC) Is Nothing) Then
                Me.tableCONENESC.InitVars
            End If
        End If
        Me.tableCATALOGOS = CType(MyBase.Tables("CATALOGOS"),CATALOGOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCATALOGOS) Is Nothing) Then
                Me.tableCATALOGOS.InitVars
            End If
        End If
        Me.tableGPOCON = CType(MyBase.Tables("GPOCON"),GPOCONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGPOCON) Is Nothing) Then
                Me.tableGPOCON.InitVars
            End If
        End If
        Me.tableGRUPOS = CType(MyBase.Tables("GRUPOS"),GRUPOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGRUPOS) Is Nothing) Then
                Me.tableGRUPOS.InitVars
            End If
        End If
        Me.tableVINCULOS = CType(MyBase.Tables("VINCULOS"),VINCULOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVINCULOS) Is Nothing) Then
                Me.tableVINCULOS.InitVars
            End If
        End If
        Me.tableENTENESC = CType(MyBase.Tables("ENTENESC"),ENTENESCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENTENESC) Is Nothing) Then
                Me.tableENTENESC.InitVars
            End If
        End If
        Me.tableGENERADOR = CType(MyBase.Tables("GENERADOR"),GENERADORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGENERADOR) Is Nothing) Then
                Me.tableGENERADOR.InitVars
            End If
        End If
        Me.relationRelacionArbolBibliotca1 = Me.Relations("RelacionArbolBibliotca1")
        Me.relationGENERADOR_ENTIDADES = Me.Relations("GENERADOR_ENTIDADES")
        Me.relationGENERADOR_CONENENT = Me.Relations("GENERADOR_CONENENT")
        Me.relationCONENENT_FORMULAS = Me.Relations("CONENENT_FORMULAS")
    End Sub
    
End Class
