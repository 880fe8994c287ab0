Imports System.Data.OleDb
Imports GartaLia.PRJGalsarelDataSetTableAdapters
Imports GartaLia.GalsaRelDataSetTableAdapters

Partial Public Class Converter

#Region "Transformer functions"


#End Region

    ''' <summary>
    ''' This reads the cabin from the catalogue, then walks its block chain from ID_BLOCCO_START.
    ''' Each TRF block writes a legend row and places a root device. Each OUT_CAB block places a
    ''' device whose parent is a root device. Each CNG block places a device with ID_SYMBOL 11. The
    ''' function returns False if no unplaced device is found for a block.
    ''' </summary>
    Private Function Insert2TIS_TRF_LEGEND_DATI() As Boolean
        Try
            Dim lcReturnLCId_BLOCCO As Integer
            Dim lcZ, lcMf, lcL, lcL_Count, lcID_DEVICE_PADRE, lcNlines_Count, lcNOut_Count, lcId_Blocco, lcReturn, lcReturnPrevId_Blocco, lcReturnNewId_Blocco As Integer
            Dim lcBlockType, lcCatabase_Path As String
            Ins2Log("Converter.Insert2TIS_TRF_LEGEND_DATI", "Start procedure")
            ' The Jet 4.0 OLE DB provider is available only to 32-bit processes.
            lcCatabase_Path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBCataloguePath
            '============STUFF ID_CABIN------------
            Dim lcANA_CABIN_TNTableAdapter As New ANA_CABIN_TNTableAdapter
            Dim lcANA_CABIN_TNTDATATABLE As New GalsaRelDataSet.ANA_CABIN_TNDataTable
            lcANA_CABIN_TNTableAdapter.Connection.ConnectionString = lcCatabase_Path
            lcReturn = lcANA_CABIN_TNTableAdapter.FillByID_CABIN(lcANA_CABIN_TNTDATATABLE, lcID_CABIN)
            ' FillByID_CABIN returns the number of rows loaded. Zero rows throws, and the Catch
            ' below logs it and returns False.
            If lcReturn = 0 Then
                Throw New System.Exception("Cabin not found ID_CABIN:" & lcID_CABIN)
            End If
            If lcANA_CABIN_TNTDATATABLE.Rows.Count > 0 Then
                ' If more than one cabin row matches, the values of the last row are kept.
                For Each lcDataROw As Data.DataRow In lcANA_CABIN_TNTDATATABLE.Rows
                    lcN_LINES = lcDataROw("N_LINES")
                    lcTRASFO = lcDataROw("N_TRASFO")
                    lcId_Blocco = lcDataROw("ID_BLOCCO_START")
                Next
            Else
                Return False
            End If

            lcBlockType = ""
            lcL_Count = 1
            lcID_DEVICE_PADRE = 0
            While 1
                ' lcId_Blocco is the block to read, and lcReturnNewId_Blocco receives the next
                ' one. The walk ends when the next id comes back as 0.
                lcReturn = InsertBLock(lcCurrent_ID_BLOCCO, lcId_Blocco, 1, 0, 0, lcCurrent_ID_BLOCCO, lcL_Count, lcReturnNewId_Blocco, lcZ, lcMf, lcL, lcBlockType, lcReturnLCId_BLOCCO, 0)
                If lcReturn = 0 Then
                    ' This is a Boolean function, so 0 is returned as False.
                    Return 0
                End If
                Select Case lcBlockType.ToUpper
                    Case "TRF"
                        ' This is the 1-based count of TRF blocks, stored as the second legend
                        ' value.
                        lcNlines_Count += 1
                        '-----------------------------------------------------------------------------------
                        'MANAGE Q1 Q2
                        '-----------------------------------------------------------------------------------
                        Dim lcTIS_TRF_LEGEND_DATITableAdapter As New TIS_TRF_LEGEND_DATITableAdapter
                        ' The legend rows go to the working project database, not to the catalogue
                        ' read above.
                        lcCatabase_Path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBProjectPathWorking
                        lcTIS_TRF_LEGEND_DATITableAdapter.Connection.ConnectionString = lcCatabase_Path
                        Dim lcFLAG_Motori As Boolean = False
                        Dim lcP_Motori As Single = 0
                        Dim lcP_Motori_Conv As Single = 0
                        lcReturn = ConvertionPMotori(lcFLAG_Motori, lcP_Motori, lcP_Motori_Conv)
                        If lcReturn = 0 Then
                            Return False
                        End If
                        ' The legend row is always stored with FLAG_Motori False, whatever
                        ' ConvertionPMotori set. The power values it produced are kept.
                        lcFLAG_Motori = False
                        lcTIS_TRF_LEGEND_DATITableAdapter.Insert(lcCurrent_ID_BLOCCO, lcNlines_Count, CSng(lcDicPlant.Item("An")), CSng(lcDicPlant.Item("Ucc")), CSng(lcDicPlant.Item("Pcu")), 0, 0, 0, 0, lcFLAG_Motori, lcP_Motori, lcP_Motori_Conv, CSng(lcDicPlant.Item("Voltage_3F")), 0, 2, 1, 21, 0)
                        Dim lcDict As Dictionary(Of String, Object) = Nothing
                        ' Array.Find returns the first match in array order. ID_BLOCCO = -1 marks
                        ' a device not yet placed. Setting ID_BLOCCO below removes the device from
                        ' later searches, so each TRF block takes the next unplaced root device.
                        lcDict = Array.Find(lcDicDevices, AddressOf Find_PADRE_0)
                        If lcDict Is Nothing Then
                            Return False
                        Else
                            lcDict.Item("Block_Type") = lcBlockType
                            lcDict.Item("ID_BLOCCO") = lcCurrent_ID_BLOCCO
                            lcDict.Item("BLOCK_Z") = lcZ
                            lcDict.Item("BLOCK_MF") = lcMf
                            lcDict.Item("BLOCK_L") = lcL
                            'SPOSTAMENTO PER ORIZZONTALI
                            If lcPanelMax_MF(1) < lcMf Then
                                lcPanelMax_MF(1) = lcMf
                            End If
                        End If
                    Case "OUT_CAB"
                        lcNOut_Count += 1
                        '-----------------------------------------------------------------------------------
                        'MANAGE Q1 Q2
                        '-----------------------------------------------------------------------------------
                        Dim lcDict As Dictionary(Of String, Object) = Nothing
                        lcDict = Array.Find(lcDicDevices, AddressOf Find_PARENT_PADRE_0)
                        If lcDict Is Nothing Then
                            Return False
                        Else
                            lcDict.Item("ID_BLOCCO") = lcCurrent_ID_BLOCCO
                            lcDict.Item("BLOCK_Z") = lcZ
                            lcDict.Item("BLOCK_MF") = lcMf
                            lcDict.Item("BLOCK_L") = lcL
                            lcDict.Item("Block_Type") = lcBlockType
                            'SPOSTAMENTO PER ORIZZONTALI
                            If lcPanelMax_MF(1) < lcMf Then
                                lcPanelMax_MF(1) = lcMf
                            End If
                            ' OUT_CAB devices are numbered 1, 2, 3 in the order their blocks are
                            ' met. That number is stored as N_TRF.
                            lcID_DEVICE_PADRE += 1
                            lcDict.Item("N_TRF") = lcID_DEVICE_PADRE
                        End If

                    Case "CNG"
                        Dim lcDict As Dictionary(Of String, Object) = Nothing
                        lcDict = Array.Find(lcDicDevices, AddressOf Find_ID_SYMBOL_11)
                        If lcDict Is Nothing Then
                            Return False
                        Else
                            lcDict.Item("ID_BLOCCO") = lcCurrent_ID_BLOCCO
                            lcDict.Item("BLOCK_Z") = lcZ
                            lcDict.Item("BLOCK_MF") = lcMf
                            lcDict.Item("BLOCK_L") = lcL
                            lcDict.Item("Block_Type") = lcBlockType
                            'SPOSTAMENTO PER ORIZZONTALI
                            If lcPanelMax_MF(1) < lcMf Then
                                lcPanelMax_MF(1) = lcMf
                            End If
                        End If
                End Select
                lcReturnPrevId_Blocco += 1
                lcId_Blocco = lcReturnNewId_Blocco
                If lcReturnNewId_Blocco = 0 Then
                    Exit While
                End If
            End While

            Ins2Log("Converter.Insert2TIS_TRF_LEGEND_DATI", "End procedure")
            Return True
        Catch ex As System.Exception
            Ins2Log("Converter.Insert2TIS_TRF_LEGEND_DATI", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function

    Private Function Find_PADRE_0(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("Padre") = 0 And dict.Item("ID_BLOCCO") = -1 Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Function Find_ID_SYMBOL_11(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("ID_SYMBOL") = 11 And dict.Item("ID_BLOCCO") = -1 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function Find_PARENT_PADRE_0(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("Padre") >= 1 Then
            ' Padre holds a 1-based position in lcDicDevices, so the parent is read at Padre - 1.
            ' For example, Padre = 3 reads lcDicDevices(2). The Padre >= 1 test above keeps the
            ' index from reaching -1.
            If lcDicDevices(dict.Item("Padre") - 1).Item("Padre") = 0 And dict.Item("ID_BLOCCO") = -1 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Predicates passed to Array.Find take no extra argument, so lcDevice2Find must be set before
    ''' the search. Only devices that have a parent (Padre &gt;= 1) can match.
    ''' </summary>
    Private Function Find_PARENT(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("Padre") >= 1 Then
            If dict.Item("ID") = lcDevice2Find Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Private Function Find_ID_BLOCCO(ByVal dict As Dictionary(Of String, Object)) As Boolean
        ' Requiring ID_BLOCCO >= 1 keeps unplaced devices (-1) from ever matching.
        If dict.Item("ID_BLOCCO") >= 1 Then
            If dict.Item("ID_BLOCCO") = lcDevice2Find Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
#Region "Preload functions"
    ''' <summary>
    ''' Only panels with GE = 0 are written. Each keeps its array position + 1 as its ID, so skipped
    ''' panels leave gaps. An empty lcDicPanels has upper bound -1 and writes nothing.
    ''' </summary>
    Private Function Insert2TIS_CONFIG_PANELS() As Boolean
        Try
            Dim lcPanels2MF As Integer
            Dim lcCat_db_path As String
            Ins2Log("Converter.Insert2TIS_CONFIG_PANELS", "Start procedure")
            lcPanels2MF = 0
            lcCat_db_path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBProjectPathWorking
            Dim lcTIS_CONFIG_PANELSTableAdapter As New TIS_CONFIG_PANELSTableAdapter
            lcTIS_CONFIG_PANELSTableAdapter.Connection.ConnectionString = lcCat_db_path
            Dim lcTIS_GROUPTableAdapter As New TIS_GROUPTableAdapter
            lcTIS_GROUPTableAdapter.Connection.ConnectionString = lcCat_db_path


            If lcDicPanels.GetUpperBound(0) >= 0 Then
                For x = 0 To lcDicPanels.GetUpperBound(0)
                    If CStr(lcDicPanels(x).Item("GE")) = 0 Then
                        Dim lcID As Integer = x + 1
                        Dim lcDescrizione As String = lcDicPanels(x).Item("Descri")
                        Dim lcStandard As String = lcDicPanels(x).Item("Standard_947_898")
                        Dim lcI_ICU_ICS As String = lcDicPanels(x).Item("I_ICU_ICS")
                        Dim lcPE As Integer = CInt(lcDicPanels(x).Item("Section_PE"))
                        Dim lcN As Integer = CInt(lcDicPanels(x).Item("Section_N"))
                        Dim lcModuli As Integer = CInt(lcDicPanels(x).Item("Modules"))
                        Dim lcINtoIB As Integer = CInt(lcDicPanels(x).Item("INtoIB"))
                        Dim lcFLAG_restrizioni As Boolean = False
                        Dim lcFLAG_Morsettiera As Boolean = CBool(lcDicPanels(x).Item("Morsetti"))
                        Dim lcSEZIONE_MIN As Double = CDbl(lcDicPanels(x).Item("Sez_min"))
                        Dim lcIN_MIN As Double = CDbl(lcDicPanels(x).Item("In_min"))
                        Dim lcMAX_IN_Series As Integer = CInt(lcDicPanels(x).Item("Max_Serie"))
                        Dim lcNOTE As String = CStr(lcDicPanels(x).Item("Note"))
                        ' The stored flags are the negation of the source *_DISABLED fields.
                        ' FLAG_DISABLE_INTERRUTTORE is always stored as True.
                        Dim lcFLAG_DISABLE_Differenziale_A As Boolean = Not CBool(lcDicPanels(x).Item("Diff_A_DISABLED"))
                        Dim lcFLAG_DISABLE_Differenziale_AC As Boolean = Not CBool(lcDicPanels(x).Item("Diff_AC_DISABLED"))
                        Dim lcFLAG_DISABLE_INTERRUTTORE As Boolean = True
                        Dim lcFLAG_DISABLE_scarica_sovratensioni As Boolean = Not CBool(lcDicPanels(x).Item("Diff_S_DISABLED"))
                        Dim lcI_Cavi_Ausiliari As Double = 0.0
                        Dim LcAddizionalText As String = ""
                        Dim lcQuote As Single = 0
                        Dim lcP_usc As Single = 0
                        ' lcPanelNInt is read at x + 1, while lcGroupDisabled below is read at x.
                        Dim lcMax_Serie As Integer = lcPanelNInt(x + 1)
                        Dim lcCoreplot As Boolean = False
                        Dim lcCoreplot_Source As Boolean = False
                        Dim flagCoolingFan As Boolean = False
                        Dim flagCoolingGroup As Boolean = False

                        lcTIS_CONFIG_PANELSTableAdapter.Insert(lcID, lcDescrizione, lcStandard, lcI_ICU_ICS, lcPE, lcN, lcModuli, lcINtoIB, lcFLAG_restrizioni, lcFLAG_Morsettiera, lcSEZIONE_MIN, lcIN_MIN, lcMAX_IN_Series, lcNOTE, lcFLAG_DISABLE_Differenziale_A, lcFLAG_DISABLE_Differenziale_AC, lcFLAG_DISABLE_INTERRUTTORE, lcFLAG_DISABLE_scarica_sovratensioni, lcI_Cavi_Ausiliari, LcAddizionalText, lcQuote, lcP_usc, lcMax_Serie, lcCoreplot, lcCoreplot_Source, flagCoolingFan, flagCoolingGroup)
                        If lcGroupDisabled(x).Group.Count > 0 Then
                            For Each lcNItem As Integer In lcGroupDisabled(x).Group
                                ' The TIS_GROUP ID runs on across all panels. For example, two
                                ' disabled items on panel 1 and one on panel 3 get IDs 1, 2, 3
                                ' with panel IDs 1, 1, 3.
                                lcPanels2MF += 1
                                lcTIS_GROUPTableAdapter.Insert(lcPanels2MF, x + 1, lcNItem)
                            Next
                        End If

                    End If
                Next
            End If


            Ins2Log("Converter.Insert2TIS_CONFIG_PANELS", "End procedure")
            Return True
        Catch ex As System.Exception
            Ins2Log("Converter.Insert2TIS_CONFIG_PANELS", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' This only creates empty typed tables. Nothing is filled here.
    ''' </summary>
    Private Function PreloadDataTable() As Boolean
        Try
            Ins2Log("Converter.PreloadDataTable", "Start procedure")
            lcANA_BLOCCODataTable = New PRJGalsarelDataSet.ANA_BLOCCODataTable

            lcANA_PACKDataTable = New PRJGalsarelDataSet.ANA_PACKDataTable

            lcANA_IODataTable = New PRJGalsarelDataSet.ANA_IODataTable

            lcANA_LINKDataTable = New PRJGalsarelDataSet.ANA_LINKDataTable


            lcTIS_GROUPDataTable = New PRJGalsarelDataSet.TIS_GROUPDataTable
            lcTIS_PRODUCT_LEGEND_DATIDataTable = New PRJGalsarelDataSet.TIS_PRODUCT_LEGEND_DATIDataTable

            lcMODALITA_ACCESSORIDataTable = New PRJGalsarelDataSet.MODALITA_ACCESSORIDataTable

            Ins2Log("Converter.PreloadDataTable", "End procedure")
            Return True
        Catch ex As System.Exception
            Ins2Log("Converter.PreloadDataTable", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function
#End Region
    ''' <summary>
    ''' This function has no declared return type, so it returns Object holding True or False. Every
    ''' product whose block has ID_SYMBOL 102 or 103 gets its LINE_PHASES set from the product at
    ''' the ID_BLOCCO_OUT end of the ANA_LINK that feeds it.
    ''' </summary>
    Private Function CorrectData()
        Try
            Ins2Log("Converter.CorrectData", "Start procedure")

            Dim lcSQL_String As String
            Dim lcSQL_ConnectionScring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBProjectPathWorking
            Dim lcConnection As New OleDbConnection(lcSQL_ConnectionScring)
            Dim dt As New DataTable
            Dim da As OleDbDataAdapter
            Dim lcCmdBuilder As OleDbCommandBuilder
            Dim ds As DataSet

            lcConnection.Open()

            da = New OleDbDataAdapter
            Try
                lcSQL_String = "SELECT TIS_PRODUCT_LEGEND_DATI_1.PRODUCT_ID as PRODUCT_ID_OUT,TIS_PRODUCT_LEGEND_DATI_1.LINE_PHASES AS LINE_PHASES_OUT, TIS_PRODUCT_LEGEND_DATI.PRODUCT_ID as PRODUCT_ID_IN,TIS_PRODUCT_LEGEND_DATI.LINE_PHASES AS LINE_PHASES_IN FROM TIS_PRODUCT_LEGEND_DATI AS TIS_PRODUCT_LEGEND_DATI_1 INNER JOIN (ANA_LINK INNER JOIN (ANA_BLOCCO INNER JOIN TIS_PRODUCT_LEGEND_DATI ON  ANA_BLOCCO.Id_Blocco = TIS_PRODUCT_LEGEND_DATI.PRODUCT_ID) ON ANA_LINK.ID_BLOCCO_IN = ANA_BLOCCO.Id_Blocco) ON  TIS_PRODUCT_LEGEND_DATI_1.PRODUCT_ID = ANA_LINK.ID_BLOCCO_OUT WHERE (((ANA_BLOCCO.ID_SYMBOL)=102 Or (ANA_BLOCCO.ID_SYMBOL)=103));"

                da.SelectCommand = New OleDbCommand(lcSQL_String, lcConnection)
                lcCmdBuilder = New OleDbCommandBuilder(da)
                ds = New DataSet
                ' The query result is read completely into ds before any UPDATE runs, so the
                ' updates do not change the rows being looped over. If a product is fed by several
                ' links, it gets one update per link and the last one processed wins.
                da.Fill(ds)
                If ds.Tables.Count > 0 Then
                    dt = ds.Tables(0)

                    '======================================================
                    '        BEGIN COPY LINE PHASES
                    '======================================================
                    If dt.Rows.Count > 0 Then
                        For Each dr As DataRow In dt.Rows
                            Dim lcOutPhase As String = ""
                            Dim lcNewPhase As String = ""
                            ' A null LINE_PHASES_OUT fails the String conversion and leaves
                            ' lcOutPhase empty, so the product gets "L1N".
                            Try
                                lcOutPhase = dr("LINE_PHASES_OUT")
                            Catch

                            End Try

                            ' Only the first of L1, L2, L3 found, in that order, is kept, with N
                            ' added if it appears anywhere. For example, "L2L3N" becomes "L2N" and
                            ' "L1L2L3" becomes "L1". Empty or unrecognised text becomes "L1N".
                            If InStr(lcOutPhase, "L1") > 0 Then
                                If InStr(lcOutPhase, "N") > 0 Then
                                    lcNewPhase = "L1N"
                                Else
                                    lcNewPhase = "L1"
                                End If
                            ElseIf InStr(lcOutPhase, "L2") > 0 Then
                                If InStr(lcOutPhase, "N") > 0 Then
                                    lcNewPhase = "L2N"
                                Else
                                    lcNewPhase = "L2"
                                End If
                            ElseIf InStr(lcOutPhase, "L3") > 0 Then
                                If InStr(lcOutPhase, "N") > 0 Then
                                    lcNewPhase = "L3N"
                                Else
                                    lcNewPhase = "L3"
                                End If
                            Else
                                lcNewPhase = "L1N"
                            End If
                            ' OLE DB binds ? parameters by position, not by name. The two
                            ' AddWithValue calls must stay in the same order as the placeholders.
                            lcSQL_String = String.Concat("UPDATE TIS_PRODUCT_LEGEND_DATI ", "SET LINE_PHASES=? ", "WHERE PRODUCT_ID=?")
                            Dim smd As New OleDbCommand
                            smd.Connection = lcConnection
                            smd.CommandText = lcSQL_String
                            smd.Parameters.AddWithValue("LINE_PHASES", lcNewPhase)
                            smd.Parameters.AddWithValue("PRODUCT_ID", dr("PRODUCT_ID_IN"))
                            smd.ExecuteNonQuery()
                        Next

                    End If
                    '====================================================
                    '    END COPY LINE PHASES
                    '====================================================

                    da.Update(dt)

                End If
                ' The connection is closed on both the success and the failure path. If Open
                ' fails, the outer Catch logs the error and returns False.
                lcConnection.Close()
                Return True
            Catch ex As Exception
                lcConnection.Close()
                Ins2Log("Converter.CorrectData", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
                Return False
            End Try
        Catch ex As Exception
            Ins2Log("Converter.CorrectData", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function


End Class
