Option Strict Off
Option Explicit On

Namespace PRJGalsarelDataSetTableAdapters
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update([TRF] As Global.System.Nullable(Of Integer),  _
                [GE] As Global.System.Nullable(Of Integer),  _
                [VOLTAGE_3F] As Global.System.Nullable(Of Integer),  _
                [PE_N_SEPARATED] As Boolean,  _
                [Description] As String,  _
                [NOTE] As String,  _
                [LINE_PHASES] As String,  _
                [ID_CARICO] As Global.System.Nullable(Of Integer),  _
                [POWER] As Global.System.Nullable(Of Single),  _
                [KU] As Global.System.Nullable(Of Single),  _
                [KC] As Global.System.Nullable(Of Single),  _
                [REAL_POWER] As Global.System.Nullable(Of Single),  _
                [UNITA] As String,  _
                [CURRENT] As Global.System.Nullable(Of Single),  _
                [COS_PHI_MEDIO] As Global.System.Nullable(Of Single),  _
                [RENDIMENTO] As Global.System.Nullable(Of Single),  _
                [ARMONICHE] As Boolean,  _
                [RATED_POWER_P] As Global.System.Nullable(Of Single),  _
                [RATED_POWER_Q] As Global.System.Nullable(Of Single),  _
                [SFASAMENTO_L1] As String,  _
                [SFASAMENTO_L2] As String,  _
                [SFASAMENTO_L3] As String,  _
                [REAL_CURRENT_L1] As Global.System.Nullable(Of Single),  _
                [REAL_CURRENT_L2] As Global.System.Nullable(Of Single),  _
                [REAL_CURRENT_L3] As Global.System.Nullable(Of Single),  _
                [REAL_CURRENT_N] As Global.System.Nullable(Of Single),  _
                [COS_PHI_L1] As Global.System.Nullable(Of Single),  _
                [COS_PHI_L2] As Global.System.Nullable(Of Single),  _
                [COS_PHI_L3] As Global.System.Nullable(Of Single),  _
                [I_L1_A] As Global.System.Nullable(Of Single),  _
                [I_L2_A] As Global.System.Nullable(Of Single),  _
                [I_L3_A] As Global.System.Nullable(Of Single),  _
                [I_L1_R] As Global.System.Nullable(Of Single),  _
                [I_L2_R] As Global.System.Nullable(Of Single),  _
                [I_L3_R] As Global.System.Nullable(Of Single),  _
                [SIN_PHI_L1] As Global.System.Nullable(Of Single),  _
                [SIN_PHI_L2] As Global.System.Nullable(Of Single),  _
                [SIN_PHI_L3] As Global.System.Nullable(Of Single),  _
                [ICC_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [ICC_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FF_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FN_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPE_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [ICC_FPEN_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [VISUALIZZA_CONDUTTURA] As Boolean,  _
                [LINK_TO_MATERIAL] As String,  _
                [LINK_TO_INSULATOR] As String,  _
                [LINK_TO_CABLE_TYPE] As Global.System.Nullable(Of Short),  _
                [LINK_TO_INSTALLATION_GROUP] As Global.System.Nullable(Of Short),  _
                [LINK_TO_INSTALLATION_TYPE] As Global.System.Nullable(Of Short),  _
                [Temperature] As Global.System.Nullable(Of Short),  _
                [K_TEMPERATURE] As Global.System.Nullable(Of Single),  _
                [GROUPED_CIRCUITS] As Global.System.Nullable(Of Short),  _
                [K_GROUPING] As Global.System.Nullable(Of Single),  _
                [N_PASS] As Global.System.Nullable(Of Integer),  _
                [K_USER] As Global.System.Nullable(Of Single),  _
                [LINK_TO_UPSTREAM] As Global.System.Nullable(Of Single),  _
                [LINK_TO_DOWNSTREAM] As Global.System.Nullable(Of Single),  _
                [LINK_INTERNAL] As Global.System.Nullable(Of Single),  _
                [LINK_SECTION_F] As Global.System.Nullable(Of Double),  _
                [LINK_NUMBER_OF_F] As Global.System.Nullable(Of Integer),  _
                [LINK_SECTION_N] As Global.System.Nullable(Of Single),  _
                [LINK_NUMBER_OF_N] As Global.System.Nullable(Of Integer),  _
                [LINK_SECTION_PE] As Global.System.Nullable(Of Single),  _
                [LINK_NUMBER_OF_PE] As Global.System.Nullable(Of Integer),  _
                [LINK_SECTION_PEN] As Global.System.Nullable(Of Single),  _
                [LINK_NUMBER_OF_PEN] As Global.System.Nullable(Of Integer),  _
                [LINK_SECTION_INTERNAL_F] As String,  _
                [LINK_SECTION_INTERNAL_PAR_F] As Global.System.Nullable(Of Integer),  _
                [LINK_SECTION_INTERNAL_N] As String,  _
                [LINK_SECTION_INTERNAL_PAR_N] As Global.System.Nullable(Of Integer),  _
                [IZ_RATED_F] As Global.System.Nullable(Of Single),  _
                [IZ_REAL_F] As Global.System.Nullable(Of Integer),  _
                [IZ_RATED_N] As Global.System.Nullable(Of Single),  _
                [IZ_REAL_N] As Global.System.Nullable(Of Single),  _
                [IZ_RATED_PEN] As Global.System.Nullable(Of Single),  _
                [IZ_REAL_PEN] As Global.System.Nullable(Of Single),  _
                [DROP_VOLTAGE_REAL] As Global.System.Nullable(Of Single),  _
                [DROP_VOLTAGE_MAX_LINE] As Global.System.Nullable(Of Single),  _
                [PERCENTAGE] As Global.System.Nullable(Of Single),  _
                [PERCENTAGE_TOTAL] As Global.System.Nullable(Of Single),  _
                [ID_SYMBOL] As Global.System.Nullable(Of Double),  _
                [ID_POLES] As Global.System.Nullable(Of Integer),  _
                [ID_ELECTRONIC] As Global.System.Nullable(Of Double),  _
                [IN_FIGLI] As Global.System.Nullable(Of Single),  _
                [CURRENT_SWITCH] As Global.System.Nullable(Of Single),  _
                [DESCRI_ART] As String,  _
                [ARTICLE] As String,  _
                [DIFF] As String,  _
                [ID_ADJUSTING_PHASE_CALIBRATION] As Global.System.Nullable(Of Integer),  _
                [VALUE_ADJUSTING_PHASE_CALIBRATION] As Global.System.Nullable(Of Single),  _
                [RATED_CURRENT] As Global.System.Nullable(Of Single),  _
                [RATED_CURRENT_N] As Global.System.Nullable(Of Single),  _
                [PROTEZIONE_NEUTRO] As Global.System.Nullable(Of Integer),  _
                [ID_ADJUSTING_MAGNETIC] As Global.System.Nullable(Of Integer),  _
                [ADJUSTING_MAGNETIC] As Global.System.Nullable(Of Single),  _
                [MAGNETIC_DELAY] As Global.System.Nullable(Of Single),  _
                [ID_RESIDUAL_CURRENT] As Global.System.Nullable(Of Single),  _
                [VALUE_RESIDUAL_CURRENT] As Global.System.Nullable(Of Single),  _
                [DELAY_RESIDUAL_CURRENT] As Global.System.Nullable(Of Single),  _
                [TEMPO_TERMICO] As Global.System.Nullable(Of Single),  _
                [ENERGIA_COSTANTE] As Boolean,  _
                [PI] As Global.System.Nullable(Of Single),  _
                [BACK_UP_SELE] As String,  _
                [BACK_UP_SELE_NONNO] As String,  _
                [BACKUP] As Boolean,  _
                [BACKUP_VALUE] As Global.System.Nullable(Of Single),  _
                [SELETTIVITA_H_L] As String,  _
                [SELETTIVITA_VALUE] As String,  _
                [TERMINALS] As Boolean,  _
                [CODE_TERMINAL] As String,  _
                [DIM_TERMINAL] As Global.System.Nullable(Of Integer),  _
                [ARTICLE_BLOCKED] As Boolean,  _
                [SECTION_BLOCKED] As Boolean,  _
                [GROUP] As Global.System.Nullable(Of Integer),  _
                [KEY_BLINDO] As String,  _
                [Earthing_System] As String,  _
                [UPS] As Global.System.Nullable(Of Integer),  _
                [TRF_BT] As Global.System.Nullable(Of Integer),  _
                [VOLTAGE_1F] As Global.System.Nullable(Of Integer),  _
                [BLINDO_KEY] As String,  _
                [BLINDO_COSTRUTTORE] As Global.System.Nullable(Of Integer),  _
                [POWER_DISSIPATED] As Global.System.Nullable(Of Single),  _
                [POWER_DISSIPATED_REDUCED] As Global.System.Nullable(Of Single),  _
                [K_REDUCTION_DISSIPATION] As Global.System.Nullable(Of Single),  _
                [X100TOTSUP] As Boolean,  _
                [SIGLA_CAVO] As String,  _
                [INTERBLOCCO] As Global.System.Nullable(Of Integer),  _
                [Original_PRODUCT_ID] As Global.System.Nullable(Of Integer),  _
                [Original_TRF] As Global.System.Nullable(Of Integer),  _
                [Original_GE] As Global.System.Nullable(Of Integer),  _
                [Original_VOLTAGE_3F] As Global.System.Nullable(Of Integer),  _
                [Original_PE_N_SEPARATED] As Boolean,  _
                [Original_Description] As String,  _
                [Original_LINE_PHASES] As String,  _
                [Original_ID_CARICO] As Global.System.Nullable(Of Integer),  _
                [Original_POWER] As Global.System.Nullable(Of Single),  _
                [Original_KU] As Global.System.Nullable(Of Single),  _
                [Original_KC] As Global.System.Nullable(Of Single),  _
                [Original_REAL_POWER] As Global.System.Nullable(Of Single),  _
                [Original_UNITA] As String,  _
                [Original_CURRENT] As Global.System.Nullable(Of Single),  _
                [Original_COS_PHI_MEDIO] As Global.System.Nullable(Of Single),  _
                [Original_RENDIMENTO] As Global.System.Nullable(Of Single),  _
                [Original_ARMONICHE] As Boolean,  _
                [Original_RATED_POWER_P] As Global.System.Nullable(Of Single),  _
                [Original_RATED_POWER_Q] As Global.System.Nullable(Of Single),  _
                [Original_SFASAMENTO_L1] As String,  _
                [Original_SFASAMENTO_L2] As String,  _
                [Original_SFASAMENTO_L3] As String,  _
                [Original_REAL_CURRENT_L1] As Global.System.Nullable(Of Single),  _
                [Original_REAL_CURRENT_L2] As Global.System.Nullable(Of Single),  _
                [Original_REAL_CURRENT_L3] As Global.System.Nullable(Of Single),  _
                [Original_REAL_CURRENT_N] As Global.System.Nullable(Of Single),  _
                [Original_COS_PHI_L1] As Global.System.Nullable(Of Single),  _
                [Original_COS_PHI_L2] As Global.System.Nullable(Of Single),  _
                [Original_COS_PHI_L3] As Global.System.Nullable(Of Single),  _
                [Original_I_L1_A] As Global.System.Nullable(Of Single),  _
                [Original_I_L2_A] As Global.System.Nullable(Of Single),  _
                [Original_I_L3_A] As Global.System.Nullable(Of Single),  _
                [Original_I_L1_R] As Global.System.Nullable(Of Single),  _
                [Original_I_L2_R] As Global.System.Nullable(Of Single),  _
                [Original_I_L3_R] As Global.System.Nullable(Of Single),  _
                [Original_SIN_PHI_L1] As Global.System.Nullable(Of Single),  _
                [Original_SIN_PHI_L2] As Global.System.Nullable(Of Single),  _
                [Original_SIN_PHI_L3] As Global.System.Nullable(Of Single),  _
                [Original_ICC_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MAX_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MAX_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MIN_BEGIN_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MIN_END_OF_LINE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MAX_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FF_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FN_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPE_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_ICC_FPEN_MIN_END_OF_LINE_GE] As Global.System.Nullable(Of Single),  _
                [Original_VISUALIZZA_CONDUTTURA] As Boolean,  _
                [Original_LINK_TO_MATERIAL] As String,  _
                [Original_LINK_TO_INSULATOR] As String,  _
                [Original_LINK_TO_CABLE_TYPE] As Global.System.Nullable(Of Short),  _
                [Original_LINK_TO_INSTALLATION_GROUP] As Global.System.Nullable(Of Short),  _
                [Original_LINK_TO_INSTALLATION_TYPE] As Global.System.Nullable(Of Short),  _
                [Original_Temperature] As Global.System.Nullable(Of Short),  _
                [Original_K_TEMPERATURE] As Global.System.Nullable(Of Single),  _
                [Original_GROUPED_CIRCUITS] As Global.System.Nullable(Of Short),  _
                [Original_K_GROUPING] As Global.System.Nullable(Of Single),  _
                [Original_N_PASS] As Global.System.Nullable(Of Integer),  _
                [Original_K_USER] As Global.System.Nullable(Of Single),  _
                [Original_LINK_TO_UPSTREAM] As Global.System.Nullable(Of Single),  _
                [Original_LINK_TO_DOWNSTREAM] As Global.System.Nullable(Of Single),  _
                [Original_LINK_INTERNAL] As Global.System.Nullable(Of Single),  _
                [Original_LINK_SECTION_F] As Global.System.Nullable(Of Double),  _
                [Original_LINK_NUMBER_OF_F] As Global.System.Nullable(Of Integer),  _
                [Original_LINK_SECTION_N] As Global.System.Nullable(Of Single),  _
                [Original_LINK_NUMBER_OF_N] As Global.System.Nullable(Of Integer),  _
                [Original_LINK_SECTION_PE] As Global.System.Nullable(Of Single),  _
                [Original_LINK_NUMBER_OF_PE] As Global.System.Nullable(Of Integer),  _
                [Original_LINK_SECTION_PEN] As Global.System.Nullable(Of Single),  _
                [Original_LINK_NUMBER_OF_PEN] As Global.System.Nullable(Of Integer),  _
                [Original_LINK_SECTION_INTERNAL_F] As String,  _
                [Original_LINK_SECTION_INTERNAL_PAR_F] As Global.System.Nullable(Of Integer),  _
                [Original_LINK_SECTION_INTERNAL_N] As String,  _
                [Original_LINK_SECTION_INTERNAL_PAR_N] As Global.System.Nullable(Of Integer),  _
                [Original_IZ_RATED_F] As Global.System.Nullable(Of Single),  _
                [Original_IZ_REAL_F] As Global.System.Nullable(Of Integer),  _
                [Original_IZ_RATED_N] As Global.System.Nullable(Of Single),  _
                [Original_IZ_REAL_N] As Global.System.Nullable(Of Single),  _
                [Original_IZ_RATED_PEN] As Global.System.Nullable(Of Single),  _
                [Original_IZ_REAL_PEN] As Global.System.Nullable(Of Single),  _
                [Original_DROP_VOLTAGE_REAL] As Global.System.Nullable(Of Single),  _
                [Original_DROP_VOLTAGE_MAX_LINE] As Global.System.Nullable(Of Single),  _
                [Original_PERCENTAGE] As Global.System.Nullable(Of Single),  _
                [Original_PERCENTAGE_TOTAL] As Global.System.Nullable(Of Single),  _
                [Original_ID_SYMBOL] As Global.System.Nullable(Of Double),  _
                [Original_ID_POLES] As Global.System.Nullable(Of Integer),  _
                [Original_ID_ELECTRONIC] As Global.System.Nullable(Of Double),  _
                [Original_IN_FIGLI] As Global.System.Nullable(Of Single),  _
                [Original_CURRENT_SWITCH] As Global.System.Nullable(Of Single),  _
                [Original_DESCRI_ART] As String,  _
                [Original_ARTICLE] As String,  _
                [Original_DIFF] As String,  _
                [Original_ID_ADJUSTING_PHASE_CALIBRATION] As Global.System.Nullable(Of Integer),  _
                [Original_VALUE_ADJUSTING_PHASE_CALIBRATION] As Global.System.Nullable(Of Single),  _
                [Original_RATED_CURRENT] As Global.System.Nullable(Of Single),  _
                [Original_RATED_CURRENT_N] As Global.System.Nullable(Of Single),  _
                [Original_PROTEZIONE_NEUTRO] As Global.System.Nullable(Of Integer),  _
                [Original_ID_ADJUSTING_MAGNETIC] As Global.System.Nullable(Of Integer),  _
                [Original_ADJUSTING_MAGNETIC] As Global.System.Nullable(Of Single),  _
                [Original_MAGNETIC_DELAY] As Global.System.Nullable(Of Single),  _
                [Original_ID_RESIDUAL_CURRENT] As Global.System.Nullable(Of Single),  _
                [Original_VALUE_RESIDUAL_CURRENT] As Global.System.Nullable(Of Single),  _
                [Original_DELAY_RESIDUAL_CURRENT] As Global.System.Nullable(Of Single),  _
                [Original_TEMPO_TERMICO] As Global.System.Nullable(Of Single),  _
                [Original_ENERGIA_COSTANTE] As Boolean,  _
                [Original_PI] As Global.System.Nullable(Of Single),  _
                [Original_BACK_UP_SELE] As String,  _
                [Original_BACK_UP_SELE_NONNO] As String,  _
                [Original_BACKUP] As Boolean,  _
                [Original_BACKUP_VALUE] As Global.System.Nullable(Of Single),  _
                [Original_SELETTIVITA_H_L] As String,  _
                [Original_SELETTIVITA_VALUE] As String,  _
                [Original_TERMINALS] As Boolean,  _
                [Original_CODE_TERMINAL] As String,  _
                [Original_DIM_TERMINAL] As Global.System.Nullable(Of Integer),  _
                [Original_ARTICLE_BLOCKED] As Boolean,  _
                [Original_SECTION_BLOCKED] As Boolean,  _
                [Original_GROUP] As Global.System.Nullable(Of Integer),  _
                [Original_KEY_BLINDO] As String,  _
                [Original_Earthing_System] As String,  _
                [Original_UPS] As Global.System.Nullable(Of Integer),  _
                [Original_TRF_BT] As Global.System.Nullable(Of Integer),  _
                [Original_VOLTAGE_1F] As Global.System.Nullable(Of Integer),  _
                [Original_BLINDO_KEY] As String,  _
                [Original_BLINDO_COSTRUTTORE] As Global.System.Nullable(Of Integer),  _
                [Original_POWER_DISSIPATED] As Global.System.Nullable(Of Single),  _
                [Original_POWER_DISSIPATED_REDUCED] As Global.System.Nullable(Of Single),  _
                [Original_K_REDUCTION_DISSIPATION] As Global.System.Nullable(Of Single),  _
                [Original_X100TOTSUP] As Boolean,  _
                [Original_SIGLA_CAVO] As String,  _
                [Original_INTERBLOCCO] As Global.System.Nullable(Of Integer)) As Integer
            Return Update(Original_PRODUCT_ID, TRF, GE, VOLTAGE_3F, PE_N_SEPARATED, Description, NOTE, LINE_PHASES, ID_CARICO, POWER, KU, KC, REAL_POWER, UNITA, CURRENT, COS_PHI_MEDIO, RENDIMENTO, ARMONICHE, RATED_POWER_P, RATED_POWER_Q, SFASAMENTO_L1, SFASAMENTO_L2, SFASAMENTO_L3, REAL_CURRENT_L1, REAL_CURRENT_L2, REAL_CURRENT_L3, REAL_CURRENT_N, COS_PHI_L1, COS_PHI_L2, COS_PHI_L3, I_L1_A, I_L2_A, I_L3_A, I_L1_R, I_L2_R, I_L3_R, SIN_PHI_L1, SIN_PHI_L2, SIN_PHI_L3, ICC_MAX_BEGIN_OF_LINE, ICC_MAX_END_OF_LINE, ICC_FF_MAX_BEGIN_OF_LINE, ICC_FF_MAX_END_OF_LINE, ICC_FN_MAX_BEGIN_OF_LINE, ICC_FN_MAX_END_OF_LINE, ICC_FPE_MAX_BEGIN_OF_LINE, ICC_FPE_MAX_END_OF_LINE, ICC_FPEN_MAX_BEGIN_OF_LINE, ICC_FPEN_MAX_END_OF_LINE, ICC_FF_MIN_BEGIN_OF_LINE, ICC_FF_MIN_END_OF_LINE, ICC_FN_MIN_BEGIN_OF_LINE, ICC_FN_MIN_END_OF_LINE, ICC_FPE_MIN_BEGIN_OF_LINE, ICC_FPE_MIN_END_OF_LINE, ICC_FPEN_MIN_BEGIN_OF_LINE, ICC_FPEN_MIN_END_OF_LINE, ICC_MAX_BEGIN_OF_LINE_GE, ICC_MAX_END_OF_LINE_GE, ICC_FF_MAX_BEGIN_OF_LINE_GE, ICC_FF_MAX_END_OF_LINE_GE, ICC_FN_MAX_BEGIN_OF_LINE_GE, ICC_FN_MAX_END_OF_LINE_GE, ICC_FPE_MAX_BEGIN_OF_LINE_GE, ICC_FPE_MAX_END_OF_LINE_GE, ICC_FPEN_MAX_BEGIN_OF_LINE_GE, ICC_FPEN_MAX_END_OF_LINE_GE, ICC_FF_MIN_BEGIN_OF_LINE_GE, ICC_FF_MIN_END_OF_LINE_GE, ICC_FN_MIN_BEGIN_OF_LINE_GE, ICC_FN_MIN_END_OF_LINE_GE, ICC_FPE_MIN_BEGIN_OF_LINE_GE, ICC_FPE_MIN_END_OF_LINE_GE, ICC_FPEN_MIN_BEGIN_OF_LINE_GE, ICC_FPEN_MIN_END_OF_LINE_GE, VISUALIZZA_CONDUTTURA, LINK_TO_MATERIAL, LINK_TO_INSULATOR, LINK_TO_CABLE_TYPE, LINK_TO_INSTALLATION_GROUP, LINK_TO_INSTALLATION_TYPE, Temperature, K_TEMPERATURE, GROUPED_CIRCUITS, K_GROUPING, N_PASS, K_USER, LINK_TO_UPSTREAM, LINK_TO_DOWNSTREAM, LINK_INTERNAL, LINK_SECTION_F, LINK_NUMBER_OF_F, LINK_SECTION_N, LINK_NUMBER_OF_N, LINK_SECTION_PE, LINK_NUMBER_OF_PE, LINK_SECTION_PEN, LINK_NUMBER_OF_PEN, LINK_SECTION_INTERNAL_F, LINK_SECTION_INTERNAL_PAR_F, LINK_SECTION_INTERNAL_N, LINK_SECTION_INTERNAL_PAR_N, IZ_RATED_F, IZ_REAL_F, IZ_RATED_N, IZ_REAL_N, IZ_RATED_PEN, IZ_REAL_PEN, DROP_VOLTAGE_REAL, DROP_VOLTAGE_MAX_LINE, PERCENTAGE, PERCENTAGE_TOTAL, ID_SYMBOL, ID_POLES, ID_ELECTRONIC, IN_FIGLI, CURRENT_SWITCH, DESCRI_ART, ARTICLE, DIFF, ID_ADJUSTING_PHASE_CALIBRATION, VALUE_ADJUSTING_PHASE_CALIBRATION, RATED_CURRENT, RATED_CURRENT_N, PROTEZIONE_NEUTRO, ID_ADJUSTING_MAGNETIC, ADJUSTING_MAGNETIC, MAGNETIC_DELAY, ID_RESIDUAL_CURRENT, VALUE_RESIDUAL_CURRENT, DELAY_RESIDUAL_CURRENT, TEMPO_TERMICO, ENERGIA_COSTANTE, PI, BACK_UP_SELE, BACK_UP_SELE_NONNO, BACKUP, BACKUP_VALUE, SELETTIVITA_H_L, SELETTIVITA_VALUE, TERMINALS, CODE_TERMINAL, DIM_TERMINAL, ARTICLE_BLOCKED, SECTION_BLOCKED, GROUP, KEY_BLINDO, Earthing_System, UPS, TRF_BT, VOLTAGE_1F, BLINDO_KEY, BLINDO_COSTRUTTORE, POWER_DISSIPATED, POWER_DISSIPATED_REDUCED, K_REDUCTION_DISSIPATION, X100TOTSUP, SIGLA_CAVO, INTERBLOCCO, Original_PRODUCT_ID, Original_TRF, Original_GE, Original_VOLTAGE_3F, Original_PE_N_SEPARATED, Original_Description, Original_LINE_PHASES, Original_ID_CARICO, Original_POWER, Original_KU, Original_KC, Original_REAL_POWER, Original_UNITA, Original_CURRENT, Original_COS_PHI_MEDIO, Original_RENDIMENTO, Original_ARMONICHE, Original_RATED_POWER_P, Original_RATED_POWER_Q, Original_SFASAMENTO_L1, Original_SFASAMENTO_L2, Original_SFASAMENTO_L3, Original_REAL_CURRENT_L1, Original_REAL_CURRENT_L2, Original_REAL_CURRENT_L3, Original_REAL_CURRENT_N, Original_COS_PHI_L1, Original_COS_PHI_L2, Original_COS_PHI_L3, Original_I_L1_A, Original_I_L2_A, Original_I_L3_A, Original_I_L1_R, Original_I_L2_R, Original_I_L3_R, Original_SIN_PHI_L1, Original_SIN_PHI_L2, Original_SIN_PHI_L3, Original_ICC_MAX_BEGIN_OF_LINE, Original_ICC_MAX_END_OF_LINE, Original_ICC_FF_MAX_BEGIN_OF_LINE, Original_ICC_FF_MAX_END_OF_LINE, Original_ICC_FN_MAX_BEGIN_OF_LINE, Original_ICC_FN_MAX_END_OF_LINE, Original_ICC_FPE_MAX_BEGIN_OF_LINE, Original_ICC_FPE_MAX_END_OF_LINE, Original_ICC_FPEN_MAX_BEGIN_OF_LINE, Original_ICC_FPEN_MAX_END_OF_LINE, Original_ICC_FF_MIN_BEGIN_OF_LINE, Original_ICC_FF_MIN_END_OF_LINE, Original_ICC_FN_MIN_BEGIN_OF_LINE, Original_ICC_FN_MIN_END_OF_LINE, Original_ICC_FPE_MIN_BEGIN_OF_LINE, Original_ICC_FPE_MIN_END_OF_LINE, Original_ICC_FPEN_MIN_BEGIN_OF_LINE, Original_ICC_FPEN_MIN_END_OF_LINE, Original_ICC_MAX_BEGIN_OF_LINE_GE, Original_ICC_MAX_END_OF_LINE_GE, Original_ICC_FF_MAX_BEGIN_OF_LINE_GE, Original_ICC_FF_MAX_END_OF_LINE_GE, Original_ICC_FN_MAX_BEGIN_OF_LINE_GE, Original_ICC_FN_MAX_END_OF_LINE_GE, Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE, Original_ICC_FPE_MAX_END_OF_LINE_GE, Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE, Original_ICC_FPEN_MAX_END_OF_LINE_GE, Original_ICC_FF_MIN_BEGIN_OF_LINE_GE, Original_ICC_FF_MIN_END_OF_LINE_GE, Original_ICC_FN_MIN_BEGIN_OF_LINE_GE, Original_ICC_FN_MIN_END_OF_LINE_GE, Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE, Original_ICC_FPE_MIN_END_OF_LINE_GE, Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE, Original_ICC_FPEN_MIN_END_OF_LINE_GE, Original_VISUALIZZA_CONDUTTURA, Original_LINK_TO_MATERIAL, Original_LINK_TO_INSULATOR, Original_LINK_TO_CABLE_TYPE, Original_LINK_TO_INSTALLATION_GROUP, Original_LINK_TO_INSTALLATION_TYPE, Original_Temperature, Original_K_TEMPERATURE, Original_GROUPED_CIRCUITS, Original_K_GROUPING, Original_N_PASS, Original_K_USER, Original_LINK_TO_UPSTREAM, Original_LINK_TO_DOWNSTREAM, Original_LINK_INTERNAL, Original_LINK_SECTION_F, Original_LINK_NUMBER_OF_F, Original_LINK_SECTION_N, Original_LINK_NUMBER_OF_N, Original_LINK_SECTION_PE, Original_LINK_NUMBER_OF_PE, Original_LINK_SECTION_PEN, Original_LINK_NUMBER_OF_PEN, Original_LINK_SECTION_INTERNAL_F, Original_LINK_SECTION_INTERNAL_PAR_F, Original_LINK_SECTION_INTERNAL_N, Original_LINK_SECTION_INTERNAL_PAR_N, Original_IZ_RATED_F, Original_IZ_REAL_F, Original_IZ_RATED_N, Original_IZ_REAL_N, Original_IZ_RATED_PEN, Original_IZ_REAL_PEN, Original_DROP_VOLTAGE_REAL, Original_DROP_VOLTAGE_MAX_LINE, Original_PERCENTAGE, Original_PERCENTAGE_TOTAL, Original_ID_SYMBOL, Original_ID_POLES, Original_ID_ELECTRONIC, Original_IN_FIGLI, Original_CURRENT_SWITCH, Original_DESCRI_ART, Original_ARTICLE, Original_DIFF, Original_ID_ADJUSTING_PHASE_CALIBRATION, Original_VALUE_ADJUSTING_PHASE_CALIBRATION, Original_RATED_CURRENT, Original_RATED_CURRENT_N, Original_PROTEZIONE_NEUTRO, Original_ID_ADJUSTING_MAGNETIC, Original_ADJUSTING_MAGNETIC, Original_MAGNETIC_DELAY, Original_ID_RESIDUAL_CURRENT, Original_VALUE_RESIDUAL_CURRENT, Original_DELAY_RESIDUAL_CURRENT, Original_TEMPO_TERMICO, Original_ENERGIA_COSTANTE, Original_PI, Original_BACK_UP_SELE, Original_BACK_UP_SELE_NONNO, Original_BACKUP, Original_BACKUP_VALUE, Original_SELETTIVITA_H_L, Original_SELETTIVITA_VALUE, Original_TERMINALS, Original_CODE_TERMINAL, Original_DIM_TERMINAL, Original_ARTICLE_BLOCKED, Original_SECTION_BLOCKED, Original_GROUP, Original_KEY_BLINDO, Original_Earthing_System, Original_UPS, Original_TRF_BT, Original_VOLTAGE_1F, Original_BLINDO_KEY, Original_BLINDO_COSTRUTTORE, Original_POWER_DISSIPATED, Original_POWER_DISSIPATED_REDUCED, Original_K_REDUCTION_DISSIPATION, Original_X100TOTSUP, Original_SIGLA_CAVO, Original_INTERBLOCCO)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
