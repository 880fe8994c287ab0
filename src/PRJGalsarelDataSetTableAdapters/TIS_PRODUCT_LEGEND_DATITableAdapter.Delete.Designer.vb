Option Strict Off
Option Explicit On

Namespace PRJGalsarelDataSetTableAdapters
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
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
            If (Original_PRODUCT_ID.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PRODUCT_ID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_TRF.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TRF.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_GE.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_VOLTAGE_3F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_VOLTAGE_3F.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PE_N_SEPARATED,Boolean)
            If (Original_Description Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Description,String)
            End If
            If (Original_LINE_PHASES Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_LINE_PHASES,String)
            End If
            If (Original_ID_CARICO.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ID_CARICO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_POWER.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_POWER.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_KU.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_KU.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_KC.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_KC.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_POWER.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_REAL_POWER.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_UNITA Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_UNITA,String)
            End If
            If (Original_CURRENT.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_CURRENT.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_MEDIO.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_COS_PHI_MEDIO.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_RENDIMENTO.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_RENDIMENTO.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_ARMONICHE,Boolean)
            If (Original_RATED_POWER_P.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_RATED_POWER_P.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_RATED_POWER_Q.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_RATED_POWER_Q.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_SFASAMENTO_L1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_SFASAMENTO_L1,String)
            End If
            If (Original_SFASAMENTO_L2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_SFASAMENTO_L2,String)
            End If
            If (Original_SFASAMENTO_L3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_SFASAMENTO_L3,String)
            End If
            If (Original_REAL_CURRENT_L1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_REAL_CURRENT_L1.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_CURRENT_L2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_REAL_CURRENT_L2.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_CURRENT_L3.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_REAL_CURRENT_L3.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_REAL_CURRENT_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_REAL_CURRENT_N.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_L1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_COS_PHI_L1.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_L2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_COS_PHI_L2.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_COS_PHI_L3.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_COS_PHI_L3.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L1_A.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_I_L1_A.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L2_A.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_I_L2_A.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L3_A.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_I_L3_A.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L1_R.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_I_L1_R.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L2_R.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_I_L2_R.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_I_L3_R.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_I_L3_R.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_SIN_PHI_L1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_SIN_PHI_L1.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_SIN_PHI_L2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_SIN_PHI_L2.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_SIN_PHI_L3.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_SIN_PHI_L3.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_ICC_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_ICC_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_ICC_FF_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_ICC_FF_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_ICC_FN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_ICC_FN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_ICC_FPE_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_ICC_FPE_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_ICC_FPEN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_ICC_FPEN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_ICC_FF_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_ICC_FF_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_ICC_FN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_ICC_FN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_ICC_FPE_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_ICC_FPE_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_BEGIN_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_ICC_FPEN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_END_OF_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_ICC_FPEN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_ICC_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_MAX_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_ICC_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_ICC_FF_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MAX_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_ICC_FF_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_ICC_FN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MAX_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_ICC_FN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_ICC_FPE_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MAX_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_ICC_FPE_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_ICC_FPEN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MAX_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_ICC_FPEN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_ICC_FF_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FF_MIN_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_ICC_FF_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_ICC_FN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FN_MIN_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_ICC_FN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_ICC_FPE_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPE_MIN_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_ICC_FPE_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_ICC_FPEN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_ICC_FPEN_MIN_END_OF_LINE_GE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_ICC_FPEN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_VISUALIZZA_CONDUTTURA,Boolean)
            If (Original_LINK_TO_MATERIAL Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_LINK_TO_MATERIAL,String)
            End If
            If (Original_LINK_TO_INSULATOR Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_LINK_TO_INSULATOR,String)
            End If
            If (Original_LINK_TO_CABLE_TYPE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_LINK_TO_CABLE_TYPE.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_INSTALLATION_GROUP.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_LINK_TO_INSTALLATION_GROUP.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_INSTALLATION_TYPE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_LINK_TO_INSTALLATION_TYPE.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Temperature.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_Temperature.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_K_TEMPERATURE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_K_TEMPERATURE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_GROUPED_CIRCUITS.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_GROUPED_CIRCUITS.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_K_GROUPING.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_K_GROUPING.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_N_PASS.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_N_PASS.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_K_USER.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_K_USER.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_UPSTREAM.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_LINK_TO_UPSTREAM.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_TO_DOWNSTREAM.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_LINK_TO_DOWNSTREAM.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_INTERNAL.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_LINK_INTERNAL.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_LINK_SECTION_F.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_LINK_NUMBER_OF_F.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_LINK_SECTION_N.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_LINK_NUMBER_OF_N.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_PE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_LINK_SECTION_PE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_PE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_LINK_NUMBER_OF_PE.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_PEN.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_LINK_SECTION_PEN.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_NUMBER_OF_PEN.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_LINK_NUMBER_OF_PEN.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_INTERNAL_F Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_LINK_SECTION_INTERNAL_F,String)
            End If
            If (Original_LINK_SECTION_INTERNAL_PAR_F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_LINK_SECTION_INTERNAL_PAR_F.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_LINK_SECTION_INTERNAL_N Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_LINK_SECTION_INTERNAL_N,String)
            End If
            If (Original_LINK_SECTION_INTERNAL_PAR_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_LINK_SECTION_INTERNAL_PAR_N.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_RATED_F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Original_IZ_RATED_F.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_REAL_F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Original_IZ_REAL_F.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_RATED_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(Original_IZ_RATED_N.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_REAL_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(Original_IZ_REAL_N.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_RATED_PEN.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(Original_IZ_RATED_PEN.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_IZ_REAL_PEN.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(Original_IZ_REAL_PEN.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_DROP_VOLTAGE_REAL.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(Original_DROP_VOLTAGE_REAL.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_DROP_VOLTAGE_MAX_LINE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(Original_DROP_VOLTAGE_MAX_LINE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_PERCENTAGE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(Original_PERCENTAGE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_PERCENTAGE_TOTAL.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(Original_PERCENTAGE_TOTAL.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_SYMBOL.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(Original_ID_SYMBOL.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_POLES.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Original_ID_POLES.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_ELECTRONIC.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Original_ID_ELECTRONIC.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_IN_FIGLI.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Original_IN_FIGLI.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_CURRENT_SWITCH.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Original_CURRENT_SWITCH.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_DESCRI_ART Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Original_DESCRI_ART,String)
            End If
            If (Original_ARTICLE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = CType(Original_ARTICLE,String)
            End If
            If (Original_DIFF Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = CType(Original_DIFF,String)
            End If
            If (Original_ID_ADJUSTING_PHASE_CALIBRATION.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = CType(Original_ID_ADJUSTING_PHASE_CALIBRATION.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_VALUE_ADJUSTING_PHASE_CALIBRATION.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = CType(Original_VALUE_ADJUSTING_PHASE_CALIBRATION.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_RATED_CURRENT.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = CType(Original_RATED_CURRENT.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_RATED_CURRENT_N.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = CType(Original_RATED_CURRENT_N.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_PROTEZIONE_NEUTRO.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = CType(Original_PROTEZIONE_NEUTRO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_ADJUSTING_MAGNETIC.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = CType(Original_ID_ADJUSTING_MAGNETIC.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_ADJUSTING_MAGNETIC.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = CType(Original_ADJUSTING_MAGNETIC.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_MAGNETIC_DELAY.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = CType(Original_MAGNETIC_DELAY.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_ID_RESIDUAL_CURRENT.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = CType(Original_ID_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_VALUE_RESIDUAL_CURRENT.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = CType(Original_VALUE_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_DELAY_RESIDUAL_CURRENT.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = CType(Original_DELAY_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_TEMPO_TERMICO.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = CType(Original_TEMPO_TERMICO.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(261).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(262).Value = CType(Original_ENERGIA_COSTANTE,Boolean)
            If (Original_PI.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = CType(Original_PI.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_BACK_UP_SELE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = CType(Original_BACK_UP_SELE,String)
            End If
            If (Original_BACK_UP_SELE_NONNO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(268).Value = CType(Original_BACK_UP_SELE_NONNO,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(269).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(270).Value = CType(Original_BACKUP,Boolean)
            If (Original_BACKUP_VALUE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(272).Value = CType(Original_BACKUP_VALUE.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_SELETTIVITA_H_L Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(274).Value = CType(Original_SELETTIVITA_H_L,String)
            End If
            If (Original_SELETTIVITA_VALUE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(276).Value = CType(Original_SELETTIVITA_VALUE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(277).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(278).Value = CType(Original_TERMINALS,Boolean)
            If (Original_CODE_TERMINAL Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(280).Value = CType(Original_CODE_TERMINAL,String)
            End If
            If (Original_DIM_TERMINAL.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(282).Value = CType(Original_DIM_TERMINAL.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(283).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(284).Value = CType(Original_ARTICLE_BLOCKED,Boolean)
            Me.Adapter.DeleteCommand.Parameters(285).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(286).Value = CType(Original_SECTION_BLOCKED,Boolean)
            If (Original_GROUP.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(288).Value = CType(Original_GROUP.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_KEY_BLINDO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(290).Value = CType(Original_KEY_BLINDO,String)
            End If
            If (Original_Earthing_System Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(292).Value = CType(Original_Earthing_System,String)
            End If
            If (Original_UPS.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(294).Value = CType(Original_UPS.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_TRF_BT.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(296).Value = CType(Original_TRF_BT.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_VOLTAGE_1F.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(298).Value = CType(Original_VOLTAGE_1F.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_BLINDO_KEY Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(300).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(300).Value = CType(Original_BLINDO_KEY,String)
            End If
            If (Original_BLINDO_COSTRUTTORE.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(302).Value = CType(Original_BLINDO_COSTRUTTORE.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_POWER_DISSIPATED.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(304).Value = CType(Original_POWER_DISSIPATED.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_POWER_DISSIPATED_REDUCED.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(306).Value = CType(Original_POWER_DISSIPATED_REDUCED.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_K_REDUCTION_DISSIPATION.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(308).Value = CType(Original_K_REDUCTION_DISSIPATION.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(309).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(310).Value = CType(Original_X100TOTSUP,Boolean)
            If (Original_SIGLA_CAVO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(312).Value = CType(Original_SIGLA_CAVO,String)
            End If
            If (Original_INTERBLOCCO.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(314).Value = CType(Original_INTERBLOCCO.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
