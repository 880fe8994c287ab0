Option Strict Off
Option Explicit On

Partial Public Class GalsaRelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_Technical_DatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_Technical_DatiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_SEARCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SEARCH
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
        Public ReadOnly Property ID_WMF_BLOCK_CUSTOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_WMF_BLOCK_CUSTOM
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
        Public ReadOnly Property GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUB_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUB_GROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHASE_CALIBRATION_IBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHASE_CALIBRATION_IB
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
        Public ReadOnly Property ID_ADJUSTING_PHASE_CALIBRATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ADJUSTING_PHASE_CALIBRATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CALIBRATION_NEUTRALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALIBRATION_NEUTRAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_ADJUSTING_MAGNETICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ADJUSTING_MAGNETIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_DIFF_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_DIFF_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_RESIDUAL_CURRENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RESIDUAL_CURRENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_ELECTRONICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ELECTRONIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIPO_CURVA_TCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_CURVA_TC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAX_ICCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX_ICC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_CURVE_TCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_CURVE_TC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_CURVE_I2TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_CURVE_I2T
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POWER_WATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOWER_WATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property K_RIDUZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_RIDUZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POWER_WATT_RIDUZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOWER_WATT_RIDUZ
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
        Public ReadOnly Property BACK_UP_SELEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBACK_UP_SELE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIS_Technical_DatiRow
            Get
                Return CType(Me.Rows(index),TIS_Technical_DatiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_DatiRowChanging As TIS_Technical_DatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_DatiRowChanged As TIS_Technical_DatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_DatiRowDeleting As TIS_Technical_DatiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TIS_Technical_DatiRowDeleted As TIS_Technical_DatiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTIS_Technical_DatiRow(ByVal row As TIS_Technical_DatiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_Technical_DatiRow( _
                    ByVal COUNTER As Integer,  _
                    ByVal ID_SEARCH As Integer,  _
                    ByVal ID_SYMBOL As Integer,  _
                    ByVal ID_WMF_BLOCK_CUSTOM As Integer,  _
                    ByVal ID_POLES As Integer,  _
                    ByVal GROUP As Integer,  _
                    ByVal SUB_GROUP As Integer,  _
                    ByVal PHASE_CALIBRATION_IB As Double,  _
                    ByVal PHASE_CALIBRATION As Double,  _
                    ByVal ID_ADJUSTING_PHASE_CALIBRATION As Integer,  _
                    ByVal CALIBRATION_NEUTRAL As Double,  _
                    ByVal ID_ADJUSTING_MAGNETIC As Integer,  _
                    ByVal ID_DIFF_TYPE As Integer,  _
                    ByVal ID_RESIDUAL_CURRENT As Integer,  _
                    ByVal ID_ELECTRONIC As Integer,  _
                    ByVal TIPO_CURVA_TC As Integer,  _
                    ByVal MAX_ICC As Double,  _
                    ByVal N_CURVE_TC As Integer,  _
                    ByVal N_CURVE_I2T As Integer,  _
                    ByVal POWER_WATT As Single,  _
                    ByVal K_RIDUZ As Single,  _
                    ByVal POWER_WATT_RIDUZ As Single,  _
                    ByVal ID_ART_PICTURE As Integer,  _
                    ByVal BACK_UP_SELE As String) As TIS_Technical_DatiRow
            Dim rowTIS_Technical_DatiRow As TIS_Technical_DatiRow = CType(Me.NewRow,TIS_Technical_DatiRow)
            Dim columnValuesArray() As Object = New Object() {COUNTER, ID_SEARCH, ID_SYMBOL, ID_WMF_BLOCK_CUSTOM, ID_POLES, GROUP, SUB_GROUP, PHASE_CALIBRATION_IB, PHASE_CALIBRATION, ID_ADJUSTING_PHASE_CALIBRATION, CALIBRATION_NEUTRAL, ID_ADJUSTING_MAGNETIC, ID_DIFF_TYPE, ID_RESIDUAL_CURRENT, ID_ELECTRONIC, TIPO_CURVA_TC, MAX_ICC, N_CURVE_TC, N_CURVE_I2T, POWER_WATT, K_RIDUZ, POWER_WATT_RIDUZ, ID_ART_PICTURE, BACK_UP_SELE}
            rowTIS_Technical_DatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_Technical_DatiRow)
            Return rowTIS_Technical_DatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCOUNTER(ByVal COUNTER As Integer) As TIS_Technical_DatiRow
            Return CType(Me.Rows.Find(New Object() {COUNTER}),TIS_Technical_DatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_Technical_DatiDataTable = CType(MyBase.Clone,TIS_Technical_DatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_Technical_DatiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOUNTER = MyBase.Columns("COUNTER")
            Me.columnID_SEARCH = MyBase.Columns("ID_SEARCH")
            Me.columnID_SYMBOL = MyBase.Columns("ID_SYMBOL")
            Me.columnID_WMF_BLOCK_CUSTOM = MyBase.Columns("ID_WMF_BLOCK_CUSTOM")
            Me.columnID_POLES = MyBase.Columns("ID_POLES")
            Me.columnGROUP = MyBase.Columns("GROUP")
            Me.columnSUB_GROUP = MyBase.Columns("SUB_GROUP")
            Me.columnPHASE_CALIBRATION_IB = MyBase.Columns("PHASE_CALIBRATION_IB")
            Me.columnPHASE_CALIBRATION = MyBase.Columns("PHASE_CALIBRATION")
            Me.columnID_ADJUSTING_PHASE_CALIBRATION = MyBase.Columns("ID_ADJUSTING_PHASE_CALIBRATION")
            Me.columnCALIBRATION_NEUTRAL = MyBase.Columns("CALIBRATION_NEUTRAL")
            Me.columnID_ADJUSTING_MAGNETIC = MyBase.Columns("ID_ADJUSTING_MAGNETIC")
            Me.columnID_DIFF_TYPE = MyBase.Columns("ID_DIFF_TYPE")
            Me.columnID_RESIDUAL_CURRENT = MyBase.Columns("ID_RESIDUAL_CURRENT")
            Me.columnID_ELECTRONIC = MyBase.Columns("ID_ELECTRONIC")
            Me.columnTIPO_CURVA_TC = MyBase.Columns("TIPO_CURVA_TC")
            Me.columnMAX_ICC = MyBase.Columns("MAX_ICC")
            Me.columnN_CURVE_TC = MyBase.Columns("N_CURVE_TC")
            Me.columnN_CURVE_I2T = MyBase.Columns("N_CURVE_I2T")
            Me.columnPOWER_WATT = MyBase.Columns("POWER_WATT")
            Me.columnK_RIDUZ = MyBase.Columns("K_RIDUZ")
            Me.columnPOWER_WATT_RIDUZ = MyBase.Columns("POWER_WATT_RIDUZ")
            Me.columnID_ART_PICTURE = MyBase.Columns("ID_ART_PICTURE")
            Me.columnBACK_UP_SELE = MyBase.Columns("BACK_UP_SELE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOUNTER = New Global.System.Data.DataColumn("COUNTER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTER)
            Me.columnID_SEARCH = New Global.System.Data.DataColumn("ID_SEARCH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SEARCH)
            Me.columnID_SYMBOL = New Global.System.Data.DataColumn("ID_SYMBOL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SYMBOL)
            Me.columnID_WMF_BLOCK_CUSTOM = New Global.System.Data.DataColumn("ID_WMF_BLOCK_CUSTOM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_WMF_BLOCK_CUSTOM)
            Me.columnID_POLES = New Global.System.Data.DataColumn("ID_POLES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_POLES)
            Me.columnGROUP = New Global.System.Data.DataColumn("GROUP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUP)
            Me.columnSUB_GROUP = New Global.System.Data.DataColumn("SUB_GROUP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_GROUP)
            Me.columnPHASE_CALIBRATION_IB = New Global.System.Data.DataColumn("PHASE_CALIBRATION_IB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHASE_CALIBRATION_IB)
            Me.columnPHASE_CALIBRATION = New Global.System.Data.DataColumn("PHASE_CALIBRATION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHASE_CALIBRATION)
            Me.columnID_ADJUSTING_PHASE_CALIBRATION = New Global.System.Data.DataColumn("ID_ADJUSTING_PHASE_CALIBRATION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ADJUSTING_PHASE_CALIBRATION)
            Me.columnCALIBRATION_NEUTRAL = New Global.System.Data.DataColumn("CALIBRATION_NEUTRAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALIBRATION_NEUTRAL)
            Me.columnID_ADJUSTING_MAGNETIC = New Global.System.Data.DataColumn("ID_ADJUSTING_MAGNETIC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ADJUSTING_MAGNETIC)
            Me.columnID_DIFF_TYPE = New Global.System.Data.DataColumn("ID_DIFF_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_DIFF_TYPE)
            Me.columnID_RESIDUAL_CURRENT = New Global.System.Data.DataColumn("ID_RESIDUAL_CURRENT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RESIDUAL_CURRENT)
            Me.columnID_ELECTRONIC = New Global.System.Data.DataColumn("ID_ELECTRONIC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ELECTRONIC)
            Me.columnTIPO_CURVA_TC = New Global.System.Data.DataColumn("TIPO_CURVA_TC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_CURVA_TC)
            Me.columnMAX_ICC = New Global.System.Data.DataColumn("MAX_ICC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX_ICC)
            Me.columnN_CURVE_TC = New Global.System.Data.DataColumn("N_CURVE_TC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_CURVE_TC)
            Me.columnN_CURVE_I2T = New Global.System.Data.DataColumn("N_CURVE_I2T", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_CURVE_I2T)
            Me.columnPOWER_WATT = New Global.System.Data.DataColumn("POWER_WATT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOWER_WATT)
            Me.columnK_RIDUZ = New Global.System.Data.DataColumn("K_RIDUZ", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_RIDUZ)
            Me.columnPOWER_WATT_RIDUZ = New Global.System.Data.DataColumn("POWER_WATT_RIDUZ", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOWER_WATT_RIDUZ)
            Me.columnID_ART_PICTURE = New Global.System.Data.DataColumn("ID_ART_PICTURE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ART_PICTURE)
            Me.columnBACK_UP_SELE = New Global.System.Data.DataColumn("BACK_UP_SELE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBACK_UP_SELE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOUNTER}, true))
            Me.columnCOUNTER.AllowDBNull = false
            Me.columnCOUNTER.Unique = true
            Me.columnBACK_UP_SELE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTIS_Technical_DatiRow() As TIS_Technical_DatiRow
            Return CType(Me.NewRow,TIS_Technical_DatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIS_Technical_DatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIS_Technical_DatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TIS_Technical_DatiRowChangedEvent) Is Nothing) Then
                RaiseEvent TIS_Technical_DatiRowChanged(Me, New TIS_Technical_DatiRowChangeEvent(CType(e.Row,TIS_Technical_DatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TIS_Technical_DatiRowChangingEvent) Is Nothing) Then
                RaiseEvent TIS_Technical_DatiRowChanging(Me, New TIS_Technical_DatiRowChangeEvent(CType(e.Row,TIS_Technical_DatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TIS_Technical_DatiRowDeletedEvent) Is Nothing) Then
                RaiseEvent TIS_Technical_DatiRowDeleted(Me, New TIS_Technical_DatiRowChangeEvent(CType(e.Row,TIS_Technical_DatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TIS_Technical_DatiRowDeletingEvent) Is Nothing) Then
                RaiseEvent TIS_Technical_DatiRowDeleting(Me, New TIS_Technical_DatiRowChangeEvent(CType(e.Row,TIS_Technical_DatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTIS_Technical_DatiRow(ByVal row As TIS_Technical_DatiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
