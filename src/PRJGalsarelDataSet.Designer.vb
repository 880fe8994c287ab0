'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PRJGalsarelDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableANA_BLOCCO As ANA_BLOCCODataTable
    
    Private tableANA_DB As ANA_DBDataTable
    
    Private tableANA_ELEMENTS As ANA_ELEMENTSDataTable
    
    Private tableANA_IO As ANA_IODataTable
    
    Private tableANA_LINK As ANA_LINKDataTable
    
    Private tableANA_PACK As ANA_PACKDataTable
    
    Private tableANA_PROJECT As ANA_PROJECTDataTable
    
    Private tableTIS_CONFIG_PANELS As TIS_CONFIG_PANELSDataTable
    
    Private tableTIS_CONFIG_PROJECT As TIS_CONFIG_PROJECTDataTable
    
    Private tableTIS_GE_LEGEND_DATI As TIS_GE_LEGEND_DATIDataTable
    
    Private tableTIS_GROUP As TIS_GROUPDataTable
    
    Private tableTIS_PRODUCT_LEGEND_DATI As TIS_PRODUCT_LEGEND_DATIDataTable
    
    Private tableTIS_TRF_LEGEND_DATI As TIS_TRF_LEGEND_DATIDataTable
    
    Private tableTIS_TRF_LEGEND_DATI_BT As TIS_TRF_LEGEND_DATI_BTDataTable
    
    Private tableTIS_UPS_LEGEND_DATI As TIS_UPS_LEGEND_DATIDataTable
    
    Private tableTIS_VERSIONE As TIS_VERSIONEDataTable
    
    Private tableTIS_WH_LEGEND_DATI As TIS_WH_LEGEND_DATIDataTable
    
    Private tableMODALITA_ACCESSORI As MODALITA_ACCESSORIDataTable
    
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
            Dim ds As Global.System.Data.DataSet = new Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ANA_BLOCCO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_BLOCCODataTable(ds.Tables("ANA_BLOCCO")))
            End If
            If (Not (ds.Tables("ANA_DB")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_DBDataTable(ds.Tables("ANA_DB")))
            End If
            If (Not (ds.Tables("ANA_ELEMENTS")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_ELEMENTSDataTable(ds.Tables("ANA_ELEMENTS")))
            End If
            If (Not (ds.Tables("ANA_IO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_IODataTable(ds.Tables("ANA_IO")))
            End If
            If (Not (ds.Tables("ANA_LINK")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_LINKDataTable(ds.Tables("ANA_LINK")))
            End If
            If (Not (ds.Tables("ANA_PACK")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_PACKDataTable(ds.Tables("ANA_PACK")))
            End If
            If (Not (ds.Tables("ANA_PROJECT")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_PROJECTDataTable(ds.Tables("ANA_PROJECT")))
            End If
            If (Not (ds.Tables("TIS_CONFIG_PANELS")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_CONFIG_PANELSDataTable(ds.Tables("TIS_CONFIG_PANELS")))
            End If
            If (Not (ds.Tables("TIS_CONFIG_PROJECT")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_CONFIG_PROJECTDataTable(ds.Tables("TIS_CONFIG_PROJECT")))
            End If
            If (Not (ds.Tables("TIS_GE_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_GE_LEGEND_DATIDataTable(ds.Tables("TIS_GE_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_GROUP")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_GROUPDataTable(ds.Tables("TIS_GROUP")))
            End If
            If (Not (ds.Tables("TIS_PRODUCT_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_PRODUCT_LEGEND_DATIDataTable(ds.Tables("TIS_PRODUCT_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_TRF_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_TRF_LEGEND_DATIDataTable(ds.Tables("TIS_TRF_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_TRF_LEGEND_DATI_BT")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_TRF_LEGEND_DATI_BTDataTable(ds.Tables("TIS_TRF_LEGEND_DATI_BT")))
            End If
            If (Not (ds.Tables("TIS_UPS_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_UPS_LEGEND_DATIDataTable(ds.Tables("TIS_UPS_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_VERSIONE")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_VERSIONEDataTable(ds.Tables("TIS_VERSIONE")))
            End If
            If (Not (ds.Tables("TIS_WH_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_WH_LEGEND_DATIDataTable(ds.Tables("TIS_WH_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("MODALITA_ACCESSORI")) Is Nothing) Then
                MyBase.Tables.Add(New MODALITA_ACCESSORIDataTable(ds.Tables("MODALITA_ACCESSORI")))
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
    Public ReadOnly Property ANA_BLOCCO() As ANA_BLOCCODataTable
        Get
            Return Me.tableANA_BLOCCO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_DB() As ANA_DBDataTable
        Get
            Return Me.tableANA_DB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_ELEMENTS() As ANA_ELEMENTSDataTable
        Get
            Return Me.tableANA_ELEMENTS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_IO() As ANA_IODataTable
        Get
            Return Me.tableANA_IO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_LINK() As ANA_LINKDataTable
        Get
            Return Me.tableANA_LINK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_PACK() As ANA_PACKDataTable
        Get
            Return Me.tableANA_PACK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_PROJECT() As ANA_PROJECTDataTable
        Get
            Return Me.tableANA_PROJECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_CONFIG_PANELS() As TIS_CONFIG_PANELSDataTable
        Get
            Return Me.tableTIS_CONFIG_PANELS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_CONFIG_PROJECT() As TIS_CONFIG_PROJECTDataTable
        Get
            Return Me.tableTIS_CONFIG_PROJECT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_GE_LEGEND_DATI() As TIS_GE_LEGEND_DATIDataTable
        Get
            Return Me.tableTIS_GE_LEGEND_DATI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_GROUP() As TIS_GROUPDataTable
        Get
            Return Me.tableTIS_GROUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_PRODUCT_LEGEND_DATI() As TIS_PRODUCT_LEGEND_DATIDataTable
        Get
            Return Me.tableTIS_PRODUCT_LEGEND_DATI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_TRF_LEGEND_DATI() As TIS_TRF_LEGEND_DATIDataTable
        Get
            Return Me.tableTIS_TRF_LEGEND_DATI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_TRF_LEGEND_DATI_BT() As TIS_TRF_LEGEND_DATI_BTDataTable
        Get
            Return Me.tableTIS_TRF_LEGEND_DATI_BT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_UPS_LEGEND_DATI() As TIS_UPS_LEGEND_DATIDataTable
        Get
            Return Me.tableTIS_UPS_LEGEND_DATI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_VERSIONE() As TIS_VERSIONEDataTable
        Get
            Return Me.tableTIS_VERSIONE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_WH_LEGEND_DATI() As TIS_WH_LEGEND_DATIDataTable
        Get
            Return Me.tableTIS_WH_LEGEND_DATI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MODALITA_ACCESSORI() As MODALITA_ACCESSORIDataTable
        Get
            Return Me.tableMODALITA_ACCESSORI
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
        Dim cln As PRJGalsarelDataSet = CType(MyBase.Clone,PRJGalsarelDataSet)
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
            Dim ds As Global.System.Data.DataSet = new Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ANA_BLOCCO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_BLOCCODataTable(ds.Tables("ANA_BLOCCO")))
            End If
            If (Not (ds.Tables("ANA_DB")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_DBDataTable(ds.Tables("ANA_DB")))
            End If
            If (Not (ds.Tables("ANA_ELEMENTS")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_ELEMENTSDataTable(ds.Tables("ANA_ELEMENTS")))
            End If
            If (Not (ds.Tables("ANA_IO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_IODataTable(ds.Tables("ANA_IO")))
            End If
            If (Not (ds.Tables("ANA_LINK")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_LINKDataTable(ds.Tables("ANA_LINK")))
            End If
            If (Not (ds.Tables("ANA_PACK")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_PACKDataTable(ds.Tables("ANA_PACK")))
            End If
            If (Not (ds.Tables("ANA_PROJECT")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_PROJECTDataTable(ds.Tables("ANA_PROJECT")))
            End If
            If (Not (ds.Tables("TIS_CONFIG_PANELS")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_CONFIG_PANELSDataTable(ds.Tables("TIS_CONFIG_PANELS")))
            End If
            If (Not (ds.Tables("TIS_CONFIG_PROJECT")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_CONFIG_PROJECTDataTable(ds.Tables("TIS_CONFIG_PROJECT")))
            End If
            If (Not (ds.Tables("TIS_GE_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_GE_LEGEND_DATIDataTable(ds.Tables("TIS_GE_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_GROUP")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_GROUPDataTable(ds.Tables("TIS_GROUP")))
            End If
            If (Not (ds.Tables("TIS_PRODUCT_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_PRODUCT_LEGEND_DATIDataTable(ds.Tables("TIS_PRODUCT_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_TRF_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_TRF_LEGEND_DATIDataTable(ds.Tables("TIS_TRF_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_TRF_LEGEND_DATI_BT")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_TRF_LEGEND_DATI_BTDataTable(ds.Tables("TIS_TRF_LEGEND_DATI_BT")))
            End If
            If (Not (ds.Tables("TIS_UPS_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_UPS_LEGEND_DATIDataTable(ds.Tables("TIS_UPS_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("TIS_VERSIONE")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_VERSIONEDataTable(ds.Tables("TIS_VERSIONE")))
            End If
            If (Not (ds.Tables("TIS_WH_LEGEND_DATI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_WH_LEGEND_DATIDataTable(ds.Tables("TIS_WH_LEGEND_DATI")))
            End If
            If (Not (ds.Tables("MODALITA_ACCESSORI")) Is Nothing) Then
                MyBase.Tables.Add(New MODALITA_ACCESSORIDataTable(ds.Tables("MODALITA_ACCESSORI")))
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
    
End Class
