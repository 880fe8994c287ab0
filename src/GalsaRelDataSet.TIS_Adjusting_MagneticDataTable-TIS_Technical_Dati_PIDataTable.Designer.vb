Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_Adjusting_MagneticDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_Adjusting_MagneticRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Adjusting_MagneticRowChanged As TIS_Adjusting_MagneticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Adjusting_MagneticRowDeleting As TIS_Adjusting_MagneticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Adjusting_MagneticRowDeleted As TIS_Adjusting_MagneticRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_Adjusting_MagneticRow(ByVal row As TIS_Adjusting_MagneticRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_Adjusting_MagneticRow(ByVal COUNTER As Integer, ByVal ID_ADJUSTING_MAGNETIC As Integer, ByVal VALUE_ADJUSTING_MAGNETIC As Double, ByVal MAGNETIC_DELAY As Double, ByVal TERMIC_DELAY As Double, ByVal NEUTRAL_PROTECTION As Integer, ByVal SELECTIVITY As String, ByVal DESCRI_ADJUSTING_MAGNETIC As String, ByVal _DEFAULT As Boolean) As TIS_Adjusting_MagneticRow
            Dim rowTIS_Adjusting_MagneticRow As TIS_Adjusting_MagneticRow = CType(Me.NewRow,TIS_Adjusting_MagneticRow)
            Dim columnValuesArray() As Object = New Object() {COUNTER, ID_ADJUSTING_MAGNETIC, VALUE_ADJUSTING_MAGNETIC, MAGNETIC_DELAY, TERMIC_DELAY, NEUTRAL_PROTECTION, SELECTIVITY, DESCRI_ADJUSTING_MAGNETIC, _DEFAULT}
            rowTIS_Adjusting_MagneticRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_Adjusting_MagneticRow)
            Return rowTIS_Adjusting_MagneticRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCOUNTER(ByVal COUNTER As Integer) As TIS_Adjusting_MagneticRow
            Return CType(Me.Rows.Find(New Object() {COUNTER}),TIS_Adjusting_MagneticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_Adjusting_MagneticDataTable = CType(MyBase.Clone,TIS_Adjusting_MagneticDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_Adjusting_MagneticDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOUNTER = MyBase.Columns("COUNTER")
            Me.columnID_ADJUSTING_MAGNETIC = MyBase.Columns("ID_ADJUSTING_MAGNETIC")
            Me.columnVALUE_ADJUSTING_MAGNETIC = MyBase.Columns("VALUE_ADJUSTING_MAGNETIC")
            Me.columnMAGNETIC_DELAY = MyBase.Columns("MAGNETIC_DELAY")
            Me.columnTERMIC_DELAY = MyBase.Columns("TERMIC_DELAY")
            Me.columnNEUTRAL_PROTECTION = MyBase.Columns("NEUTRAL_PROTECTION")
            Me.columnSELECTIVITY = MyBase.Columns("SELECTIVITY")
            Me.columnDESCRI_ADJUSTING_MAGNETIC = MyBase.Columns("DESCRI_ADJUSTING_MAGNETIC")
            Me.columnDEFAULT = MyBase.Columns("DEFAULT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOUNTER = New Global.System.Data.DataColumn("COUNTER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTER)
            Me.columnID_ADJUSTING_MAGNETIC = New Global.System.Data.DataColumn("ID_ADJUSTING_MAGNETIC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ADJUSTING_MAGNETIC)
            Me.columnVALUE_ADJUSTING_MAGNETIC = New Global.System.Data.DataColumn("VALUE_ADJUSTING_MAGNETIC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALUE_ADJUSTING_MAGNETIC)
            Me.columnMAGNETIC_DELAY = New Global.System.Data.DataColumn("MAGNETIC_DELAY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAGNETIC_DELAY)
            Me.columnTERMIC_DELAY = New Global.System.Data.DataColumn("TERMIC_DELAY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMIC_DELAY)
            Me.columnNEUTRAL_PROTECTION = New Global.System.Data.DataColumn("NEUTRAL_PROTECTION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEUTRAL_PROTECTION)
            Me.columnSELECTIVITY = New Global.System.Data.DataColumn("SELECTIVITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSELECTIVITY)
            Me.columnDESCRI_ADJUSTING_MAGNETIC = New Global.System.Data.DataColumn("DESCRI_ADJUSTING_MAGNETIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRI_ADJUSTING_MAGNETIC)
            Me.columnDEFAULT = New Global.System.Data.DataColumn("DEFAULT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDEFAULT.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DEFAULTColumn")
            Me.columnDEFAULT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDEFAULT")
            Me.columnDEFAULT.ExtendedProperties.Add("Generator_UserColumnName", "DEFAULT")
            MyBase.Columns.Add(Me.columnDEFAULT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOUNTER}, true))
            Me.columnCOUNTER.AllowDBNull = false
            Me.columnCOUNTER.Unique = true
            Me.columnSELECTIVITY.MaxLength = 255
            Me.columnDESCRI_ADJUSTING_MAGNETIC.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTIS_Adjusting_MagneticRow() As TIS_Adjusting_MagneticRow
            Return CType(Me.NewRow,TIS_Adjusting_MagneticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIS_Adjusting_MagneticRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIS_Adjusting_MagneticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIS_Adjusting_MagneticRowChanged(Me, New TIS_Adjusting_MagneticRowChangeEvent(CType(e.Row,TIS_Adjusting_MagneticRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIS_Adjusting_MagneticRowChanging(Me, New TIS_Adjusting_MagneticRowChangeEvent(CType(e.Row,TIS_Adjusting_MagneticRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIS_Adjusting_MagneticRowDeleted(Me, New TIS_Adjusting_MagneticRowChangeEvent(CType(e.Row,TIS_Adjusting_MagneticRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIS_Adjusting_MagneticRowDeleting(Me, New TIS_Adjusting_MagneticRowChangeEvent(CType(e.Row,TIS_Adjusting_MagneticRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_Adjusting_MagneticRow(ByVal row As TIS_Adjusting_MagneticRow)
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
            attribute2.FixedValue = "TIS_Adjusting_MagneticDataTable"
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
    Partial Public Class TIS_Technical_Dati_PIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_Technical_Dati_PIRow)
        
        Private columnID_SEARCH As Global.System.Data.DataColumn
        
        Private columnVOLTAGE As Global.System.Data.DataColumn
        
        Private columnPOLES As Global.System.Data.DataColumn
        
        Private columnNORME As Global.System.Data.DataColumn
        
        Private columnICU As Global.System.Data.DataColumn
        
        Private columnICS As Global.System.Data.DataColumn
        
        Private columnSINGLE_POLE As Global.System.Data.DataColumn
        
        Private columnMIN_INTERRUPTING As Global.System.Data.DataColumn
        
        Private columnMAX_INTERRUPTING As Global.System.Data.DataColumn
        
        Private columnTYPE_STATION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIS_Technical_Dati_PI"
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
        Public ReadOnly Property ID_SEARCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SEARCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOLTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLTAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NORMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNORME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ICUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ICSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SINGLE_POLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINGLE_POLE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_Technical_Dati_PIRow
            Get
                Return CType(Me.Rows(index),TIS_Technical_Dati_PIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_Dati_PIRowChanging As TIS_Technical_Dati_PIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_Dati_PIRowChanged As TIS_Technical_Dati_PIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_Dati_PIRowDeleting As TIS_Technical_Dati_PIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_Dati_PIRowDeleted As TIS_Technical_Dati_PIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_Technical_Dati_PIRow(ByVal row As TIS_Technical_Dati_PIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_Technical_Dati_PIRow(ByVal ID_SEARCH As Integer, ByVal VOLTAGE As Integer, ByVal POLES As String, ByVal NORME As Integer, ByVal ICU As Double, ByVal ICS As Double, ByVal SINGLE_POLE As Double) As TIS_Technical_Dati_PIRow
            Dim rowTIS_Technical_Dati_PIRow As TIS_Technical_Dati_PIRow = CType(Me.NewRow,TIS_Technical_Dati_PIRow)
            Dim columnValuesArray() As Object = New Object() {ID_SEARCH, VOLTAGE, POLES, NORME, ICU, ICS, SINGLE_POLE}
            rowTIS_Technical_Dati_PIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_Technical_Dati_PIRow)
            Return rowTIS_Technical_Dati_PIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_SEARCHVOLTAGEPOLESNORME(ByVal ID_SEARCH As Integer, ByVal VOLTAGE As Integer, ByVal POLES As String, ByVal NORME As Integer) As TIS_Technical_Dati_PIRow
            Return CType(Me.Rows.Find(New Object() {ID_SEARCH, VOLTAGE, POLES, NORME}),TIS_Technical_Dati_PIRow)
        End Function
        
    End Class
    
End Class
