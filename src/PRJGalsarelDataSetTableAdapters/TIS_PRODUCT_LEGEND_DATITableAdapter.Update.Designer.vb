Namespace PRJGalsarelDataSetTableAdapters
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal PRODUCT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal TRF As Global.System.Nullable(Of Integer),  _
                    ByVal GE As Global.System.Nullable(Of Integer),  _
                    ByVal VOLTAGE_3F As Global.System.Nullable(Of Integer),  _
                    ByVal PE_N_SEPARATED As Boolean,  _
                    ByVal Description As String,  _
                    ByVal NOTE As String,  _
                    ByVal LINE_PHASES As String,  _
                    ByVal ID_CARICO As Global.System.Nullable(Of Integer),  _
                    ByVal POWER As Global.System.Nullable(Of Single),  _
                    ByVal KU As Global.System.Nullable(Of Single),  _
                    ByVal KC As Global.System.Nullable(Of Single),  _
                    ByVal REAL_POWER As Global.System.Nullable(Of Single),  _
                    ByVal UNITA As String,  _
                    ByVal CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal COS_PHI_MEDIO As Global.System.Nullable(Of Single),  _
                    ByVal RENDIMENTO As Global.System.Nullable(Of Single),  _
                    ByVal ARMONICHE As Boolean,  _
                    ByVal RATED_POWER_P As Global.System.Nullable(Of Single),  _
                    ByVal RATED_POWER_Q As Global.System.Nullable(Of Single),  _
                    ByVal SFASAMENTO_L1 As String,  _
                    ByVal SFASAMENTO_L2 As String,  _
                    ByVal SFASAMENTO_L3 As String,  _
                    ByVal REAL_CURRENT_L1 As Global.System.Nullable(Of Single),  _
                    ByVal REAL_CURRENT_L2 As Global.System.Nullable(Of Single),  _
                    ByVal REAL_CURRENT_L3 As Global.System.Nullable(Of Single),  _
                    ByVal REAL_CURRENT_N As Global.System.Nullable(Of Single),  _
                    ByVal COS_PHI_L1 As Global.System.Nullable(Of Single),  _
                    ByVal COS_PHI_L2 As Global.System.Nullable(Of Single),  _
                    ByVal COS_PHI_L3 As Global.System.Nullable(Of Single),  _
                    ByVal I_L1_A As Global.System.Nullable(Of Single),  _
                    ByVal I_L2_A As Global.System.Nullable(Of Single),  _
                    ByVal I_L3_A As Global.System.Nullable(Of Single),  _
                    ByVal I_L1_R As Global.System.Nullable(Of Single),  _
                    ByVal I_L2_R As Global.System.Nullable(Of Single),  _
                    ByVal I_L3_R As Global.System.Nullable(Of Single),  _
                    ByVal SIN_PHI_L1 As Global.System.Nullable(Of Single),  _
                    ByVal SIN_PHI_L2 As Global.System.Nullable(Of Single),  _
                    ByVal SIN_PHI_L3 As Global.System.Nullable(Of Single),  _
                    ByVal ICC_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FF_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FN_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPE_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal ICC_FPEN_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal VISUALIZZA_CONDUTTURA As Boolean,  _
                    ByVal LINK_TO_MATERIAL As String,  _
                    ByVal LINK_TO_INSULATOR As String,  _
                    ByVal LINK_TO_CABLE_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal LINK_TO_INSTALLATION_GROUP As Global.System.Nullable(Of Short),  _
                    ByVal LINK_TO_INSTALLATION_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal Temperature As Global.System.Nullable(Of Short),  _
                    ByVal K_TEMPERATURE As Global.System.Nullable(Of Single),  _
                    ByVal GROUPED_CIRCUITS As Global.System.Nullable(Of Short),  _
                    ByVal K_GROUPING As Global.System.Nullable(Of Single),  _
                    ByVal N_PASS As Global.System.Nullable(Of Integer),  _
                    ByVal K_USER As Global.System.Nullable(Of Single),  _
                    ByVal LINK_TO_UPSTREAM As Global.System.Nullable(Of Single),  _
                    ByVal LINK_TO_DOWNSTREAM As Global.System.Nullable(Of Single),  _
                    ByVal LINK_INTERNAL As Global.System.Nullable(Of Single),  _
                    ByVal LINK_SECTION_F As Global.System.Nullable(Of Double),  _
                    ByVal LINK_NUMBER_OF_F As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_N As Global.System.Nullable(Of Single),  _
                    ByVal LINK_NUMBER_OF_N As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_PE As Global.System.Nullable(Of Single),  _
                    ByVal LINK_NUMBER_OF_PE As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_PEN As Global.System.Nullable(Of Single),  _
                    ByVal LINK_NUMBER_OF_PEN As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_INTERNAL_F As String,  _
                    ByVal LINK_SECTION_INTERNAL_PAR_F As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_INTERNAL_N As String,  _
                    ByVal LINK_SECTION_INTERNAL_PAR_N As Global.System.Nullable(Of Integer),  _
                    ByVal IZ_RATED_F As Global.System.Nullable(Of Single),  _
                    ByVal IZ_REAL_F As Global.System.Nullable(Of Integer),  _
                    ByVal IZ_RATED_N As Global.System.Nullable(Of Single),  _
                    ByVal IZ_REAL_N As Global.System.Nullable(Of Single),  _
                    ByVal IZ_RATED_PEN As Global.System.Nullable(Of Single),  _
                    ByVal IZ_REAL_PEN As Global.System.Nullable(Of Single),  _
                    ByVal DROP_VOLTAGE_REAL As Global.System.Nullable(Of Single),  _
                    ByVal DROP_VOLTAGE_MAX_LINE As Global.System.Nullable(Of Single),  _
                    ByVal PERCENTAGE As Global.System.Nullable(Of Single),  _
                    ByVal PERCENTAGE_TOTAL As Global.System.Nullable(Of Single),  _
                    ByVal ID_SYMBOL As Global.System.Nullable(Of Double),  _
                    ByVal ID_POLES As Global.System.Nullable(Of Integer),  _
                    ByVal ID_ELECTRONIC As Global.System.Nullable(Of Double),  _
                    ByVal IN_FIGLI As Global.System.Nullable(Of Single),  _
                    ByVal CURRENT_SWITCH As Global.System.Nullable(Of Single),  _
                    ByVal DESCRI_ART As String,  _
                    ByVal ARTICLE As String,  _
                    ByVal DIFF As String,  _
                    ByVal ID_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Integer),  _
                    ByVal VALUE_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Single),  _
                    ByVal RATED_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal RATED_CURRENT_N As Global.System.Nullable(Of Single),  _
                    ByVal PROTEZIONE_NEUTRO As Global.System.Nullable(Of Integer),  _
                    ByVal ID_ADJUSTING_MAGNETIC As Global.System.Nullable(Of Integer),  _
                    ByVal ADJUSTING_MAGNETIC As Global.System.Nullable(Of Single),  _
                    ByVal MAGNETIC_DELAY As Global.System.Nullable(Of Single),  _
                    ByVal ID_RESIDUAL_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal VALUE_RESIDUAL_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal DELAY_RESIDUAL_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal TEMPO_TERMICO As Global.System.Nullable(Of Single),  _
                    ByVal ENERGIA_COSTANTE As Boolean,  _
                    ByVal PI As Global.System.Nullable(Of Single),  _
                    ByVal BACK_UP_SELE As String,  _
                    ByVal BACK_UP_SELE_NONNO As String,  _
                    ByVal BACKUP As Boolean,  _
                    ByVal BACKUP_VALUE As Global.System.Nullable(Of Single),  _
                    ByVal SELETTIVITA_H_L As String,  _
                    ByVal SELETTIVITA_VALUE As String,  _
                    ByVal TERMINALS As Boolean,  _
                    ByVal CODE_TERMINAL As String,  _
                    ByVal DIM_TERMINAL As Global.System.Nullable(Of Integer),  _
                    ByVal ARTICLE_BLOCKED As Boolean,  _
                    ByVal SECTION_BLOCKED As Boolean,  _
                    ByVal GROUP As Global.System.Nullable(Of Integer),  _
                    ByVal KEY_BLINDO As String,  _
                    ByVal Earthing_System As String,  _
                    ByVal UPS As Global.System.Nullable(Of Integer),  _
                    ByVal TRF_BT As Global.System.Nullable(Of Integer),  _
                    ByVal VOLTAGE_1F As Global.System.Nullable(Of Integer),  _
                    ByVal BLINDO_KEY As String,  _
                    ByVal BLINDO_COSTRUTTORE As Global.System.Nullable(Of Integer),  _
                    ByVal POWER_DISSIPATED As Global.System.Nullable(Of Single),  _
                    ByVal POWER_DISSIPATED_REDUCED As Global.System.Nullable(Of Single),  _
                    ByVal K_REDUCTION_DISSIPATION As Global.System.Nullable(Of Single),  _
                    ByVal X100TOTSUP As Boolean,  _
                    ByVal SIGLA_CAVO As String,  _
                    ByVal INTERBLOCCO As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PRODUCT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TRF As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GE As Global.System.Nullable(Of Integer),  _
                    ByVal Original_VOLTAGE_3F As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PE_N_SEPARATED As Boolean,  _
                    ByVal Original_Description As String,  _
                    ByVal Original_LINE_PHASES As String,  _
                    ByVal Original_ID_CARICO As Global.System.Nullable(Of Integer),  _
                    ByVal Original_POWER As Global.System.Nullable(Of Single),  _
                    ByVal Original_KU As Global.System.Nullable(Of Single),  _
                    ByVal Original_KC As Global.System.Nullable(Of Single),  _
                    ByVal Original_REAL_POWER As Global.System.Nullable(Of Single),  _
                    ByVal Original_UNITA As String,  _
                    ByVal Original_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal Original_COS_PHI_MEDIO As Global.System.Nullable(Of Single),  _
                    ByVal Original_RENDIMENTO As Global.System.Nullable(Of Single),  _
                    ByVal Original_ARMONICHE As Boolean,  _
                    ByVal Original_RATED_POWER_P As Global.System.Nullable(Of Single),  _
                    ByVal Original_RATED_POWER_Q As Global.System.Nullable(Of Single),  _
                    ByVal Original_SFASAMENTO_L1 As String,  _
                    ByVal Original_SFASAMENTO_L2 As String,  _
                    ByVal Original_SFASAMENTO_L3 As String,  _
                    ByVal Original_REAL_CURRENT_L1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_REAL_CURRENT_L2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_REAL_CURRENT_L3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_REAL_CURRENT_N As Global.System.Nullable(Of Single),  _
                    ByVal Original_COS_PHI_L1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_COS_PHI_L2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_COS_PHI_L3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_I_L1_A As Global.System.Nullable(Of Single),  _
                    ByVal Original_I_L2_A As Global.System.Nullable(Of Single),  _
                    ByVal Original_I_L3_A As Global.System.Nullable(Of Single),  _
                    ByVal Original_I_L1_R As Global.System.Nullable(Of Single),  _
                    ByVal Original_I_L2_R As Global.System.Nullable(Of Single),  _
                    ByVal Original_I_L3_R As Global.System.Nullable(Of Single),  _
                    ByVal Original_SIN_PHI_L1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SIN_PHI_L2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SIN_PHI_L3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MAX_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MIN_END_OF_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FF_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FN_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPE_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_ICC_FPEN_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single),  _
                    ByVal Original_VISUALIZZA_CONDUTTURA As Boolean,  _
                    ByVal Original_LINK_TO_MATERIAL As String,  _
                    ByVal Original_LINK_TO_INSULATOR As String,  _
                    ByVal Original_LINK_TO_CABLE_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal Original_LINK_TO_INSTALLATION_GROUP As Global.System.Nullable(Of Short),  _
                    ByVal Original_LINK_TO_INSTALLATION_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal Original_Temperature As Global.System.Nullable(Of Short),  _
                    ByVal Original_K_TEMPERATURE As Global.System.Nullable(Of Single),  _
                    ByVal Original_GROUPED_CIRCUITS As Global.System.Nullable(Of Short),  _
                    ByVal Original_K_GROUPING As Global.System.Nullable(Of Single),  _
                    ByVal Original_N_PASS As Global.System.Nullable(Of Integer),  _
                    ByVal Original_K_USER As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_TO_UPSTREAM As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_TO_DOWNSTREAM As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_INTERNAL As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_SECTION_F As Global.System.Nullable(Of Double),  _
                    ByVal Original_LINK_NUMBER_OF_F As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LINK_SECTION_N As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_NUMBER_OF_N As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LINK_SECTION_PE As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_NUMBER_OF_PE As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LINK_SECTION_PEN As Global.System.Nullable(Of Single),  _
                    ByVal Original_LINK_NUMBER_OF_PEN As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LINK_SECTION_INTERNAL_F As String,  _
                    ByVal Original_LINK_SECTION_INTERNAL_PAR_F As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LINK_SECTION_INTERNAL_N As String,  _
                    ByVal Original_LINK_SECTION_INTERNAL_PAR_N As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IZ_RATED_F As Global.System.Nullable(Of Single),  _
                    ByVal Original_IZ_REAL_F As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IZ_RATED_N As Global.System.Nullable(Of Single),  _
                    ByVal Original_IZ_REAL_N As Global.System.Nullable(Of Single),  _
                    ByVal Original_IZ_RATED_PEN As Global.System.Nullable(Of Single),  _
                    ByVal Original_IZ_REAL_PEN As Global.System.Nullable(Of Single),  _
                    ByVal Original_DROP_VOLTAGE_REAL As Global.System.Nullable(Of Single),  _
                    ByVal Original_DROP_VOLTAGE_MAX_LINE As Global.System.Nullable(Of Single),  _
                    ByVal Original_PERCENTAGE As Global.System.Nullable(Of Single),  _
                    ByVal Original_PERCENTAGE_TOTAL As Global.System.Nullable(Of Single),  _
                    ByVal Original_ID_SYMBOL As Global.System.Nullable(Of Double),  _
                    ByVal Original_ID_POLES As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ID_ELECTRONIC As Global.System.Nullable(Of Double),  _
                    ByVal Original_IN_FIGLI As Global.System.Nullable(Of Single),  _
                    ByVal Original_CURRENT_SWITCH As Global.System.Nullable(Of Single),  _
                    ByVal Original_DESCRI_ART As String,  _
                    ByVal Original_ARTICLE As String,  _
                    ByVal Original_DIFF As String,  _
                    ByVal Original_ID_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Integer),  _
                    ByVal Original_VALUE_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Single),  _
                    ByVal Original_RATED_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal Original_RATED_CURRENT_N As Global.System.Nullable(Of Single),  _
                    ByVal Original_PROTEZIONE_NEUTRO As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ID_ADJUSTING_MAGNETIC As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ADJUSTING_MAGNETIC As Global.System.Nullable(Of Single),  _
                    ByVal Original_MAGNETIC_DELAY As Global.System.Nullable(Of Single),  _
                    ByVal Original_ID_RESIDUAL_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal Original_VALUE_RESIDUAL_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal Original_DELAY_RESIDUAL_CURRENT As Global.System.Nullable(Of Single),  _
                    ByVal Original_TEMPO_TERMICO As Global.System.Nullable(Of Single),  _
                    ByVal Original_ENERGIA_COSTANTE As Boolean,  _
                    ByVal Original_PI As Global.System.Nullable(Of Single),  _
                    ByVal Original_BACK_UP_SELE As String,  _
                    ByVal Original_BACK_UP_SELE_NONNO As String,  _
                    ByVal Original_BACKUP As Boolean,  _
                    ByVal Original_BACKUP_VALUE As Global.System.Nullable(Of Single),  _
                    ByVal Original_SELETTIVITA_H_L As String,  _
                    ByVal Original_SELETTIVITA_VALUE As String,  _
                    ByVal Original_TERMINALS As Boolean,  _
                    ByVal Original_CODE_TERMINAL As String,  _
                    ByVal Original_DIM_TERMINAL As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ARTICLE_BLOCKED As Boolean,  _
                    ByVal Original_SECTION_BLOCKED As Boolean,  _
                    ByVal Original_GROUP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KEY_BLINDO As String,  _
                    ByVal Original_Earthing_System As String,  _
                    ByVal Original_UPS As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TRF_BT As Global.System.Nullable(Of Integer),  _
                    ByVal Original_VOLTAGE_1F As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BLINDO_KEY As String,  _
                    ByVal Original_BLINDO_COSTRUTTORE As Global.System.Nullable(Of Integer),  _
                    ByVal Original_POWER_DISSIPATED As Global.System.Nullable(Of Single),  _
                    ByVal Original_POWER_DISSIPATED_REDUCED As Global.System.Nullable(Of Single),  _
                    ByVal Original_K_REDUCTION_DISSIPATION As Global.System.Nullable(Of Single),  _
                    ByVal Original_X100TOTSUP As Boolean,  _
                    ByVal Original_SIGLA_CAVO As String,  _
                    ByVal Original_INTERBLOCCO As Global.System.Nullable(Of Integer)) As Integer
            If (PRODUCT_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PRODUCT_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TRF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TRF.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(GE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (VOLTAGE_3F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(VOLTAGE_3F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PE_N_SEPARATED,Boolean)
            If (Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Description,String)
            End If
            If (NOTE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NOTE,String)
            End If
            If (LINE_PHASES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LINE_PHASES,String)
            End If
            If (ID_CARICO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ID_CARICO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (POWER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(POWER.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (KU.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(KU.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (KC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(KC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (REAL_POWER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(REAL_POWER.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (UNITA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(UNITA,String)
            End If
            If (CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_MEDIO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(COS_PHI_MEDIO.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RENDIMENTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RENDIMENTO.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ARMONICHE,Boolean)
            If (RATED_POWER_P.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RATED_POWER_P.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (RATED_POWER_Q.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RATED_POWER_Q.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SFASAMENTO_L1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SFASAMENTO_L1,String)
            End If
            If (SFASAMENTO_L2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(SFASAMENTO_L2,String)
            End If
            If (SFASAMENTO_L3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SFASAMENTO_L3,String)
            End If
            If (REAL_CURRENT_L1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(REAL_CURRENT_L1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (REAL_CURRENT_L2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(REAL_CURRENT_L2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (REAL_CURRENT_L3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(REAL_CURRENT_L3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (REAL_CURRENT_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(REAL_CURRENT_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_L1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(COS_PHI_L1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_L2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(COS_PHI_L2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_L3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(COS_PHI_L3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (I_L1_A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(I_L1_A.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (I_L2_A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(I_L2_A.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (I_L3_A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(I_L3_A.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (I_L1_R.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(I_L1_R.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (I_L2_R.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(I_L2_R.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (I_L3_R.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(I_L3_R.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SIN_PHI_L1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(SIN_PHI_L1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SIN_PHI_L2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(SIN_PHI_L2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SIN_PHI_L3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(SIN_PHI_L3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ICC_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ICC_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ICC_FF_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ICC_FF_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ICC_FN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ICC_FN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ICC_FPE_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ICC_FPE_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ICC_FPEN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ICC_FPEN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ICC_FF_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ICC_FF_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ICC_FN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ICC_FN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ICC_FPE_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ICC_FPE_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ICC_FPEN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ICC_FPEN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ICC_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ICC_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ICC_FF_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ICC_FF_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ICC_FN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ICC_FN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ICC_FPE_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ICC_FPE_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ICC_FPEN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ICC_FPEN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(ICC_FF_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ICC_FF_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(ICC_FN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ICC_FN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ICC_FPE_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(ICC_FPE_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(ICC_FPEN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(ICC_FPEN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(VISUALIZZA_CONDUTTURA,Boolean)
            If (LINK_TO_MATERIAL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(LINK_TO_MATERIAL,String)
            End If
            If (LINK_TO_INSULATOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(LINK_TO_INSULATOR,String)
            End If
            If (LINK_TO_CABLE_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(LINK_TO_CABLE_TYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_INSTALLATION_GROUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(LINK_TO_INSTALLATION_GROUP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_INSTALLATION_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(LINK_TO_INSTALLATION_TYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Temperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Temperature.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (K_TEMPERATURE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(K_TEMPERATURE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (GROUPED_CIRCUITS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(GROUPED_CIRCUITS.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (K_GROUPING.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(K_GROUPING.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (N_PASS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(N_PASS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (K_USER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(K_USER.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_UPSTREAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(LINK_TO_UPSTREAM.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_DOWNSTREAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(LINK_TO_DOWNSTREAM.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (LINK_INTERNAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(LINK_INTERNAL.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(LINK_SECTION_F.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(LINK_NUMBER_OF_F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(LINK_SECTION_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(LINK_NUMBER_OF_N.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_PE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(LINK_SECTION_PE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_PE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(LINK_NUMBER_OF_PE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(LINK_SECTION_PEN.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(LINK_NUMBER_OF_PEN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_INTERNAL_F Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(LINK_SECTION_INTERNAL_F,String)
            End If
            If (LINK_SECTION_INTERNAL_PAR_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(LINK_SECTION_INTERNAL_PAR_F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_INTERNAL_N Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(LINK_SECTION_INTERNAL_N,String)
            End If
            If (LINK_SECTION_INTERNAL_PAR_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(LINK_SECTION_INTERNAL_PAR_N.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (IZ_RATED_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(IZ_RATED_F.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (IZ_REAL_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(IZ_REAL_F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (IZ_RATED_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(IZ_RATED_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (IZ_REAL_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(IZ_REAL_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (IZ_RATED_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(IZ_RATED_PEN.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (IZ_REAL_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(IZ_REAL_PEN.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (DROP_VOLTAGE_REAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(DROP_VOLTAGE_REAL.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (DROP_VOLTAGE_MAX_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(DROP_VOLTAGE_MAX_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (PERCENTAGE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(PERCENTAGE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (PERCENTAGE_TOTAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(PERCENTAGE_TOTAL.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (ID_SYMBOL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(ID_SYMBOL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (ID_POLES.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(ID_POLES.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (ID_ELECTRONIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(ID_ELECTRONIC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (IN_FIGLI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(IN_FIGLI.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (CURRENT_SWITCH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(CURRENT_SWITCH.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (DESCRI_ART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(DESCRI_ART,String)
            End If
            If (ARTICLE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(ARTICLE,String)
            End If
            If (DIFF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(DIFF,String)
            End If
            If (ID_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(ID_ADJUSTING_PHASE_CALIBRATION.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (VALUE_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(VALUE_ADJUSTING_PHASE_CALIBRATION.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (RATED_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(RATED_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (RATED_CURRENT_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(RATED_CURRENT_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (PROTEZIONE_NEUTRO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(PROTEZIONE_NEUTRO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (ID_ADJUSTING_MAGNETIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(ID_ADJUSTING_MAGNETIC.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (ADJUSTING_MAGNETIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(ADJUSTING_MAGNETIC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (MAGNETIC_DELAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(MAGNETIC_DELAY.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (ID_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(ID_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (VALUE_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(VALUE_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (DELAY_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(DELAY_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (TEMPO_TERMICO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(TEMPO_TERMICO.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(ENERGIA_COSTANTE,Boolean)
            If (PI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(PI.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (BACK_UP_SELE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(BACK_UP_SELE,String)
            End If
            If (BACK_UP_SELE_NONNO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(BACK_UP_SELE_NONNO,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(BACKUP,Boolean)
            If (BACKUP_VALUE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(BACKUP_VALUE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (SELETTIVITA_H_L Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(SELETTIVITA_H_L,String)
            End If
            If (SELETTIVITA_VALUE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(SELETTIVITA_VALUE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(TERMINALS,Boolean)
            If (CODE_TERMINAL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(CODE_TERMINAL,String)
            End If
            If (DIM_TERMINAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(DIM_TERMINAL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(ARTICLE_BLOCKED,Boolean)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(SECTION_BLOCKED,Boolean)
            If (GROUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(GROUP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (KEY_BLINDO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(KEY_BLINDO,String)
            End If
            If (Earthing_System Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Earthing_System,String)
            End If
            If (UPS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(UPS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (TRF_BT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(TRF_BT.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (VOLTAGE_1F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(VOLTAGE_1F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (BLINDO_KEY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(BLINDO_KEY,String)
            End If
            If (BLINDO_COSTRUTTORE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(BLINDO_COSTRUTTORE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (POWER_DISSIPATED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(POWER_DISSIPATED.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (POWER_DISSIPATED_REDUCED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(POWER_DISSIPATED_REDUCED.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (K_REDUCTION_DISSIPATION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(K_REDUCTION_DISSIPATION.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(X100TOTSUP,Boolean)
            If (SIGLA_CAVO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(SIGLA_CAVO,String)
            End If
            If (INTERBLOCCO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(INTERBLOCCO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_PRODUCT_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_PRODUCT_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_TRF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_TRF.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_GE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_VOLTAGE_3F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_VOLTAGE_3F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_PE_N_SEPARATED,Boolean)
            If (Original_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Description,String)
            End If
            If (Original_LINE_PHASES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_LINE_PHASES,String)
            End If
            If (Original_ID_CARICO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_ID_CARICO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_POWER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_POWER.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_KU.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_KU.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_KC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_KC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_POWER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_REAL_POWER.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_UNITA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_UNITA,String)
            End If
            If (Original_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_MEDIO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_COS_PHI_MEDIO.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_RENDIMENTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_RENDIMENTO.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_ARMONICHE,Boolean)
            If (Original_RATED_POWER_P.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_RATED_POWER_P.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_RATED_POWER_Q.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_RATED_POWER_Q.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_SFASAMENTO_L1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_SFASAMENTO_L1,String)
            End If
            If (Original_SFASAMENTO_L2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_SFASAMENTO_L2,String)
            End If
            If (Original_SFASAMENTO_L3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_SFASAMENTO_L3,String)
            End If
            If (Original_REAL_CURRENT_L1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_REAL_CURRENT_L1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_CURRENT_L2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_REAL_CURRENT_L2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_CURRENT_L3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_REAL_CURRENT_L3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_CURRENT_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_REAL_CURRENT_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_L1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_COS_PHI_L1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_L2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_COS_PHI_L2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_L3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_COS_PHI_L3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L1_A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_I_L1_A.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L2_A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_I_L2_A.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L3_A.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_I_L3_A.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L1_R.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_I_L1_R.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L2_R.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_I_L2_R.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L3_R.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_I_L3_R.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_SIN_PHI_L1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_SIN_PHI_L1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_SIN_PHI_L2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_SIN_PHI_L2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_SIN_PHI_L3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_SIN_PHI_L3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_ICC_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_ICC_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_ICC_FF_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_ICC_FF_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_ICC_FN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_ICC_FN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_ICC_FPE_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_ICC_FPE_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_ICC_FPEN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_ICC_FPEN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_ICC_FF_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_ICC_FF_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_ICC_FN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_ICC_FN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_ICC_FPE_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_ICC_FPE_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_ICC_FPEN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_ICC_FPEN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_ICC_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_ICC_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_ICC_FF_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_ICC_FF_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_ICC_FN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_ICC_FN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_ICC_FPE_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_ICC_FPEN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_ICC_FF_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_ICC_FF_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_ICC_FN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_ICC_FN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_ICC_FPE_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_ICC_FPEN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(306).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_VISUALIZZA_CONDUTTURA,Boolean)
            If (Original_LINK_TO_MATERIAL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_LINK_TO_MATERIAL,String)
            End If
            If (Original_LINK_TO_INSULATOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_LINK_TO_INSULATOR,String)
            End If
            If (Original_LINK_TO_CABLE_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_LINK_TO_CABLE_TYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_INSTALLATION_GROUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(Original_LINK_TO_INSTALLATION_GROUP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_INSTALLATION_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(Original_LINK_TO_INSTALLATION_TYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = Global.System.DBNull.Value
            End If
            If (Original_Temperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(Original_Temperature.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = Global.System.DBNull.Value
            End If
            If (Original_K_TEMPERATURE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_K_TEMPERATURE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = Global.System.DBNull.Value
            End If
            If (Original_GROUPED_CIRCUITS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_GROUPED_CIRCUITS.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = Global.System.DBNull.Value
            End If
            If (Original_K_GROUPING.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_K_GROUPING.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = Global.System.DBNull.Value
            End If
            If (Original_N_PASS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_N_PASS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = Global.System.DBNull.Value
            End If
            If (Original_K_USER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_K_USER.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_UPSTREAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_LINK_TO_UPSTREAM.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_DOWNSTREAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_LINK_TO_DOWNSTREAM.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_INTERNAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_LINK_INTERNAL.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_LINK_SECTION_F.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_LINK_NUMBER_OF_F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_LINK_SECTION_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_LINK_NUMBER_OF_N.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_PE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_LINK_SECTION_PE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_PE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_LINK_NUMBER_OF_PE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_LINK_SECTION_PEN.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(Original_LINK_NUMBER_OF_PEN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(351).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_INTERNAL_F Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(353).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(Original_LINK_SECTION_INTERNAL_F,String)
            End If
            If (Original_LINK_SECTION_INTERNAL_PAR_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(Original_LINK_SECTION_INTERNAL_PAR_F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(355).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_INTERNAL_N Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(357).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(Original_LINK_SECTION_INTERNAL_N,String)
            End If
            If (Original_LINK_SECTION_INTERNAL_PAR_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(Original_LINK_SECTION_INTERNAL_PAR_N.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(359).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_RATED_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(Original_IZ_RATED_F.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(361).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_REAL_F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(Original_IZ_REAL_F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(363).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_RATED_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(Original_IZ_RATED_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(365).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_REAL_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(Original_IZ_REAL_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(367).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_RATED_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(Original_IZ_RATED_PEN.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(369).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_REAL_PEN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(Original_IZ_REAL_PEN.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(371).Value = Global.System.DBNull.Value
            End If
            If (Original_DROP_VOLTAGE_REAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(Original_DROP_VOLTAGE_REAL.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(373).Value = Global.System.DBNull.Value
            End If
            If (Original_DROP_VOLTAGE_MAX_LINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(Original_DROP_VOLTAGE_MAX_LINE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(375).Value = Global.System.DBNull.Value
            End If
            If (Original_PERCENTAGE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(Original_PERCENTAGE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(377).Value = Global.System.DBNull.Value
            End If
            If (Original_PERCENTAGE_TOTAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(Original_PERCENTAGE_TOTAL.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(379).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_SYMBOL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(Original_ID_SYMBOL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(381).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_POLES.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(Original_ID_POLES.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(383).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_ELECTRONIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(Original_ID_ELECTRONIC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(385).Value = Global.System.DBNull.Value
            End If
            If (Original_IN_FIGLI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(Original_IN_FIGLI.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(387).Value = Global.System.DBNull.Value
            End If
            If (Original_CURRENT_SWITCH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(Original_CURRENT_SWITCH.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(389).Value = Global.System.DBNull.Value
            End If
            If (Original_DESCRI_ART Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(Original_DESCRI_ART,String)
            End If
            If (Original_ARTICLE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(Original_ARTICLE,String)
            End If
            If (Original_DIFF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(Original_DIFF,String)
            End If
            If (Original_ID_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(Original_ID_ADJUSTING_PHASE_CALIBRATION.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(397).Value = Global.System.DBNull.Value
            End If
            If (Original_VALUE_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(Original_VALUE_ADJUSTING_PHASE_CALIBRATION.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(399).Value = Global.System.DBNull.Value
            End If
            If (Original_RATED_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(Original_RATED_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(401).Value = Global.System.DBNull.Value
            End If
            If (Original_RATED_CURRENT_N.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(Original_RATED_CURRENT_N.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(403).Value = Global.System.DBNull.Value
            End If
            If (Original_PROTEZIONE_NEUTRO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(Original_PROTEZIONE_NEUTRO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(405).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_ADJUSTING_MAGNETIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(Original_ID_ADJUSTING_MAGNETIC.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(407).Value = Global.System.DBNull.Value
            End If
            If (Original_ADJUSTING_MAGNETIC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(Original_ADJUSTING_MAGNETIC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(409).Value = Global.System.DBNull.Value
            End If
            If (Original_MAGNETIC_DELAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(Original_MAGNETIC_DELAY.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(411).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(Original_ID_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(413).Value = Global.System.DBNull.Value
            End If
            If (Original_VALUE_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(Original_VALUE_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(415).Value = Global.System.DBNull.Value
            End If
            If (Original_DELAY_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(Original_DELAY_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(417).Value = Global.System.DBNull.Value
            End If
            If (Original_TEMPO_TERMICO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(Original_TEMPO_TERMICO.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(419).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(420).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(421).Value = CType(Original_ENERGIA_COSTANTE,Boolean)
            If (Original_PI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(Original_PI.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(423).Value = Global.System.DBNull.Value
            End If
            If (Original_BACK_UP_SELE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(425).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(Original_BACK_UP_SELE,String)
            End If
            If (Original_BACK_UP_SELE_NONNO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(427).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(Original_BACK_UP_SELE_NONNO,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(428).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(429).Value = CType(Original_BACKUP,Boolean)
            If (Original_BACKUP_VALUE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(Original_BACKUP_VALUE.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(431).Value = Global.System.DBNull.Value
            End If
            If (Original_SELETTIVITA_H_L Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(433).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(Original_SELETTIVITA_H_L,String)
            End If
            If (Original_SELETTIVITA_VALUE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(435).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(Original_SELETTIVITA_VALUE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(436).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(437).Value = CType(Original_TERMINALS,Boolean)
            If (Original_CODE_TERMINAL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(439).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(Original_CODE_TERMINAL,String)
            End If
            If (Original_DIM_TERMINAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(Original_DIM_TERMINAL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(441).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(442).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(443).Value = CType(Original_ARTICLE_BLOCKED,Boolean)
            Me.Adapter.UpdateCommand.Parameters(444).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(445).Value = CType(Original_SECTION_BLOCKED,Boolean)
            If (Original_GROUP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(Original_GROUP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(447).Value = Global.System.DBNull.Value
            End If
            If (Original_KEY_BLINDO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(449).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(Original_KEY_BLINDO,String)
            End If
            If (Original_Earthing_System Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(451).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(Original_Earthing_System,String)
            End If
            If (Original_UPS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(Original_UPS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(453).Value = Global.System.DBNull.Value
            End If
            If (Original_TRF_BT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(Original_TRF_BT.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(455).Value = Global.System.DBNull.Value
            End If
            If (Original_VOLTAGE_1F.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(Original_VOLTAGE_1F.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(457).Value = Global.System.DBNull.Value
            End If
            If (Original_BLINDO_KEY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(459).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(Original_BLINDO_KEY,String)
            End If
            If (Original_BLINDO_COSTRUTTORE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(Original_BLINDO_COSTRUTTORE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(461).Value = Global.System.DBNull.Value
            End If
            If (Original_POWER_DISSIPATED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(Original_POWER_DISSIPATED.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(463).Value = Global.System.DBNull.Value
            End If
            If (Original_POWER_DISSIPATED_REDUCED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(Original_POWER_DISSIPATED_REDUCED.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(465).Value = Global.System.DBNull.Value
            End If
            If (Original_K_REDUCTION_DISSIPATION.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(Original_K_REDUCTION_DISSIPATION.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(467).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(468).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(469).Value = CType(Original_X100TOTSUP,Boolean)
            If (Original_SIGLA_CAVO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(471).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(Original_SIGLA_CAVO,String)
            End If
            If (Original_INTERBLOCCO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(Original_INTERBLOCCO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(473).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
