Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_Search_LightDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_Search_LightRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRI_SYMBOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRI_SYMBOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_POLESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_POLES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRI_POLESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRI_POLES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHASE_CALIBRATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHASE_CALIBRATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_ART_PICTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ART_PICTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FILE_ART_PICTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILE_ART_PICTURE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_Search_LightRow
            Get
                Return CType(Me.Rows(index),TIS_Search_LightRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Search_LightRowChanging As TIS_Search_LightRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Search_LightRowChanged As TIS_Search_LightRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Search_LightRowDeleting As TIS_Search_LightRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Search_LightRowDeleted As TIS_Search_LightRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_Search_LightRow(ByVal row As TIS_Search_LightRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_Search_LightRow( _
                    ByVal COUNTER As Double,  _
                    ByVal ID_SEARCH As Double,  _
                    ByVal CODE_ART As String,  _
                    ByVal CODE_ART_DIFF As String,  _
                    ByVal SELECTION_GROUP As String,  _
                    ByVal ID_SYMBOL As Double,  _
                    ByVal DESCRI_SYMBOL As String,  _
                    ByVal ID_POLES As Double,  _
                    ByVal DESCRI_POLES As String,  _
                    ByVal PHASE_CALIBRATION As Double,  _
                    ByVal WATT As Double,  _
                    ByVal ID_ART_PICTURE As Double,  _
                    ByVal FILE_ART_PICTURE As String) As TIS_Search_LightRow
            Dim rowTIS_Search_LightRow As TIS_Search_LightRow = CType(Me.NewRow,TIS_Search_LightRow)
            Dim columnValuesArray() As Object = New Object() {COUNTER, ID_SEARCH, CODE_ART, CODE_ART_DIFF, SELECTION_GROUP, ID_SYMBOL, DESCRI_SYMBOL, ID_POLES, DESCRI_POLES, PHASE_CALIBRATION, WATT, ID_ART_PICTURE, FILE_ART_PICTURE}
            rowTIS_Search_LightRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_Search_LightRow)
            Return rowTIS_Search_LightRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCOUNTER(ByVal COUNTER As Double) As TIS_Search_LightRow
            Return CType(Me.Rows.Find(New Object() {COUNTER}),TIS_Search_LightRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_Search_LightDataTable = CType(MyBase.Clone,TIS_Search_LightDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_Search_LightDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOUNTER = MyBase.Columns("COUNTER")
            Me.columnID_SEARCH = MyBase.Columns("ID_SEARCH")
            Me.columnCODE_ART = MyBase.Columns("CODE_ART")
            Me.columnCODE_ART_DIFF = MyBase.Columns("CODE_ART_DIFF")
            Me.columnSELECTION_GROUP = MyBase.Columns("SELECTION_GROUP")
            Me.columnID_SYMBOL = MyBase.Columns("ID_SYMBOL")
            Me.columnDESCRI_SYMBOL = MyBase.Columns("DESCRI_SYMBOL")
            Me.columnID_POLES = MyBase.Columns("ID_POLES")
            Me.columnDESCRI_POLES = MyBase.Columns("DESCRI_POLES")
            Me.columnPHASE_CALIBRATION = MyBase.Columns("PHASE_CALIBRATION")
            Me.columnWATT = MyBase.Columns("WATT")
            Me.columnID_ART_PICTURE = MyBase.Columns("ID_ART_PICTURE")
            Me.columnFILE_ART_PICTURE = MyBase.Columns("FILE_ART_PICTURE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOUNTER = New Global.System.Data.DataColumn("COUNTER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTER)
            Me.columnID_SEARCH = New Global.System.Data.DataColumn("ID_SEARCH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SEARCH)
            Me.columnCODE_ART = New Global.System.Data.DataColumn("CODE_ART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_ART)
            Me.columnCODE_ART_DIFF = New Global.System.Data.DataColumn("CODE_ART_DIFF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_ART_DIFF)
            Me.columnSELECTION_GROUP = New Global.System.Data.DataColumn("SELECTION_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELECTION_GROUP)
            Me.columnID_SYMBOL = New Global.System.Data.DataColumn("ID_SYMBOL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SYMBOL)
            Me.columnDESCRI_SYMBOL = New Global.System.Data.DataColumn("DESCRI_SYMBOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRI_SYMBOL)
            Me.columnID_POLES = New Global.System.Data.DataColumn("ID_POLES", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_POLES)
            Me.columnDESCRI_POLES = New Global.System.Data.DataColumn("DESCRI_POLES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRI_POLES)
            Me.columnPHASE_CALIBRATION = New Global.System.Data.DataColumn("PHASE_CALIBRATION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHASE_CALIBRATION)
            Me.columnWATT = New Global.System.Data.DataColumn("WATT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWATT)
            Me.columnID_ART_PICTURE = New Global.System.Data.DataColumn("ID_ART_PICTURE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ART_PICTURE)
            Me.columnFILE_ART_PICTURE = New Global.System.Data.DataColumn("FILE_ART_PICTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILE_ART_PICTURE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOUNTER}, true))
            Me.columnCOUNTER.AllowDBNull = false
            Me.columnCOUNTER.Unique = true
            Me.columnCODE_ART.MaxLength = 255
            Me.columnCODE_ART_DIFF.MaxLength = 255
            Me.columnSELECTION_GROUP.MaxLength = 255
            Me.columnDESCRI_SYMBOL.MaxLength = 255
            Me.columnDESCRI_POLES.MaxLength = 255
            Me.columnFILE_ART_PICTURE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTIS_Search_LightRow() As TIS_Search_LightRow
            Return CType(Me.NewRow,TIS_Search_LightRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIS_Search_LightRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIS_Search_LightRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIS_Search_LightRowChanged(Me, New TIS_Search_LightRowChangeEvent(CType(e.Row,TIS_Search_LightRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIS_Search_LightRowChanging(Me, New TIS_Search_LightRowChangeEvent(CType(e.Row,TIS_Search_LightRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIS_Search_LightRowDeleted(Me, New TIS_Search_LightRowChangeEvent(CType(e.Row,TIS_Search_LightRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIS_Search_LightRowDeleting(Me, New TIS_Search_LightRowChangeEvent(CType(e.Row,TIS_Search_LightRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_Search_LightRow(ByVal row As TIS_Search_LightRow)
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
            attribute2.FixedValue = "TIS_Search_LightDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ANA_BLOCCORow
        Inherits Global.System.Data.DataRow
        
        Private tableANA_BLOCCO As ANA_BLOCCODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableANA_BLOCCO = CType(Me.Table,ANA_BLOCCODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Blocco() As Integer
            Get
                Return CType(Me(Me.tableANA_BLOCCO.Id_BloccoColumn),Integer)
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Id_BloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descri_Blocco() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Descri_BloccoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descri_Blocco' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Descri_BloccoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RAG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.ID_RAGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RAG' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.ID_RAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRI_RAG() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.DESCRI_RAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRI_RAG' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.DESCRI_RAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ABILITA_TNC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.ABILITA_TNCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ABILITA_TNC' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.ABILITA_TNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_SYMBOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.ID_SYMBOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_SYMBOL' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.ID_SYMBOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Type' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_WMF_Block_Default() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Id_WMF_Block_DefaultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id_WMF_Block_Default' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Id_WMF_Block_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Cancellabile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_CancellabileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Cancellabile' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_CancellabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Selezionabile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_SelezionabileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Selezionabile' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_SelezionabileColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
