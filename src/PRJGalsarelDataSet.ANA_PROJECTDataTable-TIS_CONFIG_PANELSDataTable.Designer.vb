Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANA_PROJECTDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_PROJECTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANA_PROJECTRow(ByVal CHK_Progetto As Boolean, ByVal Progetto As String, ByVal CHK_Descrizione As Boolean, ByVal Descrizione As String, ByVal CHK_Tipologia As Boolean, ByVal Tipologia As String, ByVal CHK_Note As Boolean, ByVal Note As String, ByVal CHK_Disegno As Boolean, ByVal Disegno As String, ByVal CHK_Data As Boolean, ByVal Data As Date, ByVal CHK_Esecutore As Boolean, ByVal Esecutore As String, ByVal CHK_Aggiornamento As Boolean, ByVal Aggiornamento As Date, ByVal CHK_Nome_Azienda As Boolean, ByVal Nome_Azienda As String, ByVal CHK_Descri_Azienda As Boolean, ByVal Descri_Azienda As String, ByVal CHK_Logo As Boolean, ByVal Logo() As Byte, ByVal Zoom As Integer) As ANA_PROJECTRow
            Dim rowANA_PROJECTRow As ANA_PROJECTRow = CType(Me.NewRow,ANA_PROJECTRow)
            Dim columnValuesArray() As Object = New Object() {CHK_Progetto, Progetto, CHK_Descrizione, Descrizione, CHK_Tipologia, Tipologia, CHK_Note, Note, CHK_Disegno, Disegno, CHK_Data, Data, CHK_Esecutore, Esecutore, CHK_Aggiornamento, Aggiornamento, CHK_Nome_Azienda, Nome_Azienda, CHK_Descri_Azienda, Descri_Azienda, CHK_Logo, Logo, Zoom}
            rowANA_PROJECTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANA_PROJECTRow)
            Return rowANA_PROJECTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ANA_PROJECTDataTable = CType(MyBase.Clone,ANA_PROJECTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ANA_PROJECTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCHK_Progetto = MyBase.Columns("CHK_Progetto")
            Me.columnProgetto = MyBase.Columns("Progetto")
            Me.columnCHK_Descrizione = MyBase.Columns("CHK_Descrizione")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnCHK_Tipologia = MyBase.Columns("CHK_Tipologia")
            Me.columnTipologia = MyBase.Columns("Tipologia")
            Me.columnCHK_Note = MyBase.Columns("CHK_Note")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCHK_Disegno = MyBase.Columns("CHK_Disegno")
            Me.columnDisegno = MyBase.Columns("Disegno")
            Me.columnCHK_Data = MyBase.Columns("CHK_Data")
            Me.columnData = MyBase.Columns("Data")
            Me.columnCHK_Esecutore = MyBase.Columns("CHK_Esecutore")
            Me.columnEsecutore = MyBase.Columns("Esecutore")
            Me.columnCHK_Aggiornamento = MyBase.Columns("CHK_Aggiornamento")
            Me.columnAggiornamento = MyBase.Columns("Aggiornamento")
            Me.columnCHK_Nome_Azienda = MyBase.Columns("CHK_Nome_Azienda")
            Me.columnNome_Azienda = MyBase.Columns("Nome_Azienda")
            Me.columnCHK_Descri_Azienda = MyBase.Columns("CHK_Descri_Azienda")
            Me.columnDescri_Azienda = MyBase.Columns("Descri_Azienda")
            Me.columnCHK_Logo = MyBase.Columns("CHK_Logo")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnZoom = MyBase.Columns("Zoom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCHK_Progetto = New Global.System.Data.DataColumn("CHK_Progetto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Progetto)
            Me.columnProgetto = New Global.System.Data.DataColumn("Progetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgetto)
            Me.columnCHK_Descrizione = New Global.System.Data.DataColumn("CHK_Descrizione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Descrizione)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnCHK_Tipologia = New Global.System.Data.DataColumn("CHK_Tipologia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Tipologia)
            Me.columnTipologia = New Global.System.Data.DataColumn("Tipologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipologia)
            Me.columnCHK_Note = New Global.System.Data.DataColumn("CHK_Note", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Note)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnCHK_Disegno = New Global.System.Data.DataColumn("CHK_Disegno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Disegno)
            Me.columnDisegno = New Global.System.Data.DataColumn("Disegno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisegno)
            Me.columnCHK_Data = New Global.System.Data.DataColumn("CHK_Data", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Data)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnCHK_Esecutore = New Global.System.Data.DataColumn("CHK_Esecutore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Esecutore)
            Me.columnEsecutore = New Global.System.Data.DataColumn("Esecutore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsecutore)
            Me.columnCHK_Aggiornamento = New Global.System.Data.DataColumn("CHK_Aggiornamento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Aggiornamento)
            Me.columnAggiornamento = New Global.System.Data.DataColumn("Aggiornamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAggiornamento)
            Me.columnCHK_Nome_Azienda = New Global.System.Data.DataColumn("CHK_Nome_Azienda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Nome_Azienda)
            Me.columnNome_Azienda = New Global.System.Data.DataColumn("Nome_Azienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome_Azienda)
            Me.columnCHK_Descri_Azienda = New Global.System.Data.DataColumn("CHK_Descri_Azienda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Descri_Azienda)
            Me.columnDescri_Azienda = New Global.System.Data.DataColumn("Descri_Azienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri_Azienda)
            Me.columnCHK_Logo = New Global.System.Data.DataColumn("CHK_Logo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHK_Logo)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnZoom = New Global.System.Data.DataColumn("Zoom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZoom)
            Me.columnProgetto.MaxLength = 255
            Me.columnDescrizione.MaxLength = 255
            Me.columnTipologia.MaxLength = 255
            Me.columnNote.MaxLength = 255
            Me.columnDisegno.MaxLength = 255
            Me.columnEsecutore.MaxLength = 255
            Me.columnNome_Azienda.MaxLength = 255
            Me.columnDescri_Azienda.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANA_PROJECTRow() As ANA_PROJECTRow
            Return CType(Me.NewRow,ANA_PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANA_PROJECTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANA_PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ANA_PROJECTRowChanged(Me, New ANA_PROJECTRowChangeEvent(CType(e.Row,ANA_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ANA_PROJECTRowChanging(Me, New ANA_PROJECTRowChangeEvent(CType(e.Row,ANA_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ANA_PROJECTRowDeleted(Me, New ANA_PROJECTRowChangeEvent(CType(e.Row,ANA_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ANA_PROJECTRowDeleting(Me, New ANA_PROJECTRowChangeEvent(CType(e.Row,ANA_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANA_PROJECTRow(ByVal row As ANA_PROJECTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PRJGalsarelDataSet = New PRJGalsarelDataSet()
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
            attribute2.FixedValue = "ANA_PROJECTDataTable"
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
    Partial Public Class TIS_CONFIG_PANELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_CONFIG_PANELSRow)
        
        Private columnID_PANEL As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStandard_947_898 As Global.System.Data.DataColumn
        
        Private columnI_ICU_ICS As Global.System.Data.DataColumn
        
        Private columnSection_PE As Global.System.Data.DataColumn
        
        Private columnSection_N As Global.System.Data.DataColumn
        
        Private columnModules As Global.System.Data.DataColumn
        
        Private columnINtoIB As Global.System.Data.DataColumn
        
        Private columnBackup As Global.System.Data.DataColumn
        
        Private columnMorsetti As Global.System.Data.DataColumn
        
        Private columnSez_min As Global.System.Data.DataColumn
        
        Private columnIn_min As Global.System.Data.DataColumn
        
        Private columnMax_Serie As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnDIFF_A As Global.System.Data.DataColumn
        
        Private columnDIFF_AC As Global.System.Data.DataColumn
        
        Private columnDIFF_HPI As Global.System.Data.DataColumn
        
        Private columnDIFF_S As Global.System.Data.DataColumn
        
        Private columnIcc As Global.System.Data.DataColumn
        
        Private columnFile_TiQ As Global.System.Data.DataColumn
        
        Private columnPOWER_DISSIPATED As Global.System.Data.DataColumn
        
        Private columnPOWER_DISSIPATED_REDUCED As Global.System.Data.DataColumn
        
        Private columnN_APPARECCHI As Global.System.Data.DataColumn
        
        Private columnART_MODIFICATO As Global.System.Data.DataColumn
        
        Private columnCALCULATED As Global.System.Data.DataColumn
        
        Private columnLAST_PANEL As Global.System.Data.DataColumn
        
        Private columnX100TOTSUP As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PANELSRowChanging As TIS_CONFIG_PANELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PANELSRowChanged As TIS_CONFIG_PANELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PANELSRowDeleting As TIS_CONFIG_PANELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PANELSRowDeleted As TIS_CONFIG_PANELSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIS_CONFIG_PANELS"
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
        Public ReadOnly Property ID_PANELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PANEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Standard_947_898Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandard_947_898
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I_ICU_ICSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_ICU_ICS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Section_PEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSection_PE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Section_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSection_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModulesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModules
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INtoIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINtoIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BackupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MorsettiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMorsetti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sez_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSez_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property In_minColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn_min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Max_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax_Serie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIFF_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFF_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIFF_ACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFF_AC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIFF_HPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFF_HPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIFF_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFF_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property File_TiQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFile_TiQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POWER_DISSIPATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOWER_DISSIPATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POWER_DISSIPATED_REDUCEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOWER_DISSIPATED_REDUCED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_APPARECCHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_APPARECCHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ART_MODIFICATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MODIFICATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALCULATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALCULATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAST_PANELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PANEL
            End Get
        End Property
        
    End Class
    
End Class
