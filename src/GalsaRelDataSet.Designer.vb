Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GalsaRelDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableANA_BLOCCO As ANA_BLOCCODataTable
    
    Private tableANA_CABIN_TN As ANA_CABIN_TNDataTable
    
    Private tableANA_CABIN_TT As ANA_CABIN_TTDataTable
    
    Private tableANA_IO As ANA_IODataTable
    
    Private tableANA_PACK As ANA_PACKDataTable
    
    Private tableTIS_SEARCH As TIS_SEARCHDataTable
    
    Private tableTIS_Technical_Dati As TIS_Technical_DatiDataTable
    
    Private tableTIS_CABLES As TIS_CABLESDataTable
    
    Private tableTIS_K_Temp As TIS_K_TempDataTable
    
    Private tableTIS_KEY_GROUP As TIS_KEY_GROUPDataTable
    
    Private tableTIS_Adjusting_Magnetic As TIS_Adjusting_MagneticDataTable
    
    Private tableTIS_Technical_Dati_PI As TIS_Technical_Dati_PIDataTable
    
    Private tableTIS_BLOCCHI_AUSILIARI As TIS_BLOCCHI_AUSILIARIDataTable
    
    Private tableTIS_BLINDO_ZUCCHINI As TIS_BLINDO_ZUCCHINIDataTable
    
    Private tableTabellacorrispondenze_51_70 As Tabellacorrispondenze_51_70DataTable
    
    Private tableTIS_Search_Light As TIS_Search_LightDataTable
    
    Private relationANA_LINKANA_BLOCCO As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("ANA_BLOCCO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_BLOCCODataTable(ds.Tables("ANA_BLOCCO")))
            End If
            If (Not (ds.Tables("ANA_CABIN_TN")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_CABIN_TNDataTable(ds.Tables("ANA_CABIN_TN")))
            End If
            If (Not (ds.Tables("ANA_CABIN_TT")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_CABIN_TTDataTable(ds.Tables("ANA_CABIN_TT")))
            End If
            If (Not (ds.Tables("ANA_IO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_IODataTable(ds.Tables("ANA_IO")))
            End If
            If (Not (ds.Tables("ANA_PACK")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_PACKDataTable(ds.Tables("ANA_PACK")))
            End If
            If (Not (ds.Tables("TIS_SEARCH")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_SEARCHDataTable(ds.Tables("TIS_SEARCH")))
            End If
            If (Not (ds.Tables("TIS_Technical_Dati")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Technical_DatiDataTable(ds.Tables("TIS_Technical_Dati")))
            End If
            If (Not (ds.Tables("TIS_CABLES")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_CABLESDataTable(ds.Tables("TIS_CABLES")))
            End If
            If (Not (ds.Tables("TIS_K_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_K_TempDataTable(ds.Tables("TIS_K_Temp")))
            End If
            If (Not (ds.Tables("TIS_KEY_GROUP")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_KEY_GROUPDataTable(ds.Tables("TIS_KEY_GROUP")))
            End If
            If (Not (ds.Tables("TIS_Adjusting_Magnetic")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Adjusting_MagneticDataTable(ds.Tables("TIS_Adjusting_Magnetic")))
            End If
            If (Not (ds.Tables("TIS_Technical_Dati_PI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Technical_Dati_PIDataTable(ds.Tables("TIS_Technical_Dati_PI")))
            End If
            If (Not (ds.Tables("TIS_BLOCCHI_AUSILIARI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_BLOCCHI_AUSILIARIDataTable(ds.Tables("TIS_BLOCCHI_AUSILIARI")))
            End If
            If (Not (ds.Tables("TIS_BLINDO_ZUCCHINI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_BLINDO_ZUCCHINIDataTable(ds.Tables("TIS_BLINDO_ZUCCHINI")))
            End If
            If (Not (ds.Tables("Tabellacorrispondenze_51_70")) Is Nothing) Then
                MyBase.Tables.Add(New Tabellacorrispondenze_51_70DataTable(ds.Tables("Tabellacorrispondenze_51_70")))
            End If
            If (Not (ds.Tables("TIS_Search_Light")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Search_LightDataTable(ds.Tables("TIS_Search_Light")))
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
    Public ReadOnly Property ANA_CABIN_TN() As ANA_CABIN_TNDataTable
        Get
            Return Me.tableANA_CABIN_TN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ANA_CABIN_TT() As ANA_CABIN_TTDataTable
        Get
            Return Me.tableANA_CABIN_TT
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
    Public ReadOnly Property ANA_PACK() As ANA_PACKDataTable
        Get
            Return Me.tableANA_PACK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_SEARCH() As TIS_SEARCHDataTable
        Get
            Return Me.tableTIS_SEARCH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_Technical_Dati() As TIS_Technical_DatiDataTable
        Get
            Return Me.tableTIS_Technical_Dati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_CABLES() As TIS_CABLESDataTable
        Get
            Return Me.tableTIS_CABLES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_K_Temp() As TIS_K_TempDataTable
        Get
            Return Me.tableTIS_K_Temp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_KEY_GROUP() As TIS_KEY_GROUPDataTable
        Get
            Return Me.tableTIS_KEY_GROUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_Adjusting_Magnetic() As TIS_Adjusting_MagneticDataTable
        Get
            Return Me.tableTIS_Adjusting_Magnetic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_Technical_Dati_PI() As TIS_Technical_Dati_PIDataTable
        Get
            Return Me.tableTIS_Technical_Dati_PI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_BLOCCHI_AUSILIARI() As TIS_BLOCCHI_AUSILIARIDataTable
        Get
            Return Me.tableTIS_BLOCCHI_AUSILIARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_BLINDO_ZUCCHINI() As TIS_BLINDO_ZUCCHINIDataTable
        Get
            Return Me.tableTIS_BLINDO_ZUCCHINI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tabellacorrispondenze_51_70() As Tabellacorrispondenze_51_70DataTable
        Get
            Return Me.tableTabellacorrispondenze_51_70
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIS_Search_Light() As TIS_Search_LightDataTable
        Get
            Return Me.tableTIS_Search_Light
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
        Dim cln As GalsaRelDataSet = CType(MyBase.Clone,GalsaRelDataSet)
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
            If (Not (ds.Tables("ANA_BLOCCO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_BLOCCODataTable(ds.Tables("ANA_BLOCCO")))
            End If
            If (Not (ds.Tables("ANA_CABIN_TN")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_CABIN_TNDataTable(ds.Tables("ANA_CABIN_TN")))
            End If
            If (Not (ds.Tables("ANA_CABIN_TT")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_CABIN_TTDataTable(ds.Tables("ANA_CABIN_TT")))
            End If
            If (Not (ds.Tables("ANA_IO")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_IODataTable(ds.Tables("ANA_IO")))
            End If
            If (Not (ds.Tables("ANA_PACK")) Is Nothing) Then
                MyBase.Tables.Add(New ANA_PACKDataTable(ds.Tables("ANA_PACK")))
            End If
            If (Not (ds.Tables("TIS_SEARCH")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_SEARCHDataTable(ds.Tables("TIS_SEARCH")))
            End If
            If (Not (ds.Tables("TIS_Technical_Dati")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Technical_DatiDataTable(ds.Tables("TIS_Technical_Dati")))
            End If
            If (Not (ds.Tables("TIS_CABLES")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_CABLESDataTable(ds.Tables("TIS_CABLES")))
            End If
            If (Not (ds.Tables("TIS_K_Temp")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_K_TempDataTable(ds.Tables("TIS_K_Temp")))
            End If
            If (Not (ds.Tables("TIS_KEY_GROUP")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_KEY_GROUPDataTable(ds.Tables("TIS_KEY_GROUP")))
            End If
            If (Not (ds.Tables("TIS_Adjusting_Magnetic")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Adjusting_MagneticDataTable(ds.Tables("TIS_Adjusting_Magnetic")))
            End If
            If (Not (ds.Tables("TIS_Technical_Dati_PI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Technical_Dati_PIDataTable(ds.Tables("TIS_Technical_Dati_PI")))
            End If
            If (Not (ds.Tables("TIS_BLOCCHI_AUSILIARI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_BLOCCHI_AUSILIARIDataTable(ds.Tables("TIS_BLOCCHI_AUSILIARI")))
            End If
            If (Not (ds.Tables("TIS_BLINDO_ZUCCHINI")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_BLINDO_ZUCCHINIDataTable(ds.Tables("TIS_BLINDO_ZUCCHINI")))
            End If
            If (Not (ds.Tables("Tabellacorrispondenze_51_70")) Is Nothing) Then
                MyBase.Tables.Add(New Tabellacorrispondenze_51_70DataTable(ds.Tables("Tabellacorrispondenze_51_70")))
            End If
            If (Not (ds.Tables("TIS_Search_Light")) Is Nothing) Then
                MyBase.Tables.Add(New TIS_Search_LightDataTable(ds.Tables("TIS_Search_Light")))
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
