Partial Public Class GalsaRelDataSet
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
        Me.tableANA_CABIN_TN = CType(MyBase.Tables("ANA_CABIN_TN"),ANA_CABIN_TNDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_CABIN_TN) Is Nothing) Then
                Me.tableANA_CABIN_TN.InitVars
            End If
        End If
        Me.tableANA_CABIN_TT = CType(MyBase.Tables("ANA_CABIN_TT"),ANA_CABIN_TTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_CABIN_TT) Is Nothing) Then
                Me.tableANA_CABIN_TT.InitVars
            End If
        End If
        Me.tableANA_IO = CType(MyBase.Tables("ANA_IO"),ANA_IODataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_IO) Is Nothing) Then
                Me.tableANA_IO.InitVars
            End If
        End If
        Me.tableANA_PACK = CType(MyBase.Tables("ANA_PACK"),ANA_PACKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableANA_PACK) Is Nothing) Then
                Me.tableANA_PACK.InitVars
            End If
        End If
        Me.tableTIS_SEARCH = CType(MyBase.Tables("TIS_SEARCH"),TIS_SEARCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_SEARCH) Is Nothing) Then
                Me.tableTIS_SEARCH.InitVars
            End If
        End If
        Me.tableTIS_Technical_Dati = CType(MyBase.Tables("TIS_Technical_Dati"),TIS_Technical_DatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_Technical_Dati) Is Nothing) Then
                Me.tableTIS_Technical_Dati.InitVars
            End If
        End If
        Me.tableTIS_CABLES = CType(MyBase.Tables("TIS_CABLES"),TIS_CABLESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_CABLES) Is Nothing) Then
                Me.tableTIS_CABLES.InitVars
            End If
        End If
        Me.tableTIS_K_Temp = CType(MyBase.Tables("TIS_K_Temp"),TIS_K_TempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_K_Temp) Is Nothing) Then
                Me.tableTIS_K_Temp.InitVars
            End If
        End If
        Me.tableTIS_KEY_GROUP = CType(MyBase.Tables("TIS_KEY_GROUP"),TIS_KEY_GROUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_KEY_GROUP) Is Nothing) Then
                Me.tableTIS_KEY_GROUP.InitVars
            End If
        End If
        Me.tableTIS_Adjusting_Magnetic = CType(MyBase.Tables("TIS_Adjusting_Magnetic"),TIS_Adjusting_MagneticDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_Adjusting_Magnetic) Is Nothing) Then
                Me.tableTIS_Adjusting_Magnetic.InitVars
            End If
        End If
        Me.tableTIS_Technical_Dati_PI = CType(MyBase.Tables("TIS_Technical_Dati_PI"),TIS_Technical_Dati_PIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_Technical_Dati_PI) Is Nothing) Then
                Me.tableTIS_Technical_Dati_PI.InitVars
            End If
        End If
        Me.tableTIS_BLOCCHI_AUSILIARI = CType(MyBase.Tables("TIS_BLOCCHI_AUSILIARI"),TIS_BLOCCHI_AUSILIARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_BLOCCHI_AUSILIARI) Is Nothing) Then
                Me.tableTIS_BLOCCHI_AUSILIARI.InitVars
            End If
        End If
        Me.tableTIS_BLINDO_ZUCCHINI = CType(MyBase.Tables("TIS_BLINDO_ZUCCHINI"),TIS_BLINDO_ZUCCHINIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_BLINDO_ZUCCHINI) Is Nothing) Then
                Me.tableTIS_BLINDO_ZUCCHINI.InitVars
            End If
        End If
        Me.tableTabellacorrispondenze_51_70 = CType(MyBase.Tables("Tabellacorrispondenze_51_70"),Tabellacorrispondenze_51_70DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabellacorrispondenze_51_70) Is Nothing) Then
                Me.tableTabellacorrispondenze_51_70.InitVars
            End If
        End If
        Me.tableTIS_Search_Light = CType(MyBase.Tables("TIS_Search_Light"),TIS_Search_LightDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIS_Search_Light) Is Nothing) Then
                Me.tableTIS_Search_Light.InitVars
            End If
        End If
        Me.relationANA_LINKANA_BLOCCO = Me.Relations("ANA_LINKANA_BLOCCO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "GalsaRelDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GalsaRelDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableANA_BLOCCO = New ANA_BLOCCODataTable()
        MyBase.Tables.Add(Me.tableANA_BLOCCO)
        Me.tableANA_CABIN_TN = New ANA_CABIN_TNDataTable()
        MyBase.Tables.Add(Me.tableANA_CABIN_TN)
        Me.tableANA_CABIN_TT = New ANA_CABIN_TTDataTable()
        MyBase.Tables.Add(Me.tableANA_CABIN_TT)
        Me.tableANA_IO = New ANA_IODataTable()
        MyBase.Tables.Add(Me.tableANA_IO)
        Me.tableANA_PACK = New ANA_PACKDataTable()
        MyBase.Tables.Add(Me.tableANA_PACK)
        Me.tableTIS_SEARCH = New TIS_SEARCHDataTable()
        MyBase.Tables.Add(Me.tableTIS_SEARCH)
        Me.tableTIS_Technical_Dati = New TIS_Technical_DatiDataTable()
        MyBase.Tables.Add(Me.tableTIS_Technical_Dati)
        Me.tableTIS_CABLES = New TIS_CABLESDataTable()
        MyBase.Tables.Add(Me.tableTIS_CABLES)
        Me.tableTIS_K_Temp = New TIS_K_TempDataTable()
        MyBase.Tables.Add(Me.tableTIS_K_Temp)
        Me.tableTIS_KEY_GROUP = New TIS_KEY_GROUPDataTable()
        MyBase.Tables.Add(Me.tableTIS_KEY_GROUP)
        Me.tableTIS_Adjusting_Magnetic = New TIS_Adjusting_MagneticDataTable()
        MyBase.Tables.Add(Me.tableTIS_Adjusting_Magnetic)
        Me.tableTIS_Technical_Dati_PI = New TIS_Technical_Dati_PIDataTable()
        MyBase.Tables.Add(Me.tableTIS_Technical_Dati_PI)
        Me.tableTIS_BLOCCHI_AUSILIARI = New TIS_BLOCCHI_AUSILIARIDataTable()
        MyBase.Tables.Add(Me.tableTIS_BLOCCHI_AUSILIARI)
        Me.tableTIS_BLINDO_ZUCCHINI = New TIS_BLINDO_ZUCCHINIDataTable()
        MyBase.Tables.Add(Me.tableTIS_BLINDO_ZUCCHINI)
        Me.tableTabellacorrispondenze_51_70 = New Tabellacorrispondenze_51_70DataTable()
        MyBase.Tables.Add(Me.tableTabellacorrispondenze_51_70)
        Me.tableTIS_Search_Light = New TIS_Search_LightDataTable()
        MyBase.Tables.Add(Me.tableTIS_Search_Light)
        Me.relationANA_LINKANA_BLOCCO = New Global.System.Data.DataRelation("ANA_LINKANA_BLOCCO", New Global.System.Data.DataColumn() {Me.tableANA_IO.Id_BloccoColumn}, New Global.System.Data.DataColumn() {Me.tableANA_BLOCCO.Id_BloccoColumn}, false)
        Me.Relations.Add(Me.relationANA_LINKANA_BLOCCO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_BLOCCO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_CABIN_TN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_CABIN_TT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_IO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeANA_PACK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_SEARCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_Technical_Dati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_CABLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_K_Temp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_KEY_GROUP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_Adjusting_Magnetic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_Technical_Dati_PI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_BLOCCHI_AUSILIARI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_BLINDO_ZUCCHINI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTabellacorrispondenze_51_70() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTIS_Search_Light() As Boolean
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
        Dim ds As GalsaRelDataSet = New GalsaRelDataSet()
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
        
        Private columnDescri_Blocco As Global.System.Data.DataColumn
        
        Private columnID_RAG As Global.System.Data.DataColumn
        
        Private columnDESCRI_RAG As Global.System.Data.DataColumn
        
        Private columnABILITA_TNC As Global.System.Data.DataColumn
        
        Private columnID_SYMBOL As Global.System.Data.DataColumn
        
        Private columnBlock_Type As Global.System.Data.DataColumn
        
        Private columnId_WMF_Block_Default As Global.System.Data.DataColumn
        
        Private columnBlock_Cancellabile As Global.System.Data.DataColumn
        
        Private columnBlock_Selezionabile As Global.System.Data.DataColumn
        
        Private columnTercom_PI As Global.System.Data.DataColumn
        
        Private columnBlock_Isolante As Global.System.Data.DataColumn
        
        Private columnBlock_Chiamata As Global.System.Data.DataColumn
        
        Private columnBlock_Bus_Trascinamento As Global.System.Data.DataColumn
        
        Private columnBlock_Z_Trascinamento As Global.System.Data.DataColumn
        
        Private columnBlock_N_Forzato__Trascinamento As Global.System.Data.DataColumn
        
        Private columnBlock_MF_Posizionamento As Global.System.Data.DataColumn
        
        Private columnBlock_L_Posizionamento As Global.System.Data.DataColumn
        
        Private columnBlock_Categoria_Posizionamento As Global.System.Data.DataColumn
        
        Private columnBlock_Max_IO_Contemporanei As Global.System.Data.DataColumn
        
        Private columnBlock_Top As Global.System.Data.DataColumn
        
        Private columnBlock_Left As Global.System.Data.DataColumn
        
        Private columnBlock_Width As Global.System.Data.DataColumn
        
        Private columnBlock_Height As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property Descri_BloccoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescri_Blocco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_RAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRI_RAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRI_RAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ABILITA_TNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABILITA_TNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_SYMBOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SYMBOL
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
        Public ReadOnly Property Id_WMF_Block_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_WMF_Block_Default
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
        Public ReadOnly Property Block_SelezionabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Selezionabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tercom_PIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTercom_PI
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
        Public ReadOnly Property Block_ChiamataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Chiamata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Bus_TrascinamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Bus_Trascinamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_Z_TrascinamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_Z_Trascinamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_N_Forzato__TrascinamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_N_Forzato__Trascinamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_MF_PosizionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_MF_Posizionamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Block_L_PosizionamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlock_L_Posizionamento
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ANA_BLOCCORow
            Get
                Return CType(Me.Rows(index),ANA_BLOCCORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowChanging As ANA_BLOCCORowChangeEventHandler
        
    End Class
    
End Class
