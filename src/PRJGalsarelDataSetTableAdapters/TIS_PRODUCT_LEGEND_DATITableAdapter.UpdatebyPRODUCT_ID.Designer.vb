Namespace PRJGalsarelDataSetTableAdapters
    
    Partial Public Class TIS_PRODUCT_LEGEND_DATITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatebyPRODUCT_ID( _
                    ByVal TRF As Global.System.Nullable(Of Integer),  _
                    ByVal GE As Global.System.Nullable(Of Integer),  _
                    ByVal VOLTAGE_3F As Global.System.Nullable(Of Integer),  _
                    ByVal PE_N_SEPARATED As Global.System.Nullable(Of Boolean),  _
                    ByVal Description As String,  _
                    ByVal NOTE As String,  _
                    ByVal LINE_PHASES As String,  _
                    ByVal ID_CARICO As Global.System.Nullable(Of Integer),  _
                    ByVal POWER As Global.System.Nullable(Of Decimal),  _
                    ByVal KU As Global.System.Nullable(Of Decimal),  _
                    ByVal KC As Global.System.Nullable(Of Decimal),  _
                    ByVal REAL_POWER As Global.System.Nullable(Of Decimal),  _
                    ByVal UNITA As String,  _
                    ByVal CURRENT As Global.System.Nullable(Of Decimal),  _
                    ByVal COS_PHI_MEDIO As Global.System.Nullable(Of Decimal),  _
                    ByVal RENDIMENTO As Global.System.Nullable(Of Decimal),  _
                    ByVal ARMONICHE As Global.System.Nullable(Of Boolean),  _
                    ByVal RATED_POWER_P As Global.System.Nullable(Of Decimal),  _
                    ByVal RATED_POWER_Q As Global.System.Nullable(Of Decimal),  _
                    ByVal VISUALIZZA_CONDUTTURA As Global.System.Nullable(Of Boolean),  _
                    ByVal LINK_TO_MATERIAL As String,  _
                    ByVal LINK_TO_INSULATOR As String,  _
                    ByVal LINK_TO_CABLE_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal LINK_TO_INSTALLATION_GROUP As Global.System.Nullable(Of Short),  _
                    ByVal LINK_TO_INSTALLATION_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal Temperature As Global.System.Nullable(Of Short),  _
                    ByVal K_TEMPERATURE As Global.System.Nullable(Of Decimal),  _
                    ByVal GROUPED_CIRCUITS As Global.System.Nullable(Of Short),  _
                    ByVal K_GROUPING As Global.System.Nullable(Of Decimal),  _
                    ByVal N_PASS As Global.System.Nullable(Of Integer),  _
                    ByVal K_USER As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_TO_UPSTREAM As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_TO_DOWNSTREAM As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_INTERNAL As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_SECTION_F As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_NUMBER_OF_F As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_N As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_NUMBER_OF_N As Global.System.Nullable(Of Integer),  _
                    ByVal LINK_SECTION_PE As Global.System.Nullable(Of Decimal),  _
                    ByVal LINK_NUMBER_OF_PE As Global.System.Nullable(Of Integer),  _
                    ByVal DROP_VOLTAGE_REAL As Global.System.Nullable(Of Decimal),  _
                    ByVal DROP_VOLTAGE_MAX_LINE As Global.System.Nullable(Of Decimal),  _
                    ByVal PERCENTAGE As Global.System.Nullable(Of Decimal),  _
                    ByVal PERCENTAGE_TOTAL As Global.System.Nullable(Of Decimal),  _
                    ByVal ID_SYMBOL As Global.System.Nullable(Of Decimal),  _
                    ByVal ID_POLES As Global.System.Nullable(Of Integer),  _
                    ByVal ID_ELECTRONIC As Global.System.Nullable(Of Decimal),  _
                    ByVal IN_FIGLI As Global.System.Nullable(Of Decimal),  _
                    ByVal CURRENT_SWITCH As Global.System.Nullable(Of Decimal),  _
                    ByVal DESCRI_ART As String,  _
                    ByVal ARTICLE As String,  _
                    ByVal DIFF As String,  _
                    ByVal ID_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Integer),  _
                    ByVal VALUE_ADJUSTING_PHASE_CALIBRATION As Global.System.Nullable(Of Decimal),  _
                    ByVal RATED_CURRENT As Global.System.Nullable(Of Decimal),  _
                    ByVal RATED_CURRENT_N As Global.System.Nullable(Of Decimal),  _
                    ByVal PROTEZIONE_NEUTRO As Global.System.Nullable(Of Integer),  _
                    ByVal ID_ADJUSTING_MAGNETIC As Global.System.Nullable(Of Integer),  _
                    ByVal ADJUSTING_MAGNETIC As Global.System.Nullable(Of Decimal),  _
                    ByVal MAGNETIC_DELAY As Global.System.Nullable(Of Decimal),  _
                    ByVal ID_RESIDUAL_CURRENT As Global.System.Nullable(Of Decimal),  _
                    ByVal VALUE_RESIDUAL_CURRENT As Global.System.Nullable(Of Decimal),  _
                    ByVal DELAY_RESIDUAL_CURRENT As Global.System.Nullable(Of Decimal),  _
                    ByVal TEMPO_TERMICO As Global.System.Nullable(Of Decimal),  _
                    ByVal ENERGIA_COSTANTE As Global.System.Nullable(Of Boolean),  _
                    ByVal PI As Global.System.Nullable(Of Decimal),  _
                    ByVal BACK_UP_SELE As String,  _
                    ByVal BACK_UP_SELE_NONNO As String,  _
                    ByVal BACKUP As Global.System.Nullable(Of Boolean),  _
                    ByVal BACKUP_VALUE As Global.System.Nullable(Of Decimal),  _
                    ByVal SELETTIVITA_H_L As String,  _
                    ByVal SELETTIVITA_VALUE As String,  _
                    ByVal TERMINALS As Global.System.Nullable(Of Boolean),  _
                    ByVal CODE_TERMINAL As String,  _
                    ByVal DIM_TERMINAL As Global.System.Nullable(Of Integer),  _
                    ByVal ARTICLE_BLOCKED As Global.System.Nullable(Of Boolean),  _
                    ByVal SECTION_BLOCKED As Global.System.Nullable(Of Boolean),  _
                    ByVal GROUP As Global.System.Nullable(Of Integer),  _
                    ByVal KEY_BLINDO As String,  _
                    ByVal Earthing_System As String,  _
                    ByVal UPS As Global.System.Nullable(Of Integer),  _
                    ByVal TRF_BT As Global.System.Nullable(Of Integer),  _
                    ByVal VOLTAGE_1F As Global.System.Nullable(Of Integer),  _
                    ByVal BLINDO_KEY As String,  _
                    ByVal BLINDO_COSTRUTTORE As Global.System.Nullable(Of Integer),  _
                    ByVal POWER_DISSIPATED As Global.System.Nullable(Of Decimal),  _
                    ByVal POWER_DISSIPATED_REDUCED As Global.System.Nullable(Of Decimal),  _
                    ByVal K_REDUCTION_DISSIPATION As Global.System.Nullable(Of Decimal),  _
                    ByVal X100TOTSUP As Global.System.Nullable(Of Boolean),  _
                    ByVal SIGLA_CAVO As String,  _
                    ByVal INTERBLOCCO As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PRODUCT_ID As Integer) As Integer
            
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (TRF.HasValue = true) Then
                command.Parameters(0).Value = CType(TRF.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (GE.HasValue = true) Then
                command.Parameters(1).Value = CType(GE.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (VOLTAGE_3F.HasValue = true) Then
                command.Parameters(2).Value = CType(VOLTAGE_3F.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PE_N_SEPARATED.HasValue = true) Then
                command.Parameters(3).Value = CType(PE_N_SEPARATED.Value,Boolean)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Description,String)
            End If
            If (NOTE Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(NOTE,String)
            End If
            If (LINE_PHASES Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(LINE_PHASES,String)
            End If
            If (ID_CARICO.HasValue = true) Then
                command.Parameters(7).Value = CType(ID_CARICO.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (POWER.HasValue = true) Then
                command.Parameters(8).Value = CType(POWER.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (KU.HasValue = true) Then
                command.Parameters(9).Value = CType(KU.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (KC.HasValue = true) Then
                command.Parameters(10).Value = CType(KC.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (REAL_POWER.HasValue = true) Then
                command.Parameters(11).Value = CType(REAL_POWER.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (UNITA Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(UNITA,String)
            End If
            If (CURRENT.HasValue = true) Then
                command.Parameters(13).Value = CType(CURRENT.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (COS_PHI_MEDIO.HasValue = true) Then
                command.Parameters(14).Value = CType(COS_PHI_MEDIO.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (RENDIMENTO.HasValue = true) Then
                command.Parameters(15).Value = CType(RENDIMENTO.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ARMONICHE.HasValue = true) Then
                command.Parameters(16).Value = CType(ARMONICHE.Value,Boolean)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RATED_POWER_P.HasValue = true) Then
                command.Parameters(17).Value = CType(RATED_POWER_P.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (RATED_POWER_Q.HasValue = true) Then
                command.Parameters(18).Value = CType(RATED_POWER_Q.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VISUALIZZA_CONDUTTURA.HasValue = true) Then
                command.Parameters(19).Value = CType(VISUALIZZA_CONDUTTURA.Value,Boolean)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_MATERIAL Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(LINK_TO_MATERIAL,String)
            End If
            If (LINK_TO_INSULATOR Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(LINK_TO_INSULATOR,String)
            End If
            If (LINK_TO_CABLE_TYPE.HasValue = true) Then
                command.Parameters(22).Value = CType(LINK_TO_CABLE_TYPE.Value,Short)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_INSTALLATION_GROUP.HasValue = true) Then
                command.Parameters(23).Value = CType(LINK_TO_INSTALLATION_GROUP.Value,Short)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_INSTALLATION_TYPE.HasValue = true) Then
                command.Parameters(24).Value = CType(LINK_TO_INSTALLATION_TYPE.Value,Short)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Temperature.HasValue = true) Then
                command.Parameters(25).Value = CType(Temperature.Value,Short)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (K_TEMPERATURE.HasValue = true) Then
                command.Parameters(26).Value = CType(K_TEMPERATURE.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (GROUPED_CIRCUITS.HasValue = true) Then
                command.Parameters(27).Value = CType(GROUPED_CIRCUITS.Value,Short)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (K_GROUPING.HasValue = true) Then
                command.Parameters(28).Value = CType(K_GROUPING.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (N_PASS.HasValue = true) Then
                command.Parameters(29).Value = CType(N_PASS.Value,Integer)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (K_USER.HasValue = true) Then
                command.Parameters(30).Value = CType(K_USER.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_UPSTREAM.HasValue = true) Then
                command.Parameters(31).Value = CType(LINK_TO_UPSTREAM.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (LINK_TO_DOWNSTREAM.HasValue = true) Then
                command.Parameters(32).Value = CType(LINK_TO_DOWNSTREAM.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LINK_INTERNAL.HasValue = true) Then
                command.Parameters(33).Value = CType(LINK_INTERNAL.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_F.HasValue = true) Then
                command.Parameters(34).Value = CType(LINK_SECTION_F.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_F.HasValue = true) Then
                command.Parameters(35).Value = CType(LINK_NUMBER_OF_F.Value,Integer)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_N.HasValue = true) Then
                command.Parameters(36).Value = CType(LINK_SECTION_N.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_N.HasValue = true) Then
                command.Parameters(37).Value = CType(LINK_NUMBER_OF_N.Value,Integer)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LINK_SECTION_PE.HasValue = true) Then
                command.Parameters(38).Value = CType(LINK_SECTION_PE.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LINK_NUMBER_OF_PE.HasValue = true) Then
                command.Parameters(39).Value = CType(LINK_NUMBER_OF_PE.Value,Integer)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DROP_VOLTAGE_REAL.HasValue = true) Then
                command.Parameters(40).Value = CType(DROP_VOLTAGE_REAL.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DROP_VOLTAGE_MAX_LINE.HasValue = true) Then
                command.Parameters(41).Value = CType(DROP_VOLTAGE_MAX_LINE.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PERCENTAGE.HasValue = true) Then
                command.Parameters(42).Value = CType(PERCENTAGE.Value,Decimal)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (PERCENTAGE_TOTAL.HasValue = true) Then
                command.Parameters(43).Value = CType(PERCENTAGE_TOTAL.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ID_SYMBOL.HasValue = true) Then
                command.Parameters(44).Value = CType(ID_SYMBOL.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ID_POLES.HasValue = true) Then
                command.Parameters(45).Value = CType(ID_POLES.Value,Integer)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ID_ELECTRONIC.HasValue = true) Then
                command.Parameters(46).Value = CType(ID_ELECTRONIC.Value,Decimal)
            Else
                command.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (IN_FIGLI.HasValue = true) Then
                command.Parameters(47).Value = CType(IN_FIGLI.Value,Decimal)
            Else
                command.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (CURRENT_SWITCH.HasValue = true) Then
                command.Parameters(48).Value = CType(CURRENT_SWITCH.Value,Decimal)
            Else
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DESCRI_ART Is Nothing) Then
                command.Parameters(49).Value = Global.System.DBNull.Value
            Else
                command.Parameters(49).Value = CType(DESCRI_ART,String)
            End If
            If (ARTICLE Is Nothing) Then
                command.Parameters(50).Value = Global.System.DBNull.Value
            Else
                command.Parameters(50).Value = CType(ARTICLE,String)
            End If
            If (DIFF Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(DIFF,String)
            End If
            If (ID_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                command.Parameters(52).Value = CType(ID_ADJUSTING_PHASE_CALIBRATION.Value,Integer)
            Else
                command.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (VALUE_ADJUSTING_PHASE_CALIBRATION.HasValue = true) Then
                command.Parameters(53).Value = CType(VALUE_ADJUSTING_PHASE_CALIBRATION.Value,Decimal)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (RATED_CURRENT.HasValue = true) Then
                command.Parameters(54).Value = CType(RATED_CURRENT.Value,Decimal)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (RATED_CURRENT_N.HasValue = true) Then
                command.Parameters(55).Value = CType(RATED_CURRENT_N.Value,Decimal)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PROTEZIONE_NEUTRO.HasValue = true) Then
                command.Parameters(56).Value = CType(PROTEZIONE_NEUTRO.Value,Integer)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ID_ADJUSTING_MAGNETIC.HasValue = true) Then
                command.Parameters(57).Value = CType(ID_ADJUSTING_MAGNETIC.Value,Integer)
            Else
                command.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ADJUSTING_MAGNETIC.HasValue = true) Then
                command.Parameters(58).Value = CType(ADJUSTING_MAGNETIC.Value,Decimal)
            Else
                command.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (MAGNETIC_DELAY.HasValue = true) Then
                command.Parameters(59).Value = CType(MAGNETIC_DELAY.Value,Decimal)
            Else
                command.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ID_RESIDUAL_CURRENT.HasValue = true) Then
                command.Parameters(60).Value = CType(ID_RESIDUAL_CURRENT.Value,Decimal)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (VALUE_RESIDUAL_CURRENT.HasValue = true) Then
                command.Parameters(61).Value = CType(VALUE_RESIDUAL_CURRENT.Value,Decimal)
            Else
                command.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DELAY_RESIDUAL_CURRENT.HasValue = true) Then
                command.Parameters(62).Value = CType(DELAY_RESIDUAL_CURRENT.Value,Decimal)
            Else
                command.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TEMPO_TERMICO.HasValue = true) Then
                command.Parameters(63).Value = CType(TEMPO_TERMICO.Value,Decimal)
            Else
                command.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ENERGIA_COSTANTE.HasValue = true) Then
                command.Parameters(64).Value = CType(ENERGIA_COSTANTE.Value,Boolean)
            Else
                command.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PI.HasValue = true) Then
                command.Parameters(65).Value = CType(PI.Value,Decimal)
            Else
                command.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (BACK_UP_SELE Is Nothing) Then
                command.Parameters(66).Value = Global.System.DBNull.Value
            Else
                command.Parameters(66).Value = CType(BACK_UP_SELE,String)
            End If
            If (BACK_UP_SELE_NONNO Is Nothing) Then
                command.Parameters(67).Value = Global.System.DBNull.Value
            Else
                command.Parameters(67).Value = CType(BACK_UP_SELE_NONNO,String)
            End If
            If (BACKUP.HasValue = true) Then
                command.Parameters(68).Value = CType(BACKUP.Value,Boolean)
            Else
                command.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (BACKUP_VALUE.HasValue = true) Then
                command.Parameters(69).Value = CType(BACKUP_VALUE.Value,Decimal)
            Else
                command.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (SELETTIVITA_H_L Is Nothing) Then
                command.Parameters(70).Value = Global.System.DBNull.Value
            Else
                command.Parameters(70).Value = CType(SELETTIVITA_H_L,String)
            End If
            If (SELETTIVITA_VALUE Is Nothing) Then
                command.Parameters(71).Value = Global.System.DBNull.Value
            Else
                command.Parameters(71).Value = CType(SELETTIVITA_VALUE,String)
            End If
            If (TERMINALS.HasValue = true) Then
                command.Parameters(72).Value = CType(TERMINALS.Value,Boolean)
            Else
                command.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (CODE_TERMINAL Is Nothing) Then
                command.Parameters(73).Value = Global.System.DBNull.Value
            Else
                command.Parameters(73).Value = CType(CODE_TERMINAL,String)
            End If
            If (DIM_TERMINAL.HasValue = true) Then
                command.Parameters(74).Value = CType(DIM_TERMINAL.Value,Integer)
            Else
                command.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ARTICLE_BLOCKED.HasValue = true) Then
                command.Parameters(75).Value = CType(ARTICLE_BLOCKED.Value,Boolean)
            Else
                command.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (SECTION_BLOCKED.HasValue = true) Then
                command.Parameters(76).Value = CType(SECTION_BLOCKED.Value,Boolean)
            Else
                command.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (GROUP.HasValue = true) Then
                command.Parameters(77).Value = CType(GROUP.Value,Integer)
            Else
                command.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (KEY_BLINDO Is Nothing) Then
                command.Parameters(78).Value = Global.System.DBNull.Value
            Else
                command.Parameters(78).Value = CType(KEY_BLINDO,String)
            End If
            If (Earthing_System Is Nothing) Then
                command.Parameters(79).Value = Global.System.DBNull.Value
            Else
                command.Parameters(79).Value = CType(Earthing_System,String)
            End If
            If (UPS.HasValue = true) Then
                command.Parameters(80).Value = CType(UPS.Value,Integer)
            Else
                command.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TRF_BT.HasValue = true) Then
                command.Parameters(81).Value = CType(TRF_BT.Value,Integer)
            Else
                command.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (VOLTAGE_1F.HasValue = true) Then
                command.Parameters(82).Value = CType(VOLTAGE_1F.Value,Integer)
            Else
                command.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (BLINDO_KEY Is Nothing) Then
                command.Parameters(83).Value = Global.System.DBNull.Value
            Else
                command.Parameters(83).Value = CType(BLINDO_KEY,String)
            End If
            If (BLINDO_COSTRUTTORE.HasValue = true) Then
                command.Parameters(84).Value = CType(BLINDO_COSTRUTTORE.Value,Integer)
            Else
                command.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (POWER_DISSIPATED.HasValue = true) Then
                command.Parameters(85).Value = CType(POWER_DISSIPATED.Value,Decimal)
            Else
                command.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (POWER_DISSIPATED_REDUCED.HasValue = true) Then
                command.Parameters(86).Value = CType(POWER_DISSIPATED_REDUCED.Value,Decimal)
            Else
                command.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (K_REDUCTION_DISSIPATION.HasValue = true) Then
                command.Parameters(87).Value = CType(K_REDUCTION_DISSIPATION.Value,Decimal)
            Else
                command.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (X100TOTSUP.HasValue = true) Then
                command.Parameters(88).Value = CType(X100TOTSUP.Value,Boolean)
            Else
                command.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (SIGLA_CAVO Is Nothing) Then
                command.Parameters(89).Value = Global.System.DBNull.Value
            Else
                command.Parameters(89).Value = CType(SIGLA_CAVO,String)
            End If
            If (INTERBLOCCO.HasValue = true) Then
                command.Parameters(90).Value = CType(INTERBLOCCO.Value,Integer)
            Else
                command.Parameters(90).Value = Global.System.DBNull.Value
            End If
            command.Parameters(91).Value = CType(Original_PRODUCT_ID,Integer)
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
