Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableANA_BLOCCO = CType(MyBase.Tables("ANA_BLOCCO"),ANA_BLOCCODataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_BLOCCO) Is Nothing) Then
                Me.tableANA_BLOCCO.InitVars
            End If
        End If
        Me.tableANA_DB = CType(MyBase.Tables("ANA_DB"),ANA_DBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_DB) Is Nothing) Then
                Me.tableANA_DB.InitVars
            End If
        End If
        Me.tableANA_ELEMENTS = CType(MyBase.Tables("ANA_ELEMENTS"),ANA_ELEMENTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_ELEMENTS) Is Nothing) Then
                Me.tableANA_ELEMENTS.InitVars
            End If
        End If
        Me.tableANA_IO = CType(MyBase.Tables("ANA_IO"),ANA_IODataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_IO) Is Nothing) Then
                Me.tableANA_IO.InitVars
            End If
        End If
        Me.tableANA_LINK = CType(MyBase.Tables("ANA_LINK"),ANA_LINKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_LINK) Is Nothing) Then
                Me.tableANA_LINK.InitVars
            End If
        End If
        Me.tableANA_PACK = CType(MyBase.Tables("ANA_PACK"),ANA_PACKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_PACK) Is Nothing) Then
                Me.tableANA_PACK.InitVars
            End If
        End If
        Me.tableANA_PROJECT = CType(MyBase.Tables("ANA_PROJECT"),ANA_PROJECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_PROJECT) Is Nothing) Then
                Me.tableANA_PROJECT.InitVars
            End If
        End If
        Me.tableTIS_CONFIG_PANELS = CType(MyBase.Tables("TIS_CONFIG_PANELS"),TIS_CONFIG_PANELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_CONFIG_PANELS) Is Nothing) Then
                Me.tableTIS_CONFIG_PANELS.InitVars
            End If
        End If
        Me.tableTIS_CONFIG_PROJECT = CType(MyBase.Tables("TIS_CONFIG_PROJECT"),TIS_CONFIG_PROJECTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_CONFIG_PROJECT) Is Nothing) Then
                Me.tableTIS_CONFIG_PROJECT.InitVars
            End If
        End If
        Me.tableTIS_GE_LEGEND_DATI = CType(MyBase.Tables("TIS_GE_LEGEND_DATI"),TIS_GE_LEGEND_DATIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_GE_LEGEND_DATI) Is Nothing) Then
                Me.tableTIS_GE_LEGEND_DATI.InitVars
            End If
        End If
        Me.tableTIS_GROUP = CType(MyBase.Tables("TIS_GROUP"),TIS_GROUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_GROUP) Is Nothing) Then
                Me.tableTIS_GROUP.InitVars
            End If
        End If
        Me.tableTIS_PRODUCT_LEGEND_DATI = CType(MyBase.Tables("TIS_PRODUCT_LEGEND_DATI"),TIS_PRODUCT_LEGEND_DATIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_PRODUCT_LEGEND_DATI) Is Nothing) Then
                Me.tableTIS_PRODUCT_LEGEND_DATI.InitVars
            End If
        End If
        Me.tableTIS_TRF_LEGEND_DATI = CType(MyBase.Tables("TIS_TRF_LEGEND_DATI"),TIS_TRF_LEGEND_DATIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_TRF_LEGEND_DATI) Is Nothing) Then
                Me.tableTIS_TRF_LEGEND_DATI.InitVars
            End If
        End If
        Me.tableTIS_TRF_LEGEND_DATI_BT = CType(MyBase.Tables("TIS_TRF_LEGEND_DATI_BT"),TIS_TRF_LEGEND_DATI_BTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_TRF_LEGEND_DATI_BT) Is Nothing) Then
                Me.tableTIS_TRF_LEGEND_DATI_BT.InitVars
            End If
        End If
        Me.tableTIS_UPS_LEGEND_DATI = CType(MyBase.Tables("TIS_UPS_LEGEND_DATI"),TIS_UPS_LEGEND_DATIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_UPS_LEGEND_DATI) Is Nothing) Then
                Me.tableTIS_UPS_LEGEND_DATI.InitVars
            End If
        End If
        Me.tableTIS_VERSIONE = CType(MyBase.Tables("TIS_VERSIONE"),TIS_VERSIONEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_VERSIONE) Is Nothing) Then
                Me.tableTIS_VERSIONE.InitVars
            End If
        End If
        Me.tableTIS_WH_LEGEND_DATI = CType(MyBase.Tables("TIS_WH_LEGEND_DATI"),TIS_WH_LEGEND_DATIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_WH_LEGEND_DATI) Is Nothing) Then
                Me.tableTIS_WH_LEGEND_DATI.InitVars
            End If
        End If
        Me.tableMODALITA_ACCESSORI = CType(MyBase.Tables("MODALITA_ACCESSORI"),MODALITA_ACCESSORIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMODALITA_ACCESSORI) Is Nothing) Then
                Me.tableMODALITA_ACCESSORI.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        MyBase.DataSetName = "PRJGalsarelDataSet"
        MyBase.Prefix = ""
        MyBase.Namespace = "http://tempuri.org/PRJGalsarelDataSet.xsd"
        MyBase.EnforceConstraints = true
        MyBase.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableANA_BLOCCO = New ANA_BLOCCODataTable()
        MyBase.Tables.Add(Me.tableANA_BLOCCO)
        Me.tableANA_DB = New ANA_DBDataTable()
        MyBase.Tables.Add(Me.tableANA_DB)
        Me.tableANA_ELEMENTS = New ANA_ELEMENTSDataTable()
        MyBase.Tables.Add(Me.tableANA_ELEMENTS)
        Me.tableANA_IO = New ANA_IODataTable()
        MyBase.Tables.Add(Me.tableANA_IO)
        Me.tableANA_LINK = New ANA_LINKDataTable()
        MyBase.Tables.Add(Me.tableANA_LINK)
        Me.tableANA_PACK = New ANA_PACKDataTable()
        MyBase.Tables.Add(Me.tableANA_PACK)
        Me.tableANA_PROJECT = New ANA_PROJECTDataTable()
        MyBase.Tables.Add(Me.tableANA_PROJECT)
        Me.tableTIS_CONFIG_PANELS = New TIS_CONFIG_PANELSDataTable()
        MyBase.Tables.Add(Me.tableTIS_CONFIG_PANELS)
        Me.tableTIS_CONFIG_PROJECT = New TIS_CONFIG_PROJECTDataTable()
        MyBase.Tables.Add(Me.tableTIS_CONFIG_PROJECT)
        Me.tableTIS_GE_LEGEND_DATI = New TIS_GE_LEGEND_DATIDataTable()
        MyBase.Tables.Add(Me.tableTIS_GE_LEGEND_DATI)
        Me.tableTIS_GROUP = New TIS_GROUPDataTable()
        MyBase.Tables.Add(Me.tableTIS_GROUP)
        Me.tableTIS_PRODUCT_LEGEND_DATI = New TIS_PRODUCT_LEGEND_DATIDataTable()
        MyBase.Tables.Add(Me.tableTIS_PRODUCT_LEGEND_DATI)
        Me.tableTIS_TRF_LEGEND_DATI = New TIS_TRF_LEGEND_DATIDataTable()
        MyBase.Tables.Add(Me.tableTIS_TRF_LEGEND_DATI)
        Me.tableTIS_TRF_LEGEND_DATI_BT = New TIS_TRF_LEGEND_DATI_BTDataTable()
        MyBase.Tables.Add(Me.tableTIS_TRF_LEGEND_DATI_BT)
        Me.tableTIS_UPS_LEGEND_DATI = New TIS_UPS_LEGEND_DATIDataTable()
        MyBase.Tables.Add(Me.tableTIS_UPS_LEGEND_DATI)
        Me.tableTIS_VERSIONE = New TIS_VERSIONEDataTable()
        MyBase.Tables.Add(Me.tableTIS_VERSIONE)
        Me.tableTIS_WH_LEGEND_DATI = New TIS_WH_LEGEND_DATIDataTable()
        MyBase.Tables.Add(Me.tableTIS_WH_LEGEND_DATI)
        Me.tableMODALITA_ACCESSORI = New MODALITA_ACCESSORIDataTable()
        MyBase.Tables.Add(Me.tableMODALITA_ACCESSORI)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_BLOCCO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_DB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_ELEMENTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_IO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_LINK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_PACK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_PROJECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_CONFIG_PANELS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_CONFIG_PROJECT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_GE_LEGEND_DATI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_GROUP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_PRODUCT_LEGEND_DATI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_TRF_LEGEND_DATI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_TRF_LEGEND_DATI_BT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_UPS_LEGEND_DATI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_VERSIONE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_WH_LEGEND_DATI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMODALITA_ACCESSORI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PRJGalsarelDataSet = New PRJGalsarelDataSet()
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
    Partial Public Class ANA_BLOCCODataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_BLOCCORow)
        
        Private columnId_Blocco As Global.System.Data.DataColumn
        
        Private columnId_Blocco_REF As Global.System.Data.DataColumn
        
        Private columnDescri_Blocco As Global.System.Data.DataColumn
        
        Private columnBlock_Type As Global.System.Data.DataColumn
        
        Private columnBlock_Symbol_Default As Global.System.Data.DataColumn
        
        Private columnBlock_Cancellabile As Global.System.Data.DataColumn
        
        Private columnBlock_Chiamata As Global.System.Data.DataColumn
        
        Private columnBlock_Isolante As Global.System.Data.DataColumn
        
        Private columnBlock_Bus As Global.System.Data.DataColumn
        
        Private columnBlock_Z As Global.System.Data.DataColumn
        
        Private columnBlock_N As Global.System.Data.DataColumn
        
        Private columnBlock_MF As Global.System.Data.DataColumn
        
        Private columnBlock_L As Global.System.Data.DataColumn
        
        Private columnBlock_Categoria_Posizionamento As Global.System.Data.DataColumn
        
        Private columnBlock_Max_IO_Contemporanei As Global.System.Data.DataColumn
        
        Private columnBlock_Top As Global.System.Data.DataColumn
        
        Private columnBlock_Left As Global.System.Data.DataColumn
        
        Private columnBlock_Width As Global.System.Data.DataColumn
        
        Private columnBlock_Height As Global.System.Data.DataColumn
        
        Private columnBlock_Bus_Trascinamento_REF As Global.System.Data.DataColumn
        
        Private columnBlock_Z_Trascinamento_REF As Global.System.Data.DataColumn
        
        Private columnBlock_N_Forzato__Trascinamento_REF As Global.System.Data.DataColumn
        
        Private columnBlock_MF_Posizionamento_REF As Global.System.Data.DataColumn
        
        Private columnBlock_L_Posizionamento_REF As Global.System.Data.DataColumn
        
        Private columnINSERTED As Global.System.Data.DataColumn
        
        Private columnId_WMF_Block_Default As Global.System.Data.DataColumn
        
        Private columnId_WMF_Block_Custom As Global.System.Data.DataColumn
        
        Private columnId_Pack As Global.System.Data.DataColumn
        
        Private columnCALCULATED As Global.System.Data.DataColumn
        
        Private columnBlock_Selezionabile As Global.System.Data.DataColumn
        
        Private columnID_SYMBOL As Global.System.Data.DataColumn
        
        Private columnDESCRI_GRAPHICS_SYMBOL As Global.System.Data.DataColumn
        
        Private columnCURVE As Global.System.Data.DataColumn
        
        Private columnPANEL_ID As Global.System.Data.DataColumn
        
        Private columnWMF_ACCESSORI As Global.System.Data.DataColumn
        
        Private columnART_MODIFICATO As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowChanging As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowChanged As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowDeleting As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowDeleted As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ANA_BLOCCO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_BloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Blocco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Blocco_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Blocco_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Descri_BloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescri_Blocco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Symbol_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Symbol_Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_CancellabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Cancellabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_ChiamataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Chiamata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_IsolanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Isolante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_BusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Bus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Z
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_MF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Categoria_PosizionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Categoria_Posizionamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Max_IO_ContemporaneiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Max_IO_Contemporanei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_TopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_LeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Left
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Height
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Bus_Trascinamento_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Bus_Trascinamento_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Z_Trascinamento_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Z_Trascinamento_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_N_Forzato__Trascinamento_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_N_Forzato__Trascinamento_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_MF_Posizionamento_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_MF_Posizionamento_REF
            End Get
        End Property
        
    End Class
    
End Class
