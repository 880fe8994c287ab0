Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_CONFIG_PANELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_CONFIG_PANELSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property X100TOTSUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX100TOTSUP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_CONFIG_PANELSRow
            Get
                Return CType(Me.Rows(index),TIS_CONFIG_PANELSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_CONFIG_PANELSRow(ByVal row As TIS_CONFIG_PANELSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_CONFIG_PANELSRow( _
                    ByVal ID_PANEL As Integer,  _
                    ByVal Descri As String,  _
                    ByVal Standard_947_898 As String,  _
                    ByVal I_ICU_ICS As String,  _
                    ByVal Section_PE As Integer,  _
                    ByVal Section_N As Integer,  _
                    ByVal Modules As Integer,  _
                    ByVal INtoIB As Integer,  _
                    ByVal Backup As Boolean,  _
                    ByVal Morsetti As Boolean,  _
                    ByVal Sez_min As Double,  _
                    ByVal In_min As Double,  _
                    ByVal Max_Serie As Integer,  _
                    ByVal Note As String,  _
                    ByVal DIFF_A As Boolean,  _
                    ByVal DIFF_AC As Boolean,  _
                    ByVal DIFF_HPI As Boolean,  _
                    ByVal DIFF_S As Boolean,  _
                    ByVal Icc As Double,  _
                    ByVal File_TiQ As String,  _
                    ByVal POWER_DISSIPATED As Single,  _
                    ByVal POWER_DISSIPATED_REDUCED As Single,  _
                    ByVal N_APPARECCHI As Integer,  _
                    ByVal ART_MODIFICATO As Boolean,  _
                    ByVal CALCULATED As Boolean,  _
                    ByVal LAST_PANEL As Boolean,  _
                    ByVal X100TOTSUP As Boolean) As TIS_CONFIG_PANELSRow
            Dim rowTIS_CONFIG_PANELSRow As TIS_CONFIG_PANELSRow = CType(Me.NewRow,TIS_CONFIG_PANELSRow)
            Dim columnValuesArray() As Object = New Object() {ID_PANEL, Descri, Standard_947_898, I_ICU_ICS, Section_PE, Section_N, Modules, INtoIB, Backup, Morsetti, Sez_min, In_min, Max_Serie, Note, DIFF_A, DIFF_AC, DIFF_HPI, DIFF_S, Icc, File_TiQ, POWER_DISSIPATED, POWER_DISSIPATED_REDUCED, N_APPARECCHI, ART_MODIFICATO, CALCULATED, LAST_PANEL, X100TOTSUP}
            rowTIS_CONFIG_PANELSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_CONFIG_PANELSRow)
            Return rowTIS_CONFIG_PANELSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_PANEL(ByVal ID_PANEL As Integer) As TIS_CONFIG_PANELSRow
            Return CType(Me.Rows.Find(New Object() {ID_PANEL}),TIS_CONFIG_PANELSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_CONFIG_PANELSDataTable = CType(MyBase.Clone,TIS_CONFIG_PANELSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_CONFIG_PANELSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID_PANEL = MyBase.Columns("ID_PANEL")
            Me.columnDescri = MyBase.Columns("Descri")
            Me.columnStandard_947_898 = MyBase.Columns("Standard_947_898")
            Me.columnI_ICU_ICS = MyBase.Columns("I_ICU_ICS")
            Me.columnSection_PE = MyBase.Columns("Section_PE")
            Me.columnSection_N = MyBase.Columns("Section_N")
            Me.columnModules = MyBase.Columns("Modules")
            Me.columnINtoIB = MyBase.Columns("INtoIB")
            Me.columnBackup = MyBase.Columns("Backup")
            Me.columnMorsetti = MyBase.Columns("Morsetti")
            Me.columnSez_min = MyBase.Columns("Sez_min")
            Me.columnIn_min = MyBase.Columns("In_min")
            Me.columnMax_Serie = MyBase.Columns("Max_Serie")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnDIFF_A = MyBase.Columns("DIFF_A")
            Me.columnDIFF_AC = MyBase.Columns("DIFF_AC")
            Me.columnDIFF_HPI = MyBase.Columns("DIFF_HPI")
            Me.columnDIFF_S = MyBase.Columns("DIFF_S")
            Me.columnIcc = MyBase.Columns("Icc")
            Me.columnFile_TiQ = MyBase.Columns("File_TiQ")
            Me.columnPOWER_DISSIPATED = MyBase.Columns("POWER_DISSIPATED")
            Me.columnPOWER_DISSIPATED_REDUCED = MyBase.Columns("POWER_DISSIPATED_REDUCED")
            Me.columnN_APPARECCHI = MyBase.Columns("N_APPARECCHI")
            Me.columnART_MODIFICATO = MyBase.Columns("ART_MODIFICATO")
            Me.columnCALCULATED = MyBase.Columns("CALCULATED")
            Me.columnLAST_PANEL = MyBase.Columns("LAST_PANEL")
            Me.columnX100TOTSUP = MyBase.Columns("X100TOTSUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID_PANEL = New Global.System.Data.DataColumn("ID_PANEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PANEL)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStandard_947_898 = New Global.System.Data.DataColumn("Standard_947_898", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandard_947_898)
            Me.columnI_ICU_ICS = New Global.System.Data.DataColumn("I_ICU_ICS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI_ICU_ICS)
            Me.columnSection_PE = New Global.System.Data.DataColumn("Section_PE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection_PE)
            Me.columnSection_N = New Global.System.Data.DataColumn("Section_N", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSection_N)
            Me.columnModules = New Global.System.Data.DataColumn("Modules", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModules)
            Me.columnINtoIB = New Global.System.Data.DataColumn("INtoIB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINtoIB)
            Me.columnBackup = New Global.System.Data.DataColumn("Backup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackup)
            Me.columnMorsetti = New Global.System.Data.DataColumn("Morsetti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMorsetti)
            Me.columnSez_min = New Global.System.Data.DataColumn("Sez_min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSez_min)
            Me.columnIn_min = New Global.System.Data.DataColumn("In_min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn_min)
            Me.columnMax_Serie = New Global.System.Data.DataColumn("Max_Serie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_Serie)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnDIFF_A = New Global.System.Data.DataColumn("DIFF_A", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFF_A)
            Me.columnDIFF_AC = New Global.System.Data.DataColumn("DIFF_AC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFF_AC)
            Me.columnDIFF_HPI = New Global.System.Data.DataColumn("DIFF_HPI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFF_HPI)
            Me.columnDIFF_S = New Global.System.Data.DataColumn("DIFF_S", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFF_S)
            Me.columnIcc = New Global.System.Data.DataColumn("Icc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcc)
            Me.columnFile_TiQ = New Global.System.Data.DataColumn("File_TiQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFile_TiQ)
            Me.columnPOWER_DISSIPATED = New Global.System.Data.DataColumn("POWER_DISSIPATED", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOWER_DISSIPATED)
            Me.columnPOWER_DISSIPATED_REDUCED = New Global.System.Data.DataColumn("POWER_DISSIPATED_REDUCED", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOWER_DISSIPATED_REDUCED)
            Me.columnN_APPARECCHI = New Global.System.Data.DataColumn("N_APPARECCHI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_APPARECCHI)
            Me.columnART_MODIFICATO = New Global.System.Data.DataColumn("ART_MODIFICATO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MODIFICATO)
            Me.columnCALCULATED = New Global.System.Data.DataColumn("CALCULATED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALCULATED)
            Me.columnLAST_PANEL = New Global.System.Data.DataColumn("LAST_PANEL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_PANEL)
            Me.columnX100TOTSUP = New Global.System.Data.DataColumn("X100TOTSUP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX100TOTSUP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_PANEL}, true))
            Me.columnID_PANEL.AllowDBNull = false
            Me.columnID_PANEL.Unique = true
            Me.columnDescri.MaxLength = 255
            Me.columnStandard_947_898.MaxLength = 50
            Me.columnI_ICU_ICS.MaxLength = 50
            Me.columnNote.MaxLength = 536870910
            Me.columnFile_TiQ.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTIS_CONFIG_PANELSRow() As TIS_CONFIG_PANELSRow
            Return CType(Me.NewRow,TIS_CONFIG_PANELSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIS_CONFIG_PANELSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIS_CONFIG_PANELSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIS_CONFIG_PANELSRowChanged(Me, New TIS_CONFIG_PANELSRowChangeEvent(CType(e.Row,TIS_CONFIG_PANELSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIS_CONFIG_PANELSRowChanging(Me, New TIS_CONFIG_PANELSRowChangeEvent(CType(e.Row,TIS_CONFIG_PANELSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIS_CONFIG_PANELSRowDeleted(Me, New TIS_CONFIG_PANELSRowChangeEvent(CType(e.Row,TIS_CONFIG_PANELSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIS_CONFIG_PANELSRowDeleting(Me, New TIS_CONFIG_PANELSRowChangeEvent(CType(e.Row,TIS_CONFIG_PANELSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_CONFIG_PANELSRow(ByVal row As TIS_CONFIG_PANELSRow)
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
            attribute2.FixedValue = "TIS_CONFIG_PANELSDataTable"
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
    Partial Public Class TIS_CONFIG_PROJECTDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_CONFIG_PROJECTRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNORM As Global.System.Data.DataColumn
        
        Private columnEarthing_System As Global.System.Data.DataColumn
        
        Private columnCabinConfiguration As Global.System.Data.DataColumn
        
        Private columnVoltage_3F As Global.System.Data.DataColumn
        
        Private columnVoltage_1F As Global.System.Data.DataColumn
        
        Private columnDROP_VOLTAGE_PLANT As Global.System.Data.DataColumn
        
        Private columnCOSphiCCO As Global.System.Data.DataColumn
        
        Private columnSINphiCCO As Global.System.Data.DataColumn
        
        Private columnZof As Global.System.Data.DataColumn
        
        Private columnRof As Global.System.Data.DataColumn
        
        Private columnXon As Global.System.Data.DataColumn
        
        Private columnZofn As Global.System.Data.DataColumn
        
        Private columnRofn As Global.System.Data.DataColumn
        
        Private columnXof As Global.System.Data.DataColumn
        
        Private columnRon As Global.System.Data.DataColumn
        
        Private columnXofn As Global.System.Data.DataColumn
        
        Private columnMethod_cdt As Global.System.Data.DataColumn
        
        Private columnAcc As Global.System.Data.DataColumn
        
        Private columnZq As Global.System.Data.DataColumn
        
        Private columnRq As Global.System.Data.DataColumn
        
        Private columnXq As Global.System.Data.DataColumn
        
        Private columnRtIccMax As Global.System.Data.DataColumn
        
        Private columnXtIccMax As Global.System.Data.DataColumn
        
        Private columnRtIccMin As Global.System.Data.DataColumn
        
        Private columnXtIccMin As Global.System.Data.DataColumn
        
        Private columnMotori As Global.System.Data.DataColumn
        
        Private columnPMotori As Global.System.Data.DataColumn
        
        Private columnKMotori As Global.System.Data.DataColumn
        
        Private columnCalculated As Global.System.Data.DataColumn
        
        Private columnACC_INFINITA As Global.System.Data.DataColumn
        
        Private columnNORM_CALCULATED As Global.System.Data.DataColumn
        
        Private columnCABIN_DESCRIPTION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIS_CONFIG_PROJECT"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NORMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNORM
            End Get
        End Property
        
    End Class
    
End Class
