Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANA_BLOCCODataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_BLOCCORow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowChanged As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowDeleting As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANA_BLOCCORowDeleted As ANA_BLOCCORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddANA_BLOCCORow(ByVal row As ANA_BLOCCORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANA_BLOCCORow(ByVal parentANA_IORowByANA_LINKANA_BLOCCO As ANA_IORow, ByVal Descri_Blocco As String, ByVal ID_RAG As Integer, ByVal DESCRI_RAG As String, ByVal ABILITA_TNC As Boolean, ByVal ID_SYMBOL As Integer, ByVal Block_Type As String, ByVal Id_WMF_Block_Default As Integer, ByVal Block_Cancellabile As Boolean, ByVal Block_Selezionabile As Boolean, ByVal Tercom_PI As Boolean, ByVal Block_Isolante As Boolean, ByVal Block_Chiamata As String, ByVal Block_Bus_Trascinamento As String, ByVal Block_Z_Trascinamento As String, ByVal Block_N_Forzato__Trascinamento As String, ByVal Block_MF_Posizionamento As String, ByVal Block_L_Posizionamento As String, ByVal Block_Categoria_Posizionamento As String, ByVal Block_Max_IO_Contemporanei As Integer, ByVal Block_Top As Integer, ByVal Block_Left As Integer, ByVal Block_Width As Integer, ByVal Block_Height As Integer) As ANA_BLOCCORow
            Dim rowANA_BLOCCORow As ANA_BLOCCORow = CType(Me.NewRow,ANA_BLOCCORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Descri_Blocco, ID_RAG, DESCRI_RAG, ABILITA_TNC, ID_SYMBOL, Block_Type, Id_WMF_Block_Default, Block_Cancellabile, Block_Selezionabile, Tercom_PI, Block_Isolante, Block_Chiamata, Block_Bus_Trascinamento, Block_Z_Trascinamento, Block_N_Forzato__Trascinamento, Block_MF_Posizionamento, Block_L_Posizionamento, Block_Categoria_Posizionamento, Block_Max_IO_Contemporanei, Block_Top, Block_Left, Block_Width, Block_Height}
            If (Not (parentANA_IORowByANA_LINKANA_BLOCCO) Is Nothing) Then
                columnValuesArray(0) = parentANA_IORowByANA_LINKANA_BLOCCO(1)
            End If
            rowANA_BLOCCORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANA_BLOCCORow)
            Return rowANA_BLOCCORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_Blocco(ByVal Id_Blocco As Integer) As ANA_BLOCCORow
            Return CType(Me.Rows.Find(New Object() {Id_Blocco}),ANA_BLOCCORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ANA_BLOCCODataTable = CType(MyBase.Clone,ANA_BLOCCODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ANA_BLOCCODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Blocco = MyBase.Columns("Id_Blocco")
            Me.columnDescri_Blocco = MyBase.Columns("Descri_Blocco")
            Me.columnID_RAG = MyBase.Columns("ID_RAG")
            Me.columnDESCRI_RAG = MyBase.Columns("DESCRI_RAG")
            Me.columnABILITA_TNC = MyBase.Columns("ABILITA_TNC")
            Me.columnID_SYMBOL = MyBase.Columns("ID_SYMBOL")
            Me.columnBlock_Type = MyBase.Columns("Block_Type")
            Me.columnId_WMF_Block_Default = MyBase.Columns("Id_WMF_Block_Default")
            Me.columnBlock_Cancellabile = MyBase.Columns("Block_Cancellabile")
            Me.columnBlock_Selezionabile = MyBase.Columns("Block_Selezionabile")
            Me.columnTercom_PI = MyBase.Columns("Tercom_PI")
            Me.columnBlock_Isolante = MyBase.Columns("Block_Isolante")
            Me.columnBlock_Chiamata = MyBase.Columns("Block_Chiamata")
            Me.columnBlock_Bus_Trascinamento = MyBase.Columns("Block_Bus_Trascinamento")
            Me.columnBlock_Z_Trascinamento = MyBase.Columns("Block_Z_Trascinamento")
            Me.columnBlock_N_Forzato__Trascinamento = MyBase.Columns("Block_N_Forzato__Trascinamento")
            Me.columnBlock_MF_Posizionamento = MyBase.Columns("Block_MF_Posizionamento")
            Me.columnBlock_L_Posizionamento = MyBase.Columns("Block_L_Posizionamento")
            Me.columnBlock_Categoria_Posizionamento = MyBase.Columns("Block_Categoria_Posizionamento")
            Me.columnBlock_Max_IO_Contemporanei = MyBase.Columns("Block_Max_IO_Contemporanei")
            Me.columnBlock_Top = MyBase.Columns("Block_Top")
            Me.columnBlock_Left = MyBase.Columns("Block_Left")
            Me.columnBlock_Width = MyBase.Columns("Block_Width")
            Me.columnBlock_Height = MyBase.Columns("Block_Height")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Blocco = New Global.System.Data.DataColumn("Id_Blocco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Blocco)
            Me.columnDescri_Blocco = New Global.System.Data.DataColumn("Descri_Blocco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri_Blocco)
            Me.columnID_RAG = New Global.System.Data.DataColumn("ID_RAG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RAG)
            Me.columnDESCRI_RAG = New Global.System.Data.DataColumn("DESCRI_RAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRI_RAG)
            Me.columnABILITA_TNC = New Global.System.Data.DataColumn("ABILITA_TNC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABILITA_TNC)
            Me.columnID_SYMBOL = New Global.System.Data.DataColumn("ID_SYMBOL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SYMBOL)
            Me.columnBlock_Type = New Global.System.Data.DataColumn("Block_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Type)
            Me.columnId_WMF_Block_Default = New Global.System.Data.DataColumn("Id_WMF_Block_Default", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_WMF_Block_Default)
            Me.columnBlock_Cancellabile = New Global.System.Data.DataColumn("Block_Cancellabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Cancellabile)
            Me.columnBlock_Selezionabile = New Global.System.Data.DataColumn("Block_Selezionabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Selezionabile)
            Me.columnTercom_PI = New Global.System.Data.DataColumn("Tercom_PI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTercom_PI)
            Me.columnBlock_Isolante = New Global.System.Data.DataColumn("Block_Isolante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Isolante)
            Me.columnBlock_Chiamata = New Global.System.Data.DataColumn("Block_Chiamata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Chiamata)
            Me.columnBlock_Bus_Trascinamento = New Global.System.Data.DataColumn("Block_Bus_Trascinamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Bus_Trascinamento)
            Me.columnBlock_Z_Trascinamento = New Global.System.Data.DataColumn("Block_Z_Trascinamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Z_Trascinamento)
            Me.columnBlock_N_Forzato__Trascinamento = New Global.System.Data.DataColumn("Block_N_Forzato__Trascinamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_N_Forzato__Trascinamento)
            Me.columnBlock_MF_Posizionamento = New Global.System.Data.DataColumn("Block_MF_Posizionamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_MF_Posizionamento)
            Me.columnBlock_L_Posizionamento = New Global.System.Data.DataColumn("Block_L_Posizionamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_L_Posizionamento)
            Me.columnBlock_Categoria_Posizionamento = New Global.System.Data.DataColumn("Block_Categoria_Posizionamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Categoria_Posizionamento)
            Me.columnBlock_Max_IO_Contemporanei = New Global.System.Data.DataColumn("Block_Max_IO_Contemporanei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Max_IO_Contemporanei)
            Me.columnBlock_Top = New Global.System.Data.DataColumn("Block_Top", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Top)
            Me.columnBlock_Left = New Global.System.Data.DataColumn("Block_Left", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Left)
            Me.columnBlock_Width = New Global.System.Data.DataColumn("Block_Width", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Width)
            Me.columnBlock_Height = New Global.System.Data.DataColumn("Block_Height", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlock_Height)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Blocco}, true))
            Me.columnId_Blocco.AllowDBNull = false
            Me.columnId_Blocco.Unique = true
            Me.columnDescri_Blocco.MaxLength = 50
            Me.columnDESCRI_RAG.MaxLength = 50
            Me.columnBlock_Type.MaxLength = 50
            Me.columnBlock_Chiamata.MaxLength = 50
            Me.columnBlock_Bus_Trascinamento.MaxLength = 50
            Me.columnBlock_Z_Trascinamento.MaxLength = 50
            Me.columnBlock_N_Forzato__Trascinamento.MaxLength = 50
            Me.columnBlock_MF_Posizionamento.MaxLength = 50
            Me.columnBlock_L_Posizionamento.MaxLength = 50
            Me.columnBlock_Categoria_Posizionamento.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANA_BLOCCORow() As ANA_BLOCCORow
            Return CType(Me.NewRow,ANA_BLOCCORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANA_BLOCCORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANA_BLOCCORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ANA_BLOCCORowChanged(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ANA_BLOCCORowChanging(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ANA_BLOCCORowDeleted(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ANA_BLOCCORowDeleting(Me, New ANA_BLOCCORowChangeEvent(CType(e.Row,ANA_BLOCCORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANA_BLOCCORow(ByVal row As ANA_BLOCCORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GalsaRelDataSet = New GalsaRelDataSet()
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
            attribute2.FixedValue = "ANA_BLOCCODataTable"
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
    Partial Public Class ANA_CABIN_TNDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANA_CABIN_TNRow)
        
        Private columnCOUNTER As Global.System.Data.DataColumn
        
        Private columnID_CABIN As Global.System.Data.DataColumn
        
        Private columnDESCRI_CABIN As Global.System.Data.DataColumn
        
        Private columnVALUE_DEFAULT As Global.System.Data.DataColumn
        
        Private columnN_LINES As Global.System.Data.DataColumn
        
        Private columnn_trasfo As Global.System.Data.DataColumn
        
        Private columnBMP_CABIN As Global.System.Data.DataColumn
        
        Private columnPOSITION As Global.System.Data.DataColumn
        
        Private columnID_BLOCCO_START As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ANA_CABIN_TN"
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
        Public ReadOnly Property COUNTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_CABINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CABIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRI_CABINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRI_CABIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALUE_DEFAULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALUE_DEFAULT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_LINESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_LINES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n_trasfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn_trasfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BMP_CABINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBMP_CABIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_BLOCCO_STARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_BLOCCO_START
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ANA_CABIN_TNRow
            Get
                Return CType(Me.Rows(index),ANA_CABIN_TNRow)
            End Get
        End Property
        
    End Class
    
End Class
