Option Strict Off
Option Explicit On

Partial Public Class PRJGalsarelDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIS_PRODUCT_LEGEND_DATIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTIS_PRODUCT_LEGEND_DATIRow( _
                    ByVal PRODUCT_ID As Integer,  _
                    ByVal TRF As Integer,  _
                    ByVal GE As Integer,  _
                    ByVal VOLTAGE_3F As Integer,  _
                    ByVal PE_N_SEPARATED As Boolean,  _
                    ByVal Description As String,  _
                    ByVal NOTE As String,  _
                    ByVal LINE_PHASES As String,  _
                    ByVal ID_CARICO As Integer,  _
                    ByVal POWER As Single,  _
                    ByVal KU As Single,  _
                    ByVal KC As Single,  _
                    ByVal REAL_POWER As Single,  _
                    ByVal UNITA As String,  _
                    ByVal CURRENT As Single,  _
                    ByVal COS_PHI_MEDIO As Single,  _
                    ByVal RENDIMENTO As Single,  _
                    ByVal ARMONICHE As Boolean,  _
                    ByVal RATED_POWER_P As Single,  _
                    ByVal RATED_POWER_Q As Single,  _
                    ByVal SFASAMENTO_L1 As String,  _
                    ByVal SFASAMENTO_L2 As String,  _
                    ByVal SFASAMENTO_L3 As String,  _
                    ByVal REAL_CURRENT_L1 As Single,  _
                    ByVal REAL_CURRENT_L2 As Single,  _
                    ByVal REAL_CURRENT_L3 As Single,  _
                    ByVal REAL_CURRENT_N As Single,  _
                    ByVal COS_PHI_L1 As Single,  _
                    ByVal COS_PHI_L2 As Single,  _
                    ByVal COS_PHI_L3 As Single,  _
                    ByVal I_L1_A As Single,  _
                    ByVal I_L2_A As Single,  _
                    ByVal I_L3_A As Single,  _
                    ByVal I_L1_R As Single,  _
                    ByVal I_L2_R As Single,  _
                    ByVal I_L3_R As Single,  _
                    ByVal SIN_PHI_L1 As Single,  _
                    ByVal SIN_PHI_L2 As Single,  _
                    ByVal SIN_PHI_L3 As Single,  _
                    ByVal ICC_MAX_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_MAX_END_OF_LINE As Single,  _
                    ByVal ICC_FF_MAX_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FF_MAX_END_OF_LINE As Single,  _
                    ByVal ICC_FN_MAX_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FN_MAX_END_OF_LINE As Single,  _
                    ByVal ICC_FPE_MAX_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FPE_MAX_END_OF_LINE As Single,  _
                    ByVal ICC_FPEN_MAX_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FPEN_MAX_END_OF_LINE As Single,  _
                    ByVal ICC_FF_MIN_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FF_MIN_END_OF_LINE As Single,  _
                    ByVal ICC_FN_MIN_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FN_MIN_END_OF_LINE As Single,  _
                    ByVal ICC_FPE_MIN_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FPE_MIN_END_OF_LINE As Single,  _
                    ByVal ICC_FPEN_MIN_BEGIN_OF_LINE As Single,  _
                    ByVal ICC_FPEN_MIN_END_OF_LINE As Single,  _
                    ByVal ICC_MAX_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_MAX_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FF_MAX_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FF_MAX_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FN_MAX_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FN_MAX_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FPE_MAX_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FPE_MAX_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FPEN_MAX_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FPEN_MAX_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FF_MIN_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FF_MIN_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FN_MIN_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FN_MIN_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FPE_MIN_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FPE_MIN_END_OF_LINE_GE As Single,  _
                    ByVal ICC_FPEN_MIN_BEGIN_OF_LINE_GE As Single,  _
                    ByVal ICC_FPEN_MIN_END_OF_LINE_GE As Single,  _
                    ByVal VISUALIZZA_CONDUTTURA As Boolean,  _
                    ByVal LINK_TO_MATERIAL As String,  _
                    ByVal LINK_TO_INSULATOR As String,  _
                    ByVal LINK_TO_CABLE_TYPE As Short,  _
                    ByVal LINK_TO_INSTALLATION_GROUP As Short,  _
                    ByVal LINK_TO_INSTALLATION_TYPE As Short,  _
                    ByVal Temperature As Short,  _
                    ByVal K_TEMPERATURE As Single,  _
                    ByVal GROUPED_CIRCUITS As Short,  _
                    ByVal K_GROUPING As Single,  _
                    ByVal N_PASS As Integer,  _
                    ByVal K_USER As Single,  _
                    ByVal LINK_TO_UPSTREAM As Single,  _
                    ByVal LINK_TO_DOWNSTREAM As Single,  _
                    ByVal LINK_INTERNAL As Single,  _
                    ByVal LINK_SECTION_F As Single,  _
                    ByVal LINK_NUMBER_OF_F As Integer,  _
                    ByVal LINK_SECTION_N As Single,  _
                    ByVal LINK_NUMBER_OF_N As Integer,  _
                    ByVal LINK_SECTION_PE As Single,  _
                    ByVal LINK_NUMBER_OF_PE As Integer,  _
                    ByVal LINK_SECTION_PEN As Single,  _
                    ByVal LINK_NUMBER_OF_PEN As Integer,  _
                    ByVal LINK_SECTION_INTERNAL_F As String,  _
                    ByVal LINK_SECTION_INTERNAL_PAR_F As Integer,  _
                    ByVal LINK_SECTION_INTERNAL_N As String,  _
                    ByVal LINK_SECTION_INTERNAL_PAR_N As Integer,  _
                    ByVal IZ_RATED_F As Single,  _
                    ByVal IZ_REAL_F As Integer,  _
                    ByVal IZ_RATED_N As Single,  _
                    ByVal IZ_REAL_N As Single,  _
                    ByVal IZ_RATED_PEN As Single,  _
                    ByVal IZ_REAL_PEN As Single,  _
                    ByVal DROP_VOLTAGE_REAL As Single,  _
                    ByVal DROP_VOLTAGE_MAX_LINE As Single,  _
                    ByVal PERCENTAGE As Single,  _
                    ByVal PERCENTAGE_TOTAL As Single,  _
                    ByVal ID_SYMBOL As Integer,  _
                    ByVal ID_POLES As Integer,  _
                    ByVal ID_ELECTRONIC As Byte,  _
                    ByVal IN_FIGLI As Single,  _
                    ByVal CURRENT_SWITCH As Single,  _
                    ByVal DESCRI_ART As String,  _
                    ByVal ARTICLE As String,  _
                    ByVal DIFF As String,  _
                    ByVal ID_ADJUSTING_PHASE_CALIBRATION As Integer,  _
                    ByVal VALUE_ADJUSTING_PHASE_CALIBRATION As Single,  _
                    ByVal RATED_CURRENT As Single,  _
                    ByVal RATED_CURRENT_N As Single,  _
                    ByVal PROTEZIONE_NEUTRO As Integer,  _
                    ByVal ID_ADJUSTING_MAGNETIC As Integer,  _
                    ByVal ADJUSTING_MAGNETIC As Single,  _
                    ByVal MAGNETIC_DELAY As Single,  _
                    ByVal ID_RESIDUAL_CURRENT As Single,  _
                    ByVal VALUE_RESIDUAL_CURRENT As Single,  _
                    ByVal DELAY_RESIDUAL_CURRENT As Single,  _
                    ByVal TEMPO_TERMICO As Single,  _
                    ByVal ENERGIA_COSTANTE As Boolean,  _
                    ByVal PI As Single,  _
                    ByVal BACK_UP_SELE As String,  _
                    ByVal BACK_UP_SELE_NONNO As String,  _
                    ByVal BACKUP As Boolean,  _
                    ByVal BACKUP_VALUE As Single,  _
                    ByVal SELETTIVITA_H_L As String,  _
                    ByVal SELETTIVITA_VALUE As String,  _
                    ByVal TERMINALS As Boolean,  _
                    ByVal CODE_TERMINAL As String,  _
                    ByVal DIM_TERMINAL As Integer,  _
                    ByVal ARTICLE_BLOCKED As Boolean,  _
                    ByVal SECTION_BLOCKED As Boolean,  _
                    ByVal GROUP As Integer,  _
                    ByVal KEY_BLINDO As String,  _
                    ByVal Earthing_System As String,  _
                    ByVal UPS As Integer,  _
                    ByVal TRF_BT As Integer,  _
                    ByVal VOLTAGE_1F As Integer,  _
                    ByVal BLINDO_KEY As String,  _
                    ByVal BLINDO_COSTRUTTORE As Integer,  _
                    ByVal POWER_DISSIPATED As Single,  _
                    ByVal POWER_DISSIPATED_REDUCED As Single,  _
                    ByVal K_REDUCTION_DISSIPATION As Single,  _
                    ByVal X100TOTSUP As Boolean,  _
                    ByVal SIGLA_CAVO As String,  _
                    ByVal INTERBLOCCO As Integer,  _
                    ByVal LINK_SECTION_F1 As Double,  _
                    ByVal ID_SYMBOL1 As Double,  _
                    ByVal ID_ELECTRONIC1 As Double) As TIS_PRODUCT_LEGEND_DATIRow
            Dim rowTIS_PRODUCT_LEGEND_DATIRow As TIS_PRODUCT_LEGEND_DATIRow = CType(Me.NewRow,TIS_PRODUCT_LEGEND_DATIRow)
            Dim columnValuesArray() As Object = New Object() {PRODUCT_ID, TRF, GE, VOLTAGE_3F, PE_N_SEPARATED, Description, NOTE, LINE_PHASES, ID_CARICO, POWER, KU, KC, REAL_POWER, UNITA, CURRENT, COS_PHI_MEDIO, RENDIMENTO, ARMONICHE, RATED_POWER_P, RATED_POWER_Q, SFASAMENTO_L1, SFASAMENTO_L2, SFASAMENTO_L3, REAL_CURRENT_L1, REAL_CURRENT_L2, REAL_CURRENT_L3, REAL_CURRENT_N, COS_PHI_L1, COS_PHI_L2, COS_PHI_L3, I_L1_A, I_L2_A, I_L3_A, I_L1_R, I_L2_R, I_L3_R, SIN_PHI_L1, SIN_PHI_L2, SIN_PHI_L3, ICC_MAX_BEGIN_OF_LINE, ICC_MAX_END_OF_LINE, ICC_FF_MAX_BEGIN_OF_LINE, ICC_FF_MAX_END_OF_LINE, ICC_FN_MAX_BEGIN_OF_LINE, ICC_FN_MAX_END_OF_LINE, ICC_FPE_MAX_BEGIN_OF_LINE, ICC_FPE_MAX_END_OF_LINE, ICC_FPEN_MAX_BEGIN_OF_LINE, ICC_FPEN_MAX_END_OF_LINE, ICC_FF_MIN_BEGIN_OF_LINE, ICC_FF_MIN_END_OF_LINE, ICC_FN_MIN_BEGIN_OF_LINE, ICC_FN_MIN_END_OF_LINE, ICC_FPE_MIN_BEGIN_OF_LINE, ICC_FPE_MIN_END_OF_LINE, ICC_FPEN_MIN_BEGIN_OF_LINE, ICC_FPEN_MIN_END_OF_LINE, ICC_MAX_BEGIN_OF_LINE_GE, ICC_MAX_END_OF_LINE_GE, ICC_FF_MAX_BEGIN_OF_LINE_GE, ICC_FF_MAX_END_OF_LINE_GE, ICC_FN_MAX_BEGIN_OF_LINE_GE, ICC_FN_MAX_END_OF_LINE_GE, ICC_FPE_MAX_BEGIN_OF_LINE_GE, ICC_FPE_MAX_END_OF_LINE_GE, ICC_FPEN_MAX_BEGIN_OF_LINE_GE, ICC_FPEN_MAX_END_OF_LINE_GE, ICC_FF_MIN_BEGIN_OF_LINE_GE, ICC_FF_MIN_END_OF_LINE_GE, ICC_FN_MIN_BEGIN_OF_LINE_GE, ICC_FN_MIN_END_OF_LINE_GE, ICC_FPE_MIN_BEGIN_OF_LINE_GE, ICC_FPE_MIN_END_OF_LINE_GE, ICC_FPEN_MIN_BEGIN_OF_LINE_GE, ICC_FPEN_MIN_END_OF_LINE_GE, VISUALIZZA_CONDUTTURA, LINK_TO_MATERIAL, LINK_TO_INSULATOR, LINK_TO_CABLE_TYPE, LINK_TO_INSTALLATION_GROUP, LINK_TO_INSTALLATION_TYPE, Temperature, K_TEMPERATURE, GROUPED_CIRCUITS, K_GROUPING, N_PASS, K_USER, LINK_TO_UPSTREAM, LINK_TO_DOWNSTREAM, LINK_INTERNAL, LINK_SECTION_F, LINK_NUMBER_OF_F, LINK_SECTION_N, LINK_NUMBER_OF_N, LINK_SECTION_PE, LINK_NUMBER_OF_PE, LINK_SECTION_PEN, LINK_NUMBER_OF_PEN, LINK_SECTION_INTERNAL_F, LINK_SECTION_INTERNAL_PAR_F, LINK_SECTION_INTERNAL_N, LINK_SECTION_INTERNAL_PAR_N, IZ_RATED_F, IZ_REAL_F, IZ_RATED_N, IZ_REAL_N, IZ_RATED_PEN, IZ_REAL_PEN, DROP_VOLTAGE_REAL, DROP_VOLTAGE_MAX_LINE, PERCENTAGE, PERCENTAGE_TOTAL, ID_SYMBOL, ID_POLES, ID_ELECTRONIC, IN_FIGLI, CURRENT_SWITCH, DESCRI_ART, ARTICLE, DIFF, ID_ADJUSTING_PHASE_CALIBRATION, VALUE_ADJUSTING_PHASE_CALIBRATION, RATED_CURRENT, RATED_CURRENT_N, PROTEZIONE_NEUTRO, ID_ADJUSTING_MAGNETIC, ADJUSTING_MAGNETIC, MAGNETIC_DELAY, ID_RESIDUAL_CURRENT, VALUE_RESIDUAL_CURRENT, DELAY_RESIDUAL_CURRENT, TEMPO_TERMICO, ENERGIA_COSTANTE, PI, BACK_UP_SELE, BACK_UP_SELE_NONNO, BACKUP, BACKUP_VALUE, SELETTIVITA_H_L, SELETTIVITA_VALUE, TERMINALS, CODE_TERMINAL, DIM_TERMINAL, ARTICLE_BLOCKED, SECTION_BLOCKED, GROUP, KEY_BLINDO, Earthing_System, UPS, TRF_BT, VOLTAGE_1F, BLINDO_KEY, BLINDO_COSTRUTTORE, POWER_DISSIPATED, POWER_DISSIPATED_REDUCED, K_REDUCTION_DISSIPATION, X100TOTSUP, SIGLA_CAVO, INTERBLOCCO, LINK_SECTION_F1, ID_SYMBOL1, ID_ELECTRONIC1}
            rowTIS_PRODUCT_LEGEND_DATIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIS_PRODUCT_LEGEND_DATIRow)
            Return rowTIS_PRODUCT_LEGEND_DATIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPRODUCT_ID(ByVal PRODUCT_ID As Integer) As TIS_PRODUCT_LEGEND_DATIRow
            Return CType(Me.Rows.Find(New Object() {PRODUCT_ID}),TIS_PRODUCT_LEGEND_DATIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIS_PRODUCT_LEGEND_DATIDataTable = CType(MyBase.Clone,TIS_PRODUCT_LEGEND_DATIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIS_PRODUCT_LEGEND_DATIDataTable()
        End Function
        
    End Class
    
End Class
