Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_CONFIG_PROJECTDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_CONFIG_PROJECTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Earthing_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEarthing_System
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CabinConfigurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabinConfiguration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Voltage_3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoltage_3F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Voltage_1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoltage_1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DROP_VOLTAGE_PLANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDROP_VOLTAGE_PLANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COSphiCCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOSphiCCO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SINphiCCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINphiCCO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZofnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZofn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RofnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRofn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XofnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXofn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Method_cdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_cdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RtIccMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRtIccMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XtIccMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXtIccMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RtIccMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRtIccMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XtIccMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXtIccMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PMotoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMotori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KMotoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKMotori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalculatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalculated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACC_INFINITAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_INFINITA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NORM_CALCULATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNORM_CALCULATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CABIN_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCABIN_DESCRIPTION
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_CONFIG_PROJECTRow
            Get
                Return CType(Me.Rows(index),TIS_CONFIG_PROJECTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PROJECTRowChanging As TIS_CONFIG_PROJECTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PROJECTRowChanged As TIS_CONFIG_PROJECTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PROJECTRowDeleting As TIS_CONFIG_PROJECTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_CONFIG_PROJECTRowDeleted As TIS_CONFIG_PROJECTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_CONFIG_PROJECTRow(ByVal row As TIS_CONFIG_PROJECTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_CONFIG_PROJECTRow( _
                    ByVal ID As Integer,  _
                    ByVal NORM As Integer,  _
                    ByVal Earthing_System As String,  _
                    ByVal CabinConfiguration As Integer,  _
                    ByVal Voltage_3F As Integer,  _
                    ByVal Voltage_1F As Integer,  _
                    ByVal DROP_VOLTAGE_PLANT As Single,  _
                    ByVal COSphiCCO As Double,  _
                    ByVal SINphiCCO As Double,  _
                    ByVal Zof As Single,  _
                    ByVal Rof As Single,  _
                    ByVal Xon As Single,  _
                    ByVal Zofn As Single,  _
                    ByVal Rofn As Single,  _
                    ByVal Xof As Single,  _
                    ByVal Ron As Single,  _
                    ByVal Xofn As Single,  _
                    ByVal Method_cdt As String,  _
                    ByVal Acc As Single,  _
                    ByVal Zq As Single,  _
                    ByVal Rq As Single,  _
                    ByVal Xq As Single,  _
                    ByVal RtIccMax As Single,  _
                    ByVal XtIccMax As Single,  _
                    ByVal RtIccMin As Single,  _
                    ByVal XtIccMin As Single,  _
                    ByVal Motori As Boolean,  _
                    ByVal PMotori As Single,  _
                    ByVal KMotori As Single,  _
                    ByVal Calculated As Boolean,  _
                    ByVal ACC_INFINITA As Boolean,  _
                    ByVal NORM_CALCULATED As Integer,  _
                    ByVal CABIN_DESCRIPTION As String) As TIS_CONFIG_PROJECTRow
            Dim rowTIS_CONFIG_PROJECTRow As TIS_CONFIG_PROJECTRow = CType(Me.NewRow,TIS_CONFIG_PROJECTRow)
            Dim columnValuesArray() As Object = New Object() {ID, NORM, Earthing_System, CabinConfiguration, Voltage_3F, Voltage_1F, DROP_VOLTAGE_PLANT, COSphiCCO, SINphiCCO, Zof, Rof, Xon, Zofn, Rofn, Xof, Ron, Xofn, Method_cdt, Acc, Zq, Rq, Xq, RtIccMax, XtIccMax, RtIccMin, XtIccMin, Motori, PMotori, KMotori, Calculated, ACC_INFINITA, NORM_CALCULATED, CABIN_DESCRIPTION}
            rowTIS_CONFIG_PROJECTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_CONFIG_PROJECTRow)
            Return rowTIS_CONFIG_PROJECTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TIS_CONFIG_PROJECTRow
            Return CType(Me.Rows.Find(New Object() {ID}),TIS_CONFIG_PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_CONFIG_PROJECTDataTable = CType(MyBase.Clone,TIS_CONFIG_PROJECTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_CONFIG_PROJECTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNORM = MyBase.Columns("NORM")
            Me.columnEarthing_System = MyBase.Columns("Earthing_System")
            Me.columnCabinConfiguration = MyBase.Columns("CabinConfiguration")
            Me.columnVoltage_3F = MyBase.Columns("Voltage_3F")
            Me.columnVoltage_1F = MyBase.Columns("Voltage_1F")
            Me.columnDROP_VOLTAGE_PLANT = MyBase.Columns("DROP_VOLTAGE_PLANT")
            Me.columnCOSphiCCO = MyBase.Columns("COSphiCCO")
            Me.columnSINphiCCO = MyBase.Columns("SINphiCCO")
            Me.columnZof = MyBase.Columns("Zof")
            Me.columnRof = MyBase.Columns("Rof")
            Me.columnXon = MyBase.Columns("Xon")
            Me.columnZofn = MyBase.Columns("Zofn")
            Me.columnRofn = MyBase.Columns("Rofn")
            Me.columnXof = MyBase.Columns("Xof")
            Me.columnRon = MyBase.Columns("Ron")
            Me.columnXofn = MyBase.Columns("Xofn")
            Me.columnMethod_cdt = MyBase.Columns("Method_cdt")
            Me.columnAcc = MyBase.Columns("Acc")
            Me.columnZq = MyBase.Columns("Zq")
            Me.columnRq = MyBase.Columns("Rq")
            Me.columnXq = MyBase.Columns("Xq")
            Me.columnRtIccMax = MyBase.Columns("RtIccMax")
            Me.columnXtIccMax = MyBase.Columns("XtIccMax")
            Me.columnRtIccMin = MyBase.Columns("RtIccMin")
            Me.columnXtIccMin = MyBase.Columns("XtIccMin")
            Me.columnMotori = MyBase.Columns("Motori")
            Me.columnPMotori = MyBase.Columns("PMotori")
            Me.columnKMotori = MyBase.Columns("KMotori")
            Me.columnCalculated = MyBase.Columns("Calculated")
            Me.columnACC_INFINITA = MyBase.Columns("ACC_INFINITA")
            Me.columnNORM_CALCULATED = MyBase.Columns("NORM_CALCULATED")
            Me.columnCABIN_DESCRIPTION = MyBase.Columns("CABIN_DESCRIPTION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNORM = New Global.System.Data.DataColumn("NORM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNORM)
            Me.columnEarthing_System = New Global.System.Data.DataColumn("Earthing_System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEarthing_System)
            Me.columnCabinConfiguration = New Global.System.Data.DataColumn("CabinConfiguration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabinConfiguration)
            Me.columnVoltage_3F = New Global.System.Data.DataColumn("Voltage_3F", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoltage_3F)
            Me.columnVoltage_1F = New Global.System.Data.DataColumn("Voltage_1F", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoltage_1F)
            Me.columnDROP_VOLTAGE_PLANT = New Global.System.Data.DataColumn("DROP_VOLTAGE_PLANT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDROP_VOLTAGE_PLANT)
            Me.columnCOSphiCCO = New Global.System.Data.DataColumn("COSphiCCO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOSphiCCO)
            Me.columnSINphiCCO = New Global.System.Data.DataColumn("SINphiCCO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINphiCCO)
            Me.columnZof = New Global.System.Data.DataColumn("Zof", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZof)
            Me.columnRof = New Global.System.Data.DataColumn("Rof", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRof)
            Me.columnXon = New Global.System.Data.DataColumn("Xon", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXon)
            Me.columnZofn = New Global.System.Data.DataColumn("Zofn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZofn)
            Me.columnRofn = New Global.System.Data.DataColumn("Rofn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRofn)
            Me.columnXof = New Global.System.Data.DataColumn("Xof", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXof)
            Me.columnRon = New Global.System.Data.DataColumn("Ron", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRon)
            Me.columnXofn = New Global.System.Data.DataColumn("Xofn", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXofn)
            Me.columnMethod_cdt = New Global.System.Data.DataColumn("Method_cdt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_cdt)
            Me.columnAcc = New Global.System.Data.DataColumn("Acc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc)
            Me.columnZq = New Global.System.Data.DataColumn("Zq", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZq)
            Me.columnRq = New Global.System.Data.DataColumn("Rq", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRq)
            Me.columnXq = New Global.System.Data.DataColumn("Xq", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXq)
            Me.columnRtIccMax = New Global.System.Data.DataColumn("RtIccMax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRtIccMax)
            Me.columnXtIccMax = New Global.System.Data.DataColumn("XtIccMax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXtIccMax)
            Me.columnRtIccMin = New Global.System.Data.DataColumn("RtIccMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRtIccMin)
            Me.columnXtIccMin = New Global.System.Data.DataColumn("XtIccMin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXtIccMin)
            Me.columnMotori = New Global.System.Data.DataColumn("Motori", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotori)
            Me.columnPMotori = New Global.System.Data.DataColumn("PMotori", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMotori)
            Me.columnKMotori = New Global.System.Data.DataColumn("KMotori", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKMotori)
            Me.columnCalculated = New Global.System.Data.DataColumn("Calculated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculated)
            Me.columnACC_INFINITA = New Global.System.Data.DataColumn("ACC_INFINITA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_INFINITA)
            Me.columnNORM_CALCULATED = New Global.System.Data.DataColumn("NORM_CALCULATED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNORM_CALCULATED)
            Me.columnCABIN_DESCRIPTION = New Global.System.Data.DataColumn("CABIN_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCABIN_DESCRIPTION)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnEarthing_System.MaxLength = 50
            Me.columnMethod_cdt.MaxLength = 50
            Me.columnCABIN_DESCRIPTION.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTIS_CONFIG_PROJECTRow() As TIS_CONFIG_PROJECTRow
            Return CType(Me.NewRow,TIS_CONFIG_PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIS_CONFIG_PROJECTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIS_CONFIG_PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIS_CONFIG_PROJECTRowChanged(Me, New TIS_CONFIG_PROJECTRowChangeEvent(CType(e.Row,TIS_CONFIG_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIS_CONFIG_PROJECTRowChanging(Me, New TIS_CONFIG_PROJECTRowChangeEvent(CType(e.Row,TIS_CONFIG_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIS_CONFIG_PROJECTRowDeleted(Me, New TIS_CONFIG_PROJECTRowChangeEvent(CType(e.Row,TIS_CONFIG_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIS_CONFIG_PROJECTRowDeleting(Me, New TIS_CONFIG_PROJECTRowChangeEvent(CType(e.Row,TIS_CONFIG_PROJECTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_CONFIG_PROJECTRow(ByVal row As TIS_CONFIG_PROJECTRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
