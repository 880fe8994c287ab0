Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MODALITA_ACCESSORIDataTable
        Inherits Global.System.Data.TypedTableBase(Of MODALITA_ACCESSORIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMODALITA_ACCESSORIRow(ByVal row As MODALITA_ACCESSORIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMODALITA_ACCESSORIRow(ByVal ID_BLOCCO As Integer, ByVal ID_Label_Modalita_1 As Integer, ByVal ID_Valore_Modalita_1 As Integer, ByVal ID_Label_Modalita_2 As Integer, ByVal ID_Valore_Modalita_2 As Integer) As MODALITA_ACCESSORIRow
            Dim rowMODALITA_ACCESSORIRow As MODALITA_ACCESSORIRow = CType(Me.NewRow,MODALITA_ACCESSORIRow)
            Dim columnValuesArray() As Object = New Object() {ID_BLOCCO, ID_Label_Modalita_1, ID_Valore_Modalita_1, ID_Label_Modalita_2, ID_Valore_Modalita_2}
            rowMODALITA_ACCESSORIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMODALITA_ACCESSORIRow)
            Return rowMODALITA_ACCESSORIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_BLOCCOID_Label_Modalita_1ID_Label_Modalita_2(ByVal ID_BLOCCO As Integer, ByVal ID_Label_Modalita_1 As Integer, ByVal ID_Label_Modalita_2 As Integer) As MODALITA_ACCESSORIRow
            Return CType(Me.Rows.Find(New Object() {ID_BLOCCO, ID_Label_Modalita_1, ID_Label_Modalita_2}),MODALITA_ACCESSORIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MODALITA_ACCESSORIDataTable = CType(MyBase.Clone,MODALITA_ACCESSORIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MODALITA_ACCESSORIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID_BLOCCO = MyBase.Columns("ID_BLOCCO")
            Me.columnID_Label_Modalita_1 = MyBase.Columns("ID_Label_Modalita_1")
            Me.columnID_Valore_Modalita_1 = MyBase.Columns("ID_Valore_Modalita_1")
            Me.columnID_Label_Modalita_2 = MyBase.Columns("ID_Label_Modalita_2")
            Me.columnID_Valore_Modalita_2 = MyBase.Columns("ID_Valore_Modalita_2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID_BLOCCO = New Global.System.Data.DataColumn("ID_BLOCCO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_BLOCCO)
            Me.columnID_Label_Modalita_1 = New Global.System.Data.DataColumn("ID_Label_Modalita_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Label_Modalita_1)
            Me.columnID_Valore_Modalita_1 = New Global.System.Data.DataColumn("ID_Valore_Modalita_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Valore_Modalita_1)
            Me.columnID_Label_Modalita_2 = New Global.System.Data.DataColumn("ID_Label_Modalita_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Label_Modalita_2)
            Me.columnID_Valore_Modalita_2 = New Global.System.Data.DataColumn("ID_Valore_Modalita_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Valore_Modalita_2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_BLOCCO, Me.columnID_Label_Modalita_1, Me.columnID_Label_Modalita_2}, true))
            Me.columnID_BLOCCO.AllowDBNull = false
            Me.columnID_Label_Modalita_1.AllowDBNull = false
            Me.columnID_Label_Modalita_2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMODALITA_ACCESSORIRow() As MODALITA_ACCESSORIRow
            Return CType(Me.NewRow,MODALITA_ACCESSORIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MODALITA_ACCESSORIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MODALITA_ACCESSORIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MODALITA_ACCESSORIRowChanged(Me, New MODALITA_ACCESSORIRowChangeEvent(CType(e.Row,MODALITA_ACCESSORIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MODALITA_ACCESSORIRowChanging(Me, New MODALITA_ACCESSORIRowChangeEvent(CType(e.Row,MODALITA_ACCESSORIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MODALITA_ACCESSORIRowDeleted(Me, New MODALITA_ACCESSORIRowChangeEvent(CType(e.Row,MODALITA_ACCESSORIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MODALITA_ACCESSORIRowDeleting(Me, New MODALITA_ACCESSORIRowChangeEvent(CType(e.Row,MODALITA_ACCESSORIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMODALITA_ACCESSORIRow(ByVal row As MODALITA_ACCESSORIRow)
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
            attribute2.FixedValue = "MODALITA_ACCESSORIDataTable"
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
        Public Property Id_Blocco_REF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Id_Blocco_REFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id_Blocco_REF' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Id_Blocco_REFColumn) = value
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
        Public Property Block_Symbol_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_Symbol_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Symbol_Default' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_Symbol_DefaultColumn) = value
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
        Public Property Block_Chiamata() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_ChiamataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Chiamata' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_ChiamataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Isolante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_IsolanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Isolante' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_IsolanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Bus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_BusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Bus' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_BusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Z() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_ZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Z' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_N() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_NColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_N' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_NColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_MF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_MFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_MF' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_MFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_L() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_LColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_L' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Categoria_Posizionamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_Categoria_PosizionamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Categoria_Posizionamento' in table 'ANA_BLOCCO' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_Categoria_PosizionamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Max_IO_Contemporanei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_Max_IO_ContemporaneiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Max_IO_Contemporanei' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_Max_IO_ContemporaneiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Top() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_TopColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Top' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_TopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Left() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_LeftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Left' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_LeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Width() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_WidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Width' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Block_Height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableANA_BLOCCO.Block_HeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Block_Height' in table 'ANA_BLOCCO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableANA_BLOCCO.Block_HeightColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
