Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_GROUPDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_GROUPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIS_GROUPRowDeleting(Me, New TIS_GROUPRowChangeEvent(CType(e.Row,TIS_GROUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_GROUPRow(ByVal row As TIS_GROUPRow)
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
            attribute2.FixedValue = "TIS_GROUPDataTable"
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
    Partial Public Class TIS_PRODUCT_LEGEND_DATIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_PRODUCT_LEGEND_DATIRow)
        
        Private columnPRODUCT_ID As Global.System.Data.DataColumn
        
        Private columnTRF As Global.System.Data.DataColumn
        
        Private columnGE As Global.System.Data.DataColumn
        
        Private columnVOLTAGE_3F As Global.System.Data.DataColumn
        
        Private columnPE_N_SEPARATED As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNOTE As Global.System.Data.DataColumn
        
        Private columnLINE_PHASES As Global.System.Data.DataColumn
        
        Private columnID_CARICO As Global.System.Data.DataColumn
        
        Private columnPOWER As Global.System.Data.DataColumn
        
        Private columnKU As Global.System.Data.DataColumn
        
        Private columnKC As Global.System.Data.DataColumn
        
        Private columnREAL_POWER As Global.System.Data.DataColumn
        
        Private columnUNITA As Global.System.Data.DataColumn
        
        Private columnCURRENT As Global.System.Data.DataColumn
        
        Private columnCOS_PHI_MEDIO As Global.System.Data.DataColumn
        
        Private columnRENDIMENTO As Global.System.Data.DataColumn
        
        Private columnARMONICHE As Global.System.Data.DataColumn
        
        Private columnRATED_POWER_P As Global.System.Data.DataColumn
        
        Private columnRATED_POWER_Q As Global.System.Data.DataColumn
        
        Private columnSFASAMENTO_L1 As Global.System.Data.DataColumn
        
        Private columnSFASAMENTO_L2 As Global.System.Data.DataColumn
        
        Private columnSFASAMENTO_L3 As Global.System.Data.DataColumn
        
        Private columnREAL_CURRENT_L1 As Global.System.Data.DataColumn
        
        Private columnREAL_CURRENT_L2 As Global.System.Data.DataColumn
        
        Private columnREAL_CURRENT_L3 As Global.System.Data.DataColumn
        
        Private columnREAL_CURRENT_N As Global.System.Data.DataColumn
        
        Private columnCOS_PHI_L1 As Global.System.Data.DataColumn
        
        Private columnCOS_PHI_L2 As Global.System.Data.DataColumn
        
        Private columnCOS_PHI_L3 As Global.System.Data.DataColumn
        
        Private columnI_L1_A As Global.System.Data.DataColumn
        
        Private columnI_L2_A As Global.System.Data.DataColumn
        
        Private columnI_L3_A As Global.System.Data.DataColumn
        
        Private columnI_L1_R As Global.System.Data.DataColumn
        
        Private columnI_L2_R As Global.System.Data.DataColumn
        
        Private columnI_L3_R As Global.System.Data.DataColumn
        
        Private columnSIN_PHI_L1 As Global.System.Data.DataColumn
        
        Private columnSIN_PHI_L2 As Global.System.Data.DataColumn
        
        Private columnSIN_PHI_L3 As Global.System.Data.DataColumn
        
        Private columnICC_MAX_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_MAX_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MAX_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MAX_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MAX_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MAX_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MAX_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MAX_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MAX_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MAX_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MIN_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MIN_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MIN_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MIN_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MIN_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MIN_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MIN_BEGIN_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MIN_END_OF_LINE As Global.System.Data.DataColumn
        
        Private columnICC_MAX_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_MAX_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MAX_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MAX_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MAX_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MAX_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MAX_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MAX_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MAX_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MAX_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MIN_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FF_MIN_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MIN_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FN_MIN_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MIN_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPE_MIN_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MIN_BEGIN_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnICC_FPEN_MIN_END_OF_LINE_GE As Global.System.Data.DataColumn
        
        Private columnVISUALIZZA_CONDUTTURA As Global.System.Data.DataColumn
        
        Private columnLINK_TO_MATERIAL As Global.System.Data.DataColumn
        
        Private columnLINK_TO_INSULATOR As Global.System.Data.DataColumn
        
        Private columnLINK_TO_CABLE_TYPE As Global.System.Data.DataColumn
        
        Private columnLINK_TO_INSTALLATION_GROUP As Global.System.Data.DataColumn
        
        Private columnLINK_TO_INSTALLATION_TYPE As Global.System.Data.DataColumn
        
        Private columnTemperature As Global.System.Data.DataColumn
        
        Private columnK_TEMPERATURE As Global.System.Data.DataColumn
        
        Private columnGROUPED_CIRCUITS As Global.System.Data.DataColumn
        
        Private columnK_GROUPING As Global.System.Data.DataColumn
        
        Private columnN_PASS As Global.System.Data.DataColumn
        
        Private columnK_USER As Global.System.Data.DataColumn
        
        Private columnLINK_TO_UPSTREAM As Global.System.Data.DataColumn
        
        Private columnLINK_TO_DOWNSTREAM As Global.System.Data.DataColumn
        
        Private columnLINK_INTERNAL As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_F As Global.System.Data.DataColumn
        
        Private columnLINK_NUMBER_OF_F As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_N As Global.System.Data.DataColumn
        
        Private columnLINK_NUMBER_OF_N As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_PE As Global.System.Data.DataColumn
        
        Private columnLINK_NUMBER_OF_PE As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_PEN As Global.System.Data.DataColumn
        
        Private columnLINK_NUMBER_OF_PEN As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_INTERNAL_F As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_INTERNAL_PAR_F As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_INTERNAL_N As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_INTERNAL_PAR_N As Global.System.Data.DataColumn
        
        Private columnIZ_RATED_F As Global.System.Data.DataColumn
        
        Private columnIZ_REAL_F As Global.System.Data.DataColumn
        
        Private columnIZ_RATED_N As Global.System.Data.DataColumn
        
        Private columnIZ_REAL_N As Global.System.Data.DataColumn
        
        Private columnIZ_RATED_PEN As Global.System.Data.DataColumn
        
        Private columnIZ_REAL_PEN As Global.System.Data.DataColumn
        
        Private columnDROP_VOLTAGE_REAL As Global.System.Data.DataColumn
        
        Private columnDROP_VOLTAGE_MAX_LINE As Global.System.Data.DataColumn
        
        Private columnPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnPERCENTAGE_TOTAL As Global.System.Data.DataColumn
        
        Private columnID_SYMBOL As Global.System.Data.DataColumn
        
        Private columnID_POLES As Global.System.Data.DataColumn
        
        Private columnID_ELECTRONIC As Global.System.Data.DataColumn
        
        Private columnIN_FIGLI As Global.System.Data.DataColumn
        
        Private columnCURRENT_SWITCH As Global.System.Data.DataColumn
        
        Private columnDESCRI_ART As Global.System.Data.DataColumn
        
        Private columnARTICLE As Global.System.Data.DataColumn
        
        Private columnDIFF As Global.System.Data.DataColumn
        
        Private columnID_ADJUSTING_PHASE_CALIBRATION As Global.System.Data.DataColumn
        
        Private columnVALUE_ADJUSTING_PHASE_CALIBRATION As Global.System.Data.DataColumn
        
        Private columnRATED_CURRENT As Global.System.Data.DataColumn
        
        Private columnRATED_CURRENT_N As Global.System.Data.DataColumn
        
        Private columnPROTEZIONE_NEUTRO As Global.System.Data.DataColumn
        
        Private columnID_ADJUSTING_MAGNETIC As Global.System.Data.DataColumn
        
        Private columnADJUSTING_MAGNETIC As Global.System.Data.DataColumn
        
        Private columnMAGNETIC_DELAY As Global.System.Data.DataColumn
        
        Private columnID_RESIDUAL_CURRENT As Global.System.Data.DataColumn
        
        Private columnVALUE_RESIDUAL_CURRENT As Global.System.Data.DataColumn
        
        Private columnDELAY_RESIDUAL_CURRENT As Global.System.Data.DataColumn
        
        Private columnTEMPO_TERMICO As Global.System.Data.DataColumn
        
        Private columnENERGIA_COSTANTE As Global.System.Data.DataColumn
        
        Private columnPI As Global.System.Data.DataColumn
        
        Private columnBACK_UP_SELE As Global.System.Data.DataColumn
        
        Private columnBACK_UP_SELE_NONNO As Global.System.Data.DataColumn
        
        Private columnBACKUP As Global.System.Data.DataColumn
        
        Private columnBACKUP_VALUE As Global.System.Data.DataColumn
        
        Private columnSELETTIVITA_H_L As Global.System.Data.DataColumn
        
        Private columnSELETTIVITA_VALUE As Global.System.Data.DataColumn
        
        Private columnTERMINALS As Global.System.Data.DataColumn
        
        Private columnCODE_TERMINAL As Global.System.Data.DataColumn
        
        Private columnDIM_TERMINAL As Global.System.Data.DataColumn
        
        Private columnARTICLE_BLOCKED As Global.System.Data.DataColumn
        
        Private columnSECTION_BLOCKED As Global.System.Data.DataColumn
        
        Private columnGROUP As Global.System.Data.DataColumn
        
        Private columnKEY_BLINDO As Global.System.Data.DataColumn
        
        Private columnEarthing_System As Global.System.Data.DataColumn
        
        Private columnUPS As Global.System.Data.DataColumn
        
        Private columnTRF_BT As Global.System.Data.DataColumn
        
        Private columnVOLTAGE_1F As Global.System.Data.DataColumn
        
        Private columnBLINDO_KEY As Global.System.Data.DataColumn
        
        Private columnBLINDO_COSTRUTTORE As Global.System.Data.DataColumn
        
        Private columnPOWER_DISSIPATED As Global.System.Data.DataColumn
        
        Private columnPOWER_DISSIPATED_REDUCED As Global.System.Data.DataColumn
        
        Private columnK_REDUCTION_DISSIPATION As Global.System.Data.DataColumn
        
        Private columnX100TOTSUP As Global.System.Data.DataColumn
        
        Private columnSIGLA_CAVO As Global.System.Data.DataColumn
        
        Private columnINTERBLOCCO As Global.System.Data.DataColumn
        
        Private columnLINK_SECTION_F1 As Global.System.Data.DataColumn
        
        Private columnID_SYMBOL1 As Global.System.Data.DataColumn
        
        Private columnID_ELECTRONIC1 As Global.System.Data.DataColumn
        
        Public Event TIS_PRODUCT_LEGEND_DATIRowChanging As TIS_PRODUCT_LEGEND_DATIRowChangeEventHandler
        
        Public Event TIS_PRODUCT_LEGEND_DATIRowChanged As TIS_PRODUCT_LEGEND_DATIRowChangeEventHandler
        
        Public Event TIS_PRODUCT_LEGEND_DATIRowDeleting As TIS_PRODUCT_LEGEND_DATIRowChangeEventHandler
        
        Public Event TIS_PRODUCT_LEGEND_DATIRowDeleted As TIS_PRODUCT_LEGEND_DATIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIS_PRODUCT_LEGEND_DATI"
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
        Public ReadOnly Property PRODUCT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODUCT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOLTAGE_3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLTAGE_3F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PE_N_SEPARATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPE_N_SEPARATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINE_PHASESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINE_PHASES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_CARICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CARICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOWER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REAL_POWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAL_POWER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CURRENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURRENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COS_PHI_MEDIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOS_PHI_MEDIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RENDIMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRENDIMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARMONICHEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARMONICHE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RATED_POWER_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATED_POWER_P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RATED_POWER_QColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATED_POWER_Q
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SFASAMENTO_L1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFASAMENTO_L1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SFASAMENTO_L2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFASAMENTO_L2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SFASAMENTO_L3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFASAMENTO_L3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REAL_CURRENT_L1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAL_CURRENT_L1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REAL_CURRENT_L2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAL_CURRENT_L2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REAL_CURRENT_L3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAL_CURRENT_L3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REAL_CURRENT_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAL_CURRENT_N
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COS_PHI_L1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOS_PHI_L1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COS_PHI_L2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOS_PHI_L2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COS_PHI_L3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOS_PHI_L3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I_L1_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_L1_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I_L2_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_L2_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I_L3_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_L3_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I_L1_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_L1_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I_L2_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_L2_R
            End Get
        End Property
        
    End Class
    
End Class
