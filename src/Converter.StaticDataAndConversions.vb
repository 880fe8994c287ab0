' Loads lookup tables from three Jet OLE DB database files (catalogue, option and user paths held
' on the instance) into DataTable fields, and translates plant input codes into the values the
' rest of the class works with. LoadStaticData must run before anything reads the lcdt fields, and
' it reads Voltage_3F and Voltage_1F from lcDicPlant, so that dictionary must already be filled.
' CLeanUpStaticData reaches the adapters through the fields LoadStaticData sets, so it belongs
' after a load. The conversion helpers hand results back through ByRef parameters. Every method
' except ConvertEathingSystem logs through Ins2Log and turns any exception into a False return
' instead of letting it propagate.
Partial Public Class Converter

#Region "Private Fields"

#Region "STW SRC"

#Region "Dataset from old DB"

#End Region

#End Region

#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Leggo tutti i dati statici passando il percorso del file in formato 5.0
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function LoadStaticData() As Boolean
        ' A failure at any step (unreadable file, failed query, bad plant value) jumps to the
        ' Catch, so the tables loaded before it stay assigned, the later fields keep their
        ' previous contents, and the caller only sees False.
        Try
            Ins2Log("Converter.LoadStaticData", "Start procedure")
            Dim lcDBConnstring As String
            Dim lcDBOptConnstring As String
            Dim lcDBUsrConnstring As String

            ' One connection string serves every catalogue table below; the path is concatenated
            ' as is, with no quoting.
            lcDBConnstring = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
              "Data Source=" & Me.lcDBCataloguePath


            Ins2Log("Converter.LoadStaticData", "Init ANA_BLOCCO_SRC")
            ' Each table follows the same three steps: build the adapter, replace its connection
            ' string at run time so it reads the chosen file, then fetch the whole table with
            ' GetData. The adapter is kept in a field so CLeanUpStaticData can reach its
            ' connection later.
            lcANA_BLOCCO_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.ANA_BLOCCOTableAdapter
            lcANA_BLOCCO_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtANA_BLOCCO_SRC = lcANA_BLOCCO_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init ANA_PACK")
            lcANA_PACK_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.ANA_PACKTableAdapter
            lcANA_PACK_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtANA_PACK_SRC = lcANA_PACK_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init ANA_IO")
            lcANA_IO_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.ANA_IOTableAdapter
            lcANA_IO_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtANA_IO_SRC = lcANA_IO_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_SEARCH")
            lcANA_TIS_SEARCH_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_SEARCHTableAdapter
            lcANA_TIS_SEARCH_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtANA_TIS_SEARCH_SRC = lcANA_TIS_SEARCH_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_SEARCH_LIGHT")
            lcANA_TIS_SEARCH_LIGHT_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_Search_LightTableAdapter
            lcANA_TIS_SEARCH_LIGHT_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtANA_TIS_SEARCH_LIGHT_SRC = lcANA_TIS_SEARCH_LIGHT_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_Technical_Dati")
            lcANA_TIS_Technical_Dati_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_Technical_DatiTableAdapter
            lcANA_TIS_Technical_Dati_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtANA_TIS_Technical_Dati_SRC = lcANA_TIS_Technical_Dati_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_CABLES")
            lcTIS_CABLES_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_CABLESTableAdapter
            lcTIS_CABLES_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTIS_CABLES_SRC = lcTIS_CABLES_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_K_Temp")
            lcTIS_K_Temp_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_K_TempTableAdapter
            lcTIS_K_Temp_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTIS_K_Temp_SRC = lcTIS_K_Temp_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_KEY_GROUP")
            lcTIS_KEY_GROUP_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_KEY_GROUPTableAdapter
            lcTIS_KEY_GROUP_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTIS_KEY_GROUP_SRC = lcTIS_KEY_GROUP_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_Adjusting_Magnetic")
            lcTIS_Adjusting_Magnetic_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_Adjusting_MagneticTableAdapter
            lcTIS_Adjusting_Magnetic_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTIS_Adjusting_Magnetic_SRC = lcTIS_Adjusting_Magnetic_SRC_TableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_Technical_Dati_PI")

            ' These voltages filter the only table below that is not loaded in full.
            Dim Voltage_3F As Integer
            Dim Voltage_1F As Integer

            ' CInt throws if the stored value cannot be converted to Integer, which ends the whole
            ' load with False; a fractional string rounds to even, so "230.5" becomes 230.
            Voltage_3F = CInt(Me.lcDicPlant("Voltage_3F"))
            Voltage_1F = CInt(Me.lcDicPlant("Voltage_1F"))

            lcTIS_Technical_Dati_PI_SRC_TableAdapter = New GalsaRelDataSetTableAdapters.TIS_Technical_Dati_PITableAdapter
            lcTIS_Technical_Dati_PI_SRC_TableAdapter.Connection.ConnectionString = lcDBConnstring
            ' Unlike the other tables, this one holds only the rows returned for the plant's two
            ' voltages, so its contents change when lcDicPlant changes.
            lcdtTIS_Technical_Dati_PI_SRC = lcTIS_Technical_Dati_PI_SRC_TableAdapter.GetDataByVoltage_3F_1F(Voltage_3F, Voltage_1F)


            Ins2Log("Converter.LoadStaticData", "Init TIS_BLOCCHI_AUSILIARI")
            lcTIS_BLOCCHI_AUSILIARITableAdapter = New GalsaRelDataSetTableAdapters.TIS_BLOCCHI_AUSILIARITableAdapter
            lcTIS_BLOCCHI_AUSILIARITableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTIS_BLOCCHI_AUSILIARI_SRC = lcTIS_BLOCCHI_AUSILIARITableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TIS_BLINDO_ZUCCHINI")
            lcTIS_BLINDO_ZUCCHINITableAdapter = New GalsaRelDataSetTableAdapters.TIS_BLINDO_ZUCCHINITableAdapter
            lcTIS_BLINDO_ZUCCHINITableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTIS_BLINDO_ZUCCHINI_SRC = lcTIS_BLINDO_ZUCCHINITableAdapter.GetData()

            Ins2Log("Converter.LoadStaticData", "Init TABELLACORRISPONDENZE_51_70")
            lcTabellacorrispondenze_51_70TableAdapter = New GalsaRelDataSetTableAdapters.Tabellacorrispondenze_51_70TableAdapter
            lcTabellacorrispondenze_51_70TableAdapter.Connection.ConnectionString = lcDBConnstring
            lcdtTabellacorrispondenze_51_70_SRC = lcTabellacorrispondenze_51_70TableAdapter.GetData()

            ' Second database: the option file, read with an adapter from a different dataset
            ' type.
            lcDBOptConnstring = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                           "Data Source=" & Me.lcDBOptionPath

            Ins2Log("Converter.LoadStaticData", "Init DATI_GE")
            lcDATI_GE_TableAdapter = New galsareloptDataSetTableAdapters.DATI_GETableAdapter
            lcDATI_GE_TableAdapter.Connection.ConnectionString = lcDBOptConnstring
            lcdtDATI_GE_SRC = lcDATI_GE_TableAdapter.GetData()
            '
            lcDBUsrConnstring = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                          "Data Source=" & Me.lcDBUserPath

            Ins2Log("Converter.LoadStaticData", "Init DATI_GE")
            ' Third database: the user file, again with its own dataset type and connection
            ' string.
            lcANA_TIS_SEARCH_USER_SRC_TableAdapter = New TisDBUTEDataSetTableAdapters.TIS_Search_UtenteTableAdapter
            lcANA_TIS_SEARCH_USER_SRC_TableAdapter.Connection.ConnectionString = lcDBUsrConnstring
            lcdtANA_TIS_SEARCH_USER_SRC = lcANA_TIS_SEARCH_USER_SRC_TableAdapter.GetData()


            Ins2Log("Converter.LoadStaticData", "End procedure")
            Return True
        Catch ex As Exception
            ' The exception message and stack trace go to the log only; the exception itself is
            ' not rethrown.
            Ins2Log("Converter.LoadStaticData", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the connections of the adapters listed below, one by one. If one of those adapter
    ''' fields is still Nothing, for instance because LoadStaticData failed before creating it, the
    ''' call raises an exception, the remaining closes are skipped and False is returned. Closing a
    ''' connection that is already closed raises no error.
    ''' </summary>
    Private Function CLeanUpStaticData() As Boolean
        Try
            Ins2Log("Converter.CLeanUpStaticData", "Start procedure")
            '
            lcANA_BLOCCO_SRC_TableAdapter.Connection.Close()
            lcANA_PACK_SRC_TableAdapter.Connection.Close()
            lcANA_IO_SRC_TableAdapter.Connection.Close()
            lcANA_TIS_SEARCH_SRC_TableAdapter.Connection.Close()
            lcANA_TIS_Technical_Dati_SRC_TableAdapter.Connection.Close()
            lcTIS_CABLES_SRC_TableAdapter.Connection.Close()
            lcTIS_K_Temp_SRC_TableAdapter.Connection.Close()
            lcTIS_KEY_GROUP_SRC_TableAdapter.Connection.Close()
            lcTIS_Adjusting_Magnetic_SRC_TableAdapter.Connection.Close()

            '
            Ins2Log("Converter.CLeanUpStaticData", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.CLeanUpStaticData", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Matching ignores case because the input is upper-cased first, so "tt-s" gives "TN-S". Any
    ''' other value gives an empty string. A Nothing argument throws, and this method has no Catch,
    ''' so that reaches the caller.
    ''' </summary>
    Private Function ConvertEathingSystem(ByVal Earthing_System51 As String) As String

        Select Case Earthing_System51.ToUpper()
            Case "TT-S"
                Return "TN-S"
            Case "TT"
                Return "TT"
        End Select
        '
        Return ""
        '
    End Function

    ''' <summary>
    ''' Maps a source symbol id, plus an electronic flag for some symbols, to three output ids:
    ''' symbol, default block and custom block. The outputs are returned only through the ByRef
    ''' parameters, and they are valid only when the result is True.
    ''' </summary>
    Private Function ConvertionID_SYMBOL(ByVal ID_SYMBOL51 As Integer, ByVal ID_ELECTRONIC As Integer, _
                                         ByRef ID_SYMBOL As Integer, ByRef Id_WMF_Block_Default As Integer, _
                                         ByRef Id_WMF_Block_Custom As Integer) As Boolean
        ' On False the ByRef outputs may be partly written: for ids 21, 26 and 33, ID_SYMBOL and
        ' Id_WMF_Block_Default are set before an unknown ID_ELECTRONIC throws. For an unlisted id,
        ' the outputs keep whatever the caller passed in.
        Try
            Ins2Log("Converter.ConvertionID_SYMBOL", "Start procedure")
            '
            Ins2Log("Converter.ConvertionID_SYMBOL", "Enter with ID_SYMBOL51:" + ID_SYMBOL51.ToString() + " ID_ELECTRONIC:" + ID_ELECTRONIC.ToString())

            ' Most ids map to themselves in all three outputs. Only 33, 34, 78, 116 and 11 are
            ' renumbered, and only 21, 26 and 33 look at ID_ELECTRONIC.
            Select Case ID_SYMBOL51
                '
                '
                Case 21
                    ID_SYMBOL = 21
                    Id_WMF_Block_Default = 21
                    '
                    Select Case ID_ELECTRONIC
                        ' ID_ELECTRONIC picks between two custom blocks: 0 or 1 keeps the base
                        ' block, while 2 or 3 takes the next one (21 becomes 22). Any other value
                        ' throws.
                        Case 0, 1
                            '
                            Id_WMF_Block_Custom = 21
                            '
                        Case 2, 3
                            '
                            Id_WMF_Block_Custom = 22
                            '
                        Case Else
                            Throw New System.Exception("ID_ELECTRONIC not found")
                            '
                    End Select
                    '
                    '
                Case 26
                    ID_SYMBOL = 26
                    Id_WMF_Block_Default = 26
                    '
                    Select Case ID_ELECTRONIC
                        Case 0, 1
                            '
                            Id_WMF_Block_Custom = 26
                            '
                        Case 2, 3
                            '
                            Id_WMF_Block_Custom = 27
                            '
                        Case Else
                            Throw New System.Exception("ID_ELECTRONIC not found")
                            '
                    End Select
                    '
                Case 31
                    ID_SYMBOL = 31
                    Id_WMF_Block_Default = 31
                    Id_WMF_Block_Custom = 31
                ' Id 33 shares symbol and default block 21 with id 21, but its custom blocks are
                ' ten times larger. For example, 33 with ID_ELECTRONIC 2 gives 21, 21, 220,
                ' whereas 21 with 2 gives 21, 21, 22.
                Case 33
                    ID_SYMBOL = 21
                    Id_WMF_Block_Default = 21
                    '
                    Select Case ID_ELECTRONIC
                        Case 0, 1
                            '
                            Id_WMF_Block_Custom = 210
                            '
                        Case 2, 3
                            '
                            Id_WMF_Block_Custom = 220
                            '
                        Case Else
                            Throw New System.Exception("ID_ELECTRONIC not found")
                            '
                    End Select
                    '
                Case 34
                    ' Id 34 relates to 31 the same way: symbol and default block 31, custom block
                    ' 310, with no electronic variant.
                    ID_SYMBOL = 31
                    Id_WMF_Block_Default = 31
                    Id_WMF_Block_Custom = 310
                Case 99
                    ID_SYMBOL = 99
                    Id_WMF_Block_Default = 99
                    Id_WMF_Block_Custom = 99
                Case 36
                    ID_SYMBOL = 36
                    Id_WMF_Block_Default = 36
                    Id_WMF_Block_Custom = 36
                Case 41
                    ID_SYMBOL = 41
                    Id_WMF_Block_Default = 41
                    Id_WMF_Block_Custom = 41
                Case 51
                    ID_SYMBOL = 51
                    Id_WMF_Block_Default = 51
                    Id_WMF_Block_Custom = 51
                Case 56
                    ID_SYMBOL = 56
                    Id_WMF_Block_Default = 56
                    Id_WMF_Block_Custom = 56
                Case 61
                    ID_SYMBOL = 61
                    Id_WMF_Block_Default = 61
                    Id_WMF_Block_Custom = 61
                Case 43
                    ID_SYMBOL = 43
                    Id_WMF_Block_Default = 43
                    Id_WMF_Block_Custom = 43
                Case 44
                    ID_SYMBOL = 44
                    Id_WMF_Block_Default = 44
                    Id_WMF_Block_Custom = 44
                Case 53
                    ID_SYMBOL = 53
                    Id_WMF_Block_Default = 53
                    Id_WMF_Block_Custom = 53
                Case 54
                    ID_SYMBOL = 54
                    Id_WMF_Block_Default = 54
                    Id_WMF_Block_Custom = 54
                Case 63
                    ID_SYMBOL = 63
                    Id_WMF_Block_Default = 63
                    Id_WMF_Block_Custom = 63
                Case 46
                    ID_SYMBOL = 46
                    Id_WMF_Block_Default = 46
                    Id_WMF_Block_Custom = 46
                Case 66
                    ID_SYMBOL = 66
                    Id_WMF_Block_Default = 66
                    Id_WMF_Block_Custom = 66
                Case 71
                    ID_SYMBOL = 71
                    Id_WMF_Block_Default = 71
                    Id_WMF_Block_Custom = 71
                Case 76
                    ID_SYMBOL = 76
                    Id_WMF_Block_Default = 76
                    Id_WMF_Block_Custom = 76
                ' Renumbered: id 78 becomes 77 in all three outputs.
                Case 78
                    ID_SYMBOL = 77
                    Id_WMF_Block_Default = 77
                    Id_WMF_Block_Custom = 77
                Case 81
                    ID_SYMBOL = 81
                    Id_WMF_Block_Default = 81
                    Id_WMF_Block_Custom = 81
                Case 83
                    ID_SYMBOL = 83
                    Id_WMF_Block_Default = 83
                    Id_WMF_Block_Custom = 83
                Case 108
                    ID_SYMBOL = 108
                    Id_WMF_Block_Default = 108
                    Id_WMF_Block_Custom = 108
                Case 102
                    ID_SYMBOL = 102
                    Id_WMF_Block_Default = 102
                    Id_WMF_Block_Custom = 102
                Case 105
                    ID_SYMBOL = 105
                    Id_WMF_Block_Default = 105
                    Id_WMF_Block_Custom = 105
                ' Renumbered: id 116 becomes 120 in all three outputs.
                Case 116
                    ID_SYMBOL = 120
                    Id_WMF_Block_Default = 120
                    Id_WMF_Block_Custom = 120
                Case 86
                    ID_SYMBOL = 86
                    Id_WMF_Block_Default = 86
                    Id_WMF_Block_Custom = 86
                Case 91
                    ID_SYMBOL = 91
                    Id_WMF_Block_Default = 91
                    Id_WMF_Block_Custom = 91
                Case 96
                    ID_SYMBOL = 96
                    Id_WMF_Block_Default = 96
                    Id_WMF_Block_Custom = 96
                Case 114
                    ID_SYMBOL = 114
                    Id_WMF_Block_Default = 114
                    Id_WMF_Block_Custom = 114
                Case 111
                    ID_SYMBOL = 111
                    Id_WMF_Block_Default = 111
                    Id_WMF_Block_Custom = 111
                ' The only case where the default block differs from the symbol and the custom
                ' block is 0.
                Case 11
                    ID_SYMBOL = 36
                    Id_WMF_Block_Default = 3220
                    Id_WMF_Block_Custom = 0
                ' Unlisted ids throw here; the Catch logs the error and returns False.
                Case Else
                    Throw New System.Exception("ID_SYMBOL not found")
            End Select
            '
            Ins2Log("Converter.ConvertionID_SYMBOL", "Exit with ID_SYMBOL:" + ID_SYMBOL.ToString() + " Id_WMF_Block_Default" + Id_WMF_Block_Default.ToString() + " Id_WMF_Block_Custom" + Id_WMF_Block_Custom.ToString())
            '
            Ins2Log("Converter.ConvertionID_SYMBOL", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.ConvertionID_SYMBOL", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Computes the total motor power and a power-weighted average factor from the PMotore1..3 and
    ''' KMotore1..3 entries of lcDicPlant. The three ByRef parameters are outputs only; their
    ''' incoming values are never read.
    ''' </summary>
    Private Function ConvertionPMotori(ByRef MOTORI As Boolean, _
                                       ByRef PMotori As Single, _
                                       ByRef KMotori As Single) As Boolean

        Dim lcSumPMotori As Single
        Dim lcTotalPMotori As Single

        Try
            Ins2Log("Converter.ConvertionPMotori", "Start procedure")
            '
            lcTotalPMotori = CSng(Me.lcDicPlant("PMotore1"))
            lcTotalPMotori += CSng(Me.lcDicPlant("PMotore2"))
            lcTotalPMotori += CSng(Me.lcDicPlant("PMotore3"))
            '
            If lcTotalPMotori = 0 Then
                MOTORI = False
                PMotori = 0
                KMotori = 0
            Else
                ' Each motor's factor is weighted by its power. Example: powers 10, 5, 0 and
                ' factors 0.8, 0.6, 0.5 give a total of 15 and a weighted sum of 8 + 3 + 0 = 11,
                ' so KMotori = 11 / 15 ≈ 0.733.
                lcSumPMotori = CSng(lcDicPlant("PMotore1")) * CSng(lcDicPlant("KMotore1"))
                lcSumPMotori += CSng(lcDicPlant("PMotore2")) * CSng(lcDicPlant("KMotore2"))
                lcSumPMotori += CSng(lcDicPlant("PMotore3")) * CSng(lcDicPlant("KMotore3"))
                ' The colon puts two statements on one line: MOTORI becomes True and PMotori
                ' receives the total power.
                MOTORI = True : PMotori = lcTotalPMotori
                KMotori = lcSumPMotori / lcTotalPMotori
            End If
            '
            Ins2Log("Converter.ConvertionPMotori", "Exit with MOTORI:" + MOTORI.ToString() + " PMotori" + PMotori.ToString() + " KMotori" + KMotori.ToString())
            '
            Ins2Log("Converter.ConvertionPMotori", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.ConvertionPMotori", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try

    End Function


#End Region
End Class
