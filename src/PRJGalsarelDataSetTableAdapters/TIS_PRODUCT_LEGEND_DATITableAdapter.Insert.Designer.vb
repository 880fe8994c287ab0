Namespace PRJGalsarelDataSetTableAdapters
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PRODUCT_ID As Global.System.Nullable(Of Integer), ByVal TRF As Global.System.Nullable(Of Integer), ByVal GE As Global.System.Nullable(Of Integer), ByVal VOLTAGE_3F As Global.System.Nullable(Of Integer), ByVal PE_N_SEPARATED As Boolean, ByVal Description As String, ByVal NOTE As String, ByVal LINE_PHASES As String, ByVal ID_CARICO As Global.System.Nullable(Of Integer), ByVal POWER As Global.System.Nullable(Of Single), ByVal KU As Global.System.Nullable(Of Single), ByVal KC As Global.System.Nullable(Of Single), ByVal REAL_POWER As Global.System.Nullable(Of Single), ByVal UNITA As String, ByVal CURRENT As Global.System.Nullable(Of Single), ByVal COS_PHI_MEDIO As Global.System.Nullable(Of Single), ByVal RENDIMENTO As Global.System.Nullable(Of Single), ByVal ARMONICHE As Boolean, ByVal RATED_POWER_P As Global.System.Nullable(Of Single), ByVal RATED_POWER_Q As Global.System.Nullable(Of Single), ByVal SFASAMENTO_L1 As String, ByVal SFASAMENTO_L2 As String, ByVal SFASAMENTO_L3 As String, ByVal REAL_CURRENT_L1 As Global.System.Nullable(Of Single), ByVal REAL_CURRENT_L2 As Global.System.Nullable(Of Single), ByVal REAL_CURRENT_L3 As Global.System.Nullable(Of Single), ByVal REAL_CURRENT_N As Global.System.Nullable(Of Single), ByVal COS_PHI_L1 As Global.System.Nullable(Of Single), ByVal COS_PHI_L2 As Global.System.Nullable(Of Single), ByVal COS_PHI_L3 As Global.System.Nullable(Of Single), ByVal I_L1_A As Global.System.Nullable(Of Single), ByVal I_L2_A As Global.System.Nullable(Of Single), ByVal I_L3_A As Global.System.Nullable(Of Single), ByVal I_L1_R As Global.System.Nullable(Of Single), ByVal I_L2_R As Global.System.Nullable(Of Single), ByVal I_L3_R As Global.System.Nullable(Of Single), ByVal SIN_PHI_L1 As Global.System.Nullable(Of Single), ByVal SIN_PHI_L2 As Global.System.Nullable(Of Single), ByVal SIN_PHI_L3 As Global.System.Nullable(Of Single), ByVal ICC_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_MAX_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FF_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FF_MAX_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FN_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FN_MAX_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MAX_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MAX_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MAX_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FF_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FF_MIN_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FN_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FN_MIN_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MIN_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MIN_BEGIN_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MIN_END_OF_LINE As Global.System.Nullable(Of Single), ByVal ICC_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FF_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FF_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FN_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FN_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MAX_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MAX_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FF_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FF_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FN_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FN_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPE_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MIN_BEGIN_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal ICC_FPEN_MIN_END_OF_LINE_GE As Global.System.Nullable(Of Single), ByVal VISUALIZZA_CONDUTTURA As Boolean, ByVal LINK_TO_MATERIAL As String, ByVal LINK_TO_INSULATOR As String, ByVal LINK_TO_CABLE_TYPE As Global.System.Nullable(Of Short), ByVal LINK_TO_INSTALLATION_GROUP As Global.System.Nullable(Of Short), ByVal LINK_TO_INSTALLATION_TYPE As Global.System.Nullable(Of Short), ByVal Temperature As Global.System.Nullable(Of Short), ByVal K_TEMPERATURE As Global.System.Nullable(Of Single), ByVal GROUPED_CIRCUITS As Global.System.Nullable(Of Short), ByVal K_GROUPING As Global.System.Nullable(Of Single), ByVal N_PASS As Global.System.Nullable(Of Integer), ByVal K_USER As Global.System.Nullable(Of Single), ByVal LINK_TO_UPSTREAM As Global.System.Nullable(Of Single), ByVal LINK_TO_DOWNSTREAM As Global.System.Nullable(Of Single), ByVal LINK_INTERNAL As Global.System.Nullable(Of Single), ByVal LINK_SECTION_F As Global.System.Nullable(Of Double), ByVal LINK_NUMBER_OF_F As Global.System.Nullable(Of Integer), ByVal LINK_SECTION_N As Global.System.Nullable(Of Single), ByVal LINK_NUMBER_OF_N As Global.System.Nullable(Of Integer), ByVal LINK_SECTION_PE As Global.System.Nullable(Of Single), ByVal LINK_NUMBER_OF_PE As Global.System.Nullable(Of Integer), ByVal LINK_SECTION_PEN As Global.System.Nullable(Of Single), ByVal LINK_NUMBER_OF_PEN As Global.System.Nullable(Of Integer), ByVal LINK_SECTION_INTERNAL_F As String, ByVal LINK_SECTION_INTERNAL_PAR_F As Global.System.Nullable(Of Integer), ByVal LINK_SECTION_INTERNAL_N As String, ByVal LINK_SECTION_INTERNAL_PAR_N As Global.System.Nullable(Of Integer), ByVal IZ_RATED_F As Global.System.Nullable(Of Single), ByVal IZ_REAL_F As Global.System.Nullable(Of Integer), ByVal IZ_RATED_N As Global.System.Nullable(Of Single), ByVal IZ_REAL_N As Global.System.Nullable(Of Single), ByVal IZ_RATED_PEN As Global.System.Nullable(Of Single), ByVal IZ_REAL_PEN As Global.System.Nullable(Of Single), ByVal DROP_VOLTAGE_REAL As Global.System.Nullable(Of Single), ByVal DROP_VOLTAGE_MAX_LINE As Global.System.Nullable(Of Single), ByVal PERCENTAGE As Global.System.Nullable(Of Single), ByVal PERCENTAGE_TOTAL As Global.System.Nullable(Of Single), ByVal ID_SYMBOL As Global.System.Nullable(Of Double), ByVal ID_POLES As Global.System.Nullable(Of Integer), ByVal ID_ELECTRONIC As Global.System.Nullable(Of Double), ByVal IN_FIGLI As Global.System.Nullable(Of Single), ByVal CURRENT_SWITCH As Global.System.Nullable(Of Single), ByVal DESCRI_ART As String, ByVal ARTICLE As String, ByVal DIFF As String, ByVal ID_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Integer), ByVal VALUE_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Single), ByVal RATED_CURRENT As Global.System.Nullable(Of Single), ByVal RATED_CURRENT_N As Global.System.Nullable(Of Single), ByVal PROTEZIONE_NEUTRO As Global.System.Nullable(Of Integer), ByVal ID_ADJUSTING_MAGNETIC As Global.System.Nullable(Of Integer), ByVal ADJUSTING_MAGNETIC As Global.System.Nullable(Of Single), ByVal MAGNETIC_DELAY As Global.System.Nullable(Of Single), ByVal ID_RESIDUAL_CURRENT As Global.System.Nullable(Of Single), ByVal VALUE_RESIDUAL_CURRENT As Global.System.Nullable(Of Single), ByVal DELAY_RESIDUAL_CURRENT As Global.System.Nullable(Of Single), ByVal TEMPO_TERMICO As Global.System.Nullable(Of Single), ByVal ENERGIA_COSTANTE As Boolean, ByVal PI As Global.System.Nullable(Of Single), ByVal BACK_UP_SELE As String, ByVal BACK_UP_SELE_NONNO As String, ByVal BACKUP As Boolean, ByVal BACKUP_VALUE As Global.System.Nullable(Of Single), ByVal SELETTIVITA_H_L As String, ByVal SELETTIVITA_VALUE As String, ByVal TERMINALS As Boolean, ByVal CODE_TERMINAL As String, ByVal DIM_TERMINAL As Global.System.Nullable(Of Integer), ByVal ARTICLE_BLOCKED As Boolean, ByVal SECTION_BLOCKED As Boolean, ByVal GROUP As Global.System.Nullable(Of Integer), ByVal KEY_BLINDO As String, ByVal Earthing_System As String, ByVal UPS As Global.System.Nullable(Of Integer), ByVal TRF_BT As Global.System.Nullable(Of Integer), ByVal VOLTAGE_1F As Global.System.Nullable(Of Integer), ByVal BLINDO_KEY As String, ByVal BLINDO_COSTRUTTORE As Global.System.Nullable(Of Integer), ByVal POWER_DISSIPATED As Global.System.Nullable(Of Single), ByVal POWER_DISSIPATED_REDUCED As Global.System.Nullable(Of Single), ByVal K_REDUCTION_DISSIPATION As Global.System.Nullable(Of Single), ByVal X100TOTSUP As Boolean, ByVal SIGLA_CAVO As String, ByVal INTERBLOCCO As Global.System.Nullable(Of Integer)) As Integer
            If (PRODUCT_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PRODUCT_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TRF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TRF.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(GE.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (VOLTAGE_3F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(VOLTAGE_3F.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PE_N_SEPARATED,Boolean)
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Description,String)
            End If
            If (NOTE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NOTE,String)
            End If
            If (LINE_PHASES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LINE_PHASES,String)
            End If
            If (ID_CARICO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ID_CARICO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (POWER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(POWER.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (KU.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(KU.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (KC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(KC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (REAL_POWER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(REAL_POWER.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (UNITA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(UNITA,String)
            End If
            If (CURRENT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CURRENT.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_MEDIO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(COS_PHI_MEDIO.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RENDIMENTO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RENDIMENTO.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(ARMONICHE,Boolean)
            If (RATED_POWER_P.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RATED_POWER_P.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (RATED_POWER_Q.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(RATED_POWER_Q.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SFASAMENTO_L1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SFASAMENTO_L1,String)
            End If
            If (SFASAMENTO_L2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SFASAMENTO_L2,String)
            End If
            If (SFASAMENTO_L3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SFASAMENTO_L3,String)
            End If
            If (REAL_CURRENT_L1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(REAL_CURRENT_L1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (REAL_CURRENT_L2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(REAL_CURRENT_L2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (REAL_CURRENT_L3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(REAL_CURRENT_L3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (REAL_CURRENT_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(REAL_CURRENT_N.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_L1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(COS_PHI_L1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_L2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(COS_PHI_L2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_L3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(COS_PHI_L3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (I_L1_A.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(I_L1_A.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (I_L2_A.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(I_L2_A.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (I_L3_A.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(I_L3_A.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (I_L1_R.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(I_L1_R.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (I_L2_R.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(I_L2_R.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (I_L3_R.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(I_L3_R.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SIN_PHI_L1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SIN_PHI_L1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SIN_PHI_L2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SIN_PHI_L2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SIN_PHI_L3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(SIN_PHI_L3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ICC_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ICC_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ICC_FF_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ICC_FF_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ICC_FN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ICC_FN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ICC_FPE_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ICC_FPE_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ICC_FPEN_MAX_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ICC_FPEN_MAX_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ICC_FF_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ICC_FF_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ICC_FN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ICC_FN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ICC_FPE_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ICC_FPE_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_BEGIN_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ICC_FPEN_MIN_BEGIN_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_END_OF_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ICC_FPEN_MIN_END_OF_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ICC_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ICC_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ICC_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ICC_FF_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ICC_FF_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ICC_FN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ICC_FN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ICC_FPE_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ICC_FPE_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ICC_FPEN_MAX_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MAX_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ICC_FPEN_MAX_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(ICC_FF_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ICC_FF_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ICC_FF_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ICC_FN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ICC_FN_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ICC_FN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ICC_FPE_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPE_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ICC_FPE_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_BEGIN_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ICC_FPEN_MIN_BEGIN_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ICC_FPEN_MIN_END_OF_LINE_GE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ICC_FPEN_MIN_END_OF_LINE_GE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(VISUALIZZA_CONDUTTURA,Boolean)
            If (LINK_TO_MATERIAL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(LINK_TO_MATERIAL,String)
            End If
            If (LINK_TO_INSULATOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(LINK_TO_INSULATOR,String)
            End If
            If (LINK_TO_CABLE_TYPE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(LINK_TO_CABLE_TYPE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_INSTALLATION_GROUP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(LINK_TO_INSTALLATION_GROUP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_INSTALLATION_TYPE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(LINK_TO_INSTALLATION_TYPE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Temperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Temperature.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (K_TEMPERATURE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(K_TEMPERATURE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (GROUPED_CIRCUITS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(GROUPED_CIRCUITS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (K_GROUPING.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(K_GROUPING.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (N_PASS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(N_PASS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (K_USER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(K_USER.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_UPSTREAM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(LINK_TO_UPSTREAM.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_DOWNSTREAM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(LINK_TO_DOWNSTREAM.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (LINK_INTERNAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(LINK_INTERNAL.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(LINK_SECTION_F.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(LINK_NUMBER_OF_F.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(LINK_SECTION_N.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(LINK_NUMBER_OF_N.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_PE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(LINK_SECTION_PE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_PE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(LINK_NUMBER_OF_PE.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_PEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(LINK_SECTION_PEN.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_PEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(LINK_NUMBER_OF_PEN.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_INTERNAL_F Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(LINK_SECTION_INTERNAL_F,String)
            End If
            If (LINK_SECTION_INTERNAL_PAR_F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(LINK_SECTION_INTERNAL_PAR_F.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_INTERNAL_N Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(LINK_SECTION_INTERNAL_N,String)
            End If
            If (LINK_SECTION_INTERNAL_PAR_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(LINK_SECTION_INTERNAL_PAR_N.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (IZ_RATED_F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(IZ_RATED_F.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (IZ_REAL_F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(IZ_REAL_F.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (IZ_RATED_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(IZ_RATED_N.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (IZ_REAL_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(IZ_REAL_N.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (IZ_RATED_PEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(IZ_RATED_PEN.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (IZ_REAL_PEN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(IZ_REAL_PEN.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (DROP_VOLTAGE_REAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(DROP_VOLTAGE_REAL.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (DROP_VOLTAGE_MAX_LINE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(DROP_VOLTAGE_MAX_LINE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (PERCENTAGE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(PERCENTAGE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (PERCENTAGE_TOTAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(PERCENTAGE_TOTAL.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (ID_SYMBOL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(ID_SYMBOL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (ID_POLES.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(ID_POLES.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (ID_ELECTRONIC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(ID_ELECTRONIC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (IN_FIGLI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(IN_FIGLI.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (CURRENT_SWITCH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(CURRENT_SWITCH.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (DESCRI_ART Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(DESCRI_ART,String)
            End If
            If (ARTICLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(ARTICLE,String)
            End If
            If (DIFF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(DIFF,String)
            End If
            If (ID_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(ID_ADJUSTING_PHASE_CALIBRATION.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (VALUE_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(VALUE_ADJUSTING_PHASE_CALIBRATION.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (RATED_CURRENT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(RATED_CURRENT.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (RATED_CURRENT_N.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(RATED_CURRENT_N.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (PROTEZIONE_NEUTRO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(PROTEZIONE_NEUTRO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (ID_ADJUSTING_MAGNETIC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(ID_ADJUSTING_MAGNETIC.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (ADJUSTING_MAGNETIC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(ADJUSTING_MAGNETIC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (MAGNETIC_DELAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(MAGNETIC_DELAY.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (ID_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(ID_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (VALUE_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(VALUE_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (DELAY_RESIDUAL_CURRENT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(DELAY_RESIDUAL_CURRENT.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (TEMPO_TERMICO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(TEMPO_TERMICO.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(ENERGIA_COSTANTE,Boolean)
            If (PI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(PI.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (BACK_UP_SELE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(BACK_UP_SELE,String)
            End If
            If (BACK_UP_SELE_NONNO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(BACK_UP_SELE_NONNO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(BACKUP,Boolean)
            If (BACKUP_VALUE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(BACKUP_VALUE.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (SELETTIVITA_H_L Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(SELETTIVITA_H_L,String)
            End If
            If (SELETTIVITA_VALUE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(SELETTIVITA_VALUE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(TERMINALS,Boolean)
            If (CODE_TERMINAL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(CODE_TERMINAL,String)
            End If
            If (DIM_TERMINAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(DIM_TERMINAL.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(ARTICLE_BLOCKED,Boolean)
            Me.Adapter.InsertCommand.Parameters(144).Value = CType(SECTION_BLOCKED,Boolean)
            If (GROUP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(GROUP.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (KEY_BLINDO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(KEY_BLINDO,String)
            End If
            If (Earthing_System Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(Earthing_System,String)
            End If
            If (UPS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(UPS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (TRF_BT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(TRF_BT.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (VOLTAGE_1F.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(VOLTAGE_1F.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (BLINDO_KEY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(BLINDO_KEY,String)
            End If
            If (BLINDO_COSTRUTTORE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(BLINDO_COSTRUTTORE.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (POWER_DISSIPATED.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(POWER_DISSIPATED.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (POWER_DISSIPATED_REDUCED.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(POWER_DISSIPATED_REDUCED.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (K_REDUCTION_DISSIPATION.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(K_REDUCTION_DISSIPATION.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(156).Value = CType(X100TOTSUP,Boolean)
            If (SIGLA_CAVO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(SIGLA_CAVO,String)
            End If
            If (INTERBLOCCO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(INTERBLOCCO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
