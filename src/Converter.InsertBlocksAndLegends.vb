' Turns a plant held in the shared dictionaries lcDicDevices, lcDicPanels and lcDicPlant into rows
' of the working project database and of the in-memory ANA_BLOCCO, ANA_PACK, ANA_IO and ANA_LINK
' tables. PreloadDataTable must run first, because InsertBLock numbers new blocks and packs from
' those tables' row counts. InsertBLock serves two steps: the cabin step, which walks a catalogue
' block chain and binds root devices to its TRF, OUT_CAB and CNG blocks, and the device step,
' which places each device still marked with ID_BLOCCO -1. The cabin step therefore comes before
' the device step, and the device step before the generator step, which reads the lcID_BLOCCO_GE
' that the device step sets. Devices name their parent by Padre, a 1-based position in
' lcDicDevices, and the Find_* predicates search that array through Array.Find. Each step logs its
' start and turns any exception into a logged False instead of raising it.
Imports System.Data.OleDb
Imports GartaLia.PRJGalsarelDataSetTableAdapters
Imports GartaLia.GalsaRelDataSetTableAdapters

Partial Public Class Converter

#Region "Transformer functions"


#End Region

    ''' <summary>
    ''' Copies the cabin's chain of catalogue blocks onto panel 1, following Block_Chiamata from
    ''' ID_BLOCCO_START until it reaches 0, and links each copy to the one before it. A TRF block
    ''' also writes a TIS_TRF_LEGEND_DATI row. TRF, OUT_CAB and CNG blocks each bind to the first
    ''' matching device that has no block yet, which receives the block's id, Z, MF, L and type. Any
    ''' other block type is copied and linked but bound to no device.
    ''' </summary>
    Private Function Insert2TIS_TRF_LEGEND_DATI() As Boolean
        Try
            Dim lcReturnLCId_BLOCCO As Integer
            Dim lcZ, lcMf, lcL, lcL_Count, lcID_DEVICE_PADRE, lcNlines_Count, lcNOut_Count, lcId_Blocco, lcReturn, lcReturnPrevId_Blocco, lcReturnNewId_Blocco As Integer
            Dim lcBlockType, lcCatabase_Path As String
            Ins2Log("Converter.Insert2TIS_TRF_LEGEND_DATI", "Start procedure")
            ' The cabin table is read from the catalogue database. The same variable is later
            ' pointed at the working project for the TRF rows, so the cabin fill has to happen
            ' before that reassignment.
            lcCatabase_Path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBCataloguePath
            '============STUFF ID_CABIN------------
            Dim lcANA_CABIN_TNTableAdapter As New ANA_CABIN_TNTableAdapter
            Dim lcANA_CABIN_TNTDATATABLE As New GalsaRelDataSet.ANA_CABIN_TNDataTable
            lcANA_CABIN_TNTableAdapter.Connection.ConnectionString = lcCatabase_Path
            ' FillByID_CABIN returns the number of rows it filled. Zero raises an exception, which
            ' the Catch below logs before returning False.
            lcReturn = lcANA_CABIN_TNTableAdapter.FillByID_CABIN(lcANA_CABIN_TNTDATATABLE, lcID_CABIN)
            If lcReturn = 0 Then
                Throw New System.Exception("Cabin not found ID_CABIN:" & lcID_CABIN)
            End If
            ' If several rows come back, the last one wins, because each pass overwrites the three
            ' values. lcId_Blocco is the catalogue block where the chain starts.
            If lcANA_CABIN_TNTDATATABLE.Rows.Count > 0 Then
                For Each lcDataROw As Data.DataRow In lcANA_CABIN_TNTDATATABLE.Rows
                    lcN_LINES = lcDataROw("N_LINES")
                    lcTRASFO = lcDataROw("N_TRASFO")
                    lcId_Blocco = lcDataROw("ID_BLOCCO_START")
                Next
            Else
                Return False
            End If

            ' lcL_Count stays 1, so every cabin block gets Block_N 1. lcID_DEVICE_PADRE counts the
            ' OUT_CAB blocks met so far.
            lcBlockType = ""
            lcL_Count = 1
            lcID_DEVICE_PADRE = 0
            While 1
                ' lcCurrent_ID_BLOCCO is passed twice: ByRef as the new id and ByVal as the
                ' parent. The ByVal value is taken at the call, before InsertBLock overwrites the
                ' variable, so each copy links to the previous copy. For example, once the
                ' previous copy got id 5, the next call passes 5 as parent, gets id 6 and adds the
                ' link 5→6. lcReturnNewId_Blocco receives the catalogue's Block_Chiamata, which is
                ' the next block to copy.
                lcReturn = InsertBLock(lcCurrent_ID_BLOCCO, lcId_Blocco, 1, 0, 0, lcCurrent_ID_BLOCCO, lcL_Count, lcReturnLCId_BLOCCO, lcZ, lcMf, lcL, lcBlockType, lcReturnNewId_Blocco, 0)
                ' InsertBLock's Boolean is stored in an Integer, where True becomes -1 and False
                ' becomes 0, so only a failed copy reaches this test. Returning 0 from this
                ' Boolean function yields False.
                If lcReturn = 0 Then
                    Return 0
                End If
                ' ToUpper makes the type match case-insensitive.
                Select Case lcBlockType.ToUpper
                    Case "TRF"
                        ' TRF rows are numbered 1, 2, … in the order their blocks appear along the
                        ' chain.
                        lcNlines_Count += 1
                        '-----------------------------------------------------------------------------------
                        'MANAGE Q1 Q2
                        '-----------------------------------------------------------------------------------
                        Dim lcTIS_TRF_LEGEND_DATITableAdapter As New TIS_TRF_LEGEND_DATITableAdapter
                        lcCatabase_Path = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBProjectPathWorking
                        lcTIS_TRF_LEGEND_DATITableAdapter.Connection.ConnectionString = lcCatabase_Path
                        Dim lcFLAG_Motori As Boolean = False
                        Dim lcP_Motori As Single = 0
                        Dim lcP_Motori_Conv As Single = 0
                        ' ConvertionPMotori fills the motor flag and powers by reference. A 0
                        ' result aborts the whole step.
                        lcReturn = ConvertionPMotori(lcFLAG_Motori, lcP_Motori, lcP_Motori_Conv)
                        If lcReturn = 0 Then
                            Return False
                        End If
                        lcFLAG_Motori = False
                        ' The row is keyed by the new project block. Its electrical values come
                        ' from lcDicPlant, and a missing key or a value that does not convert
                        ' raises into the Catch. The adapter writes at once, so rows inserted
                        ' before a later failure stay in the database.
                        lcTIS_TRF_LEGEND_DATITableAdapter.Insert(lcCurrent_ID_BLOCCO, lcNlines_Count, CSng(lcDicPlant.Item("An")), CSng(lcDicPlant.Item("Ucc")), CSng(lcDicPlant.Item("Pcu")), 0, 0, 0, 0, lcFLAG_Motori, lcP_Motori, lcP_Motori_Conv, CSng(lcDicPlant.Item("Voltage_3F")), 0, 2, 1, 21, 0)
                        Dim lcDict As Dictionary(Of String, Object) = Nothing
                        ' Find_PADRE_0 returns the first root device that has no block yet.
                        ' Setting its ID_BLOCCO below excludes it from the next search, so a
                        ' second TRF block binds to the next root device. If none is left, the
                        ' step returns False.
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
                        ' This picks the first unplaced device whose parent is a root device, in
                        ' array order. Each successive OUT_CAB block therefore takes the next such
                        ' device.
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
                            ' The counter is raised before it is stored, so the first OUT_CAB
                            ' device gets N_TRF 1, the second 2, and so on.
                            ' Insert2TIS_PRODUCT_LEGEND_DATI later writes N_TRF into the TRF
                            ' column.
                            lcID_DEVICE_PADRE += 1
                            lcDict.Item("N_TRF") = lcID_DEVICE_PADRE
                        End If

                    Case "CNG"
                        Dim lcDict As Dictionary(Of String, Object) = Nothing
                        ' A CNG block binds to the first unplaced device with ID_SYMBOL 11.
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
                ' The catalogue id from Block_Chiamata becomes the source of the next copy. When
                ' it is 0, the chain is finished and the loop ends.
                lcId_Blocco = lcReturnNewId_Blocco
                If lcReturnNewId_Blocco = 0 Then
                    Exit While
                End If
            End While

            Ins2Log("Converter.Insert2TIS_TRF_LEGEND_DATI", "End procedure")
            Return True
        Catch ex As System.Exception
            ' The message and stack trace are logged, and the caller gets False instead of an
            ' exception.
            Ins2Log("Converter.Insert2TIS_TRF_LEGEND_DATI", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This predicate for Array.Find matches a device with no parent (Padre 0) that has not yet
    ''' been given a block (ID_BLOCCO -1). VB's And evaluates both sides, so both keys must exist in
    ''' every dictionary searched.
    ''' </summary>
    Private Function Find_PADRE_0(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("Padre") = 0 And dict.Item("ID_BLOCCO") = -1 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' This matches an unplaced device whose ID_SYMBOL is 11, which is the device a CNG cabin block
    ''' binds to.
    ''' </summary>
    Private Function Find_ID_SYMBOL_11(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("ID_SYMBOL") = 11 And dict.Item("ID_BLOCCO") = -1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Padre is the 1-based position of the parent in lcDicDevices, hence the -1. The outer test
    ''' keeps a root device from indexing position -1, and the device must itself still be unplaced.
    ''' </summary>
    Private Function Find_PARENT_PADRE_0(ByVal dict As Dictionary(Of String, Object)) As Boolean
        If dict.Item("Padre") >= 1 Then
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
    ''' This matches the device whose ID equals the shared field lcDevice2Find, which the caller
    ''' sets before Array.Find. Root devices (Padre 0) never match.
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

    ''' <summary>
    ''' This matches the device already placed on the block number held in lcDevice2Find. Unplaced
    ''' devices, with ID_BLOCCO -1, fail the first test. The caller must set lcDevice2Find before
    ''' the search, as Insert2TIS_GE_LEGEND_DATI does.
    ''' </summary>
    Private Function Find_ID_BLOCCO(ByVal dict As Dictionary(Of String, Object)) As Boolean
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
    ''' Writes one TIS_CONFIG_PANELS row for each panel whose GE value is 0, using its 1-based
    ''' position as its id. Each such panel's entries in lcGroupDisabled go into TIS_GROUP under one
    ''' running id.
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


            ' For an empty array GetUpperBound(0) is -1, so no row is written and the step still
            ' returns True.
            If lcDicPanels.GetUpperBound(0) >= 0 Then
                For x = 0 To lcDicPanels.GetUpperBound(0)
                    ' The text is compared with the number 0 under late binding, so the string is
                    ' converted to a number. A panel stored as "0" qualifies.
                    If CStr(lcDicPanels(x).Item("GE")) = 0 Then
                        ' The id is the panel's position plus one, matching the PANEL_ID - 1
                        ' indexing used for devices. A skipped panel leaves a gap in the ids
                        ' instead of shifting later ones.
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
                        ' These three flags are stored as the negation of the source's *_DISABLED
                        ' values. A source value of True is written as False.
                        Dim lcFLAG_DISABLE_Differenziale_A As Boolean = Not CBool(lcDicPanels(x).Item("Diff_A_DISABLED"))
                        Dim lcFLAG_DISABLE_Differenziale_AC As Boolean = Not CBool(lcDicPanels(x).Item("Diff_AC_DISABLED"))
                        ' The breaker flag, auxiliary cable current, text, quote, output power,
                        ' cooling and core-plot values are fixed here rather than read from the
                        ' panel.
                        Dim lcFLAG_DISABLE_INTERRUTTORE As Boolean = True
                        Dim lcFLAG_DISABLE_scarica_sovratensioni As Boolean = Not CBool(lcDicPanels(x).Item("Diff_S_DISABLED"))
                        Dim lcI_Cavi_Ausiliari As Double = 0.0
                        Dim LcAddizionalText As String = ""
                        Dim lcQuote As Single = 0
                        Dim lcP_usc As Single = 0
                        ' lcPanelNInt is indexed by the 1-based panel id, not by x.
                        Dim lcMax_Serie As Integer = lcPanelNInt(x + 1)
                        Dim lcCoreplot As Boolean = False
                        Dim lcCoreplot_Source As Boolean = False
                        Dim flagCoolingFan As Boolean = False
                        Dim flagCoolingGroup As Boolean = False

                        lcTIS_CONFIG_PANELSTableAdapter.Insert(lcID, lcDescrizione, lcStandard, lcI_ICU_ICS, lcPE, lcN, lcModuli, lcINtoIB, lcFLAG_restrizioni, lcFLAG_Morsettiera, lcSEZIONE_MIN, lcIN_MIN, lcMAX_IN_Series, lcNOTE, lcFLAG_DISABLE_Differenziale_A, lcFLAG_DISABLE_Differenziale_AC, lcFLAG_DISABLE_INTERRUTTORE, lcFLAG_DISABLE_scarica_sovratensioni, lcI_Cavi_Ausiliari, LcAddizionalText, lcQuote, lcP_usc, lcMax_Serie, lcCoreplot, lcCoreplot_Source, flagCoolingFan, flagCoolingGroup)
                        ' lcGroupDisabled runs parallel to lcDicPanels, so entry x belongs to the
                        ' panel whose row was just written.
                        If lcGroupDisabled(x).Group.Count > 0 Then
                            For Each lcNItem As Integer In lcGroupDisabled(x).Group
                                ' lcPanels2MF counts across all panels, so TIS_GROUP ids stay
                                ' unique. For example, panel 1 with items 3 and 5 followed by
                                ' panel 2 with item 2 gives the rows (1,1,3), (2,1,5) and (3,2,2).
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
    ''' Replaces the shared project tables with new, empty ones. InsertBLock draws block and pack
    ''' ids from these tables' row counts, so calling this again after blocks were added would
    ''' restart the numbering at 1.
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
    ''' Rewrites the LINE_PHASES of each legend row whose block has symbol 102 or 103 as a single
    ''' phase taken from the legend row of the block linked above it. The SQL runs against the
    ''' working project database, so it sees only rows already stored there. With no As clause, the
    ''' result is an Object holding a Boolean.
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

            ' Open sits outside the inner Try. A failure here reaches the outer Catch, where there
            ' is no open connection to close.
            lcConnection.Open()

            da = New OleDbDataAdapter
            Try
                ' In the join, the alias TIS_PRODUCT_LEGEND_DATI_1 is the upstream row, reached
                ' through ANA_LINK.ID_BLOCCO_OUT. The unaliased table is the downstream row, whose
                ' block must have ID_SYMBOL 102 or 103.
                lcSQL_String = "SELECT TIS_PRODUCT_LEGEND_DATI_1.PRODUCT_ID as PRODUCT_ID_OUT,TIS_PRODUCT_LEGEND_DATI_1.LINE_PHASES AS LINE_PHASES_OUT, TIS_PRODUCT_LEGEND_DATI.PRODUCT_ID as PRODUCT_ID_IN,TIS_PRODUCT_LEGEND_DATI.LINE_PHASES AS LINE_PHASES_IN FROM TIS_PRODUCT_LEGEND_DATI AS TIS_PRODUCT_LEGEND_DATI_1 INNER JOIN (ANA_LINK INNER JOIN (ANA_BLOCCO INNER JOIN TIS_PRODUCT_LEGEND_DATI ON  ANA_BLOCCO.Id_Blocco = TIS_PRODUCT_LEGEND_DATI.PRODUCT_ID) ON ANA_LINK.ID_BLOCCO_IN = ANA_BLOCCO.Id_Blocco) ON  TIS_PRODUCT_LEGEND_DATI_1.PRODUCT_ID = ANA_LINK.ID_BLOCCO_OUT WHERE (((ANA_BLOCCO.ID_SYMBOL)=102 Or (ANA_BLOCCO.ID_SYMBOL)=103));"

                da.SelectCommand = New OleDbCommand(lcSQL_String, lcConnection)
                lcCmdBuilder = New OleDbCommandBuilder(da)
                ds = New DataSet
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
                            ' A null upstream value cannot be assigned to a String. The exception
                            ' is swallowed, lcOutPhase stays "", and the fallback below applies.
                            Try
                                lcOutPhase = dr("LINE_PHASES_OUT")
                            Catch

                            End Try

                            ' Phases are tested in the order L1, L2, L3, and the first one found
                            ' wins. An N anywhere in the text adds the neutral. For example,
                            ' "L1L2L3N" gives "L1N" and "L2L3" gives "L2".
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
                                ' Text with none of the three phases, including the empty case,
                                ' becomes "L1N".
                                lcNewPhase = "L1N"
                            End If
                            ' OleDb binds ? placeholders by position, not by name. The parameters
                            ' must therefore be added value first, then key.
                            lcSQL_String = String.Concat("UPDATE TIS_PRODUCT_LEGEND_DATI ", "SET LINE_PHASES=? ", "WHERE PRODUCT_ID=?")
                            Dim smd As New OleDbCommand
                            smd.Connection = lcConnection
                            smd.CommandText = lcSQL_String
                            smd.Parameters.AddWithValue("LINE_PHASES", lcNewPhase)
                            smd.Parameters.AddWithValue("PRODUCT_ID", dr("PRODUCT_ID_IN"))
                            ' Each update runs immediately, once per joined row. A downstream row
                            ' reached by several links is updated several times, and the last
                            ' upstream row read decides its value.
                            smd.ExecuteNonQuery()
                        Next

                    End If
                    '====================================================
                    '    END COPY LINE PHASES
                    '====================================================

                    da.Update(dt)

                End If
                ' The connection is closed on both the success path and the failure path of the
                ' inner Try.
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

    ''' <summary>
    ''' Copies the catalogue block ID_BLOCCO_SRC, with its ANA_PACK and ANA_IO rows, into the preloaded
    ''' project tables on panel PANEL_ID and links it to ID_BLOCCO_PARENT, the block it hangs from (no
    ''' link when that is 0 or less). The copy takes the next project id, given back in ID_BLOCCO and
    ''' ID_BLOCCO_NEW, and keeps the catalogue id in Id_Blocco_REF. Block_Z and Block_MF are the
    ''' catalogue's Block_Z_Trascinamento and Block_MF_Posizionamento plus DELTA_Z and DELTA_MF, Block_L
    ''' is Block_L_Posizionamento, Block_Bus is Block_Bus_Trascinamento and Block_N is BLOCK_N; the
    ''' catalogue's *_Trascinamento and *_Posizionamento texts go into the project's *_REF columns.
    ''' Block_Chiamata names the next block of the chain, given back in ID_BLOCCO_NEXT (0 at its end).
    ''' Id_WMF_Block_Custom is WMF_BLOCK_CUSTOM, or the catalogue's default block when that is 0.
    ''' </summary>
    Private Function InsertBLock(ByRef ID_BLOCCO As Integer, ByVal ID_BLOCCO_SRC As Integer, ByVal PANEL_ID As Integer, _
                                 ByVal DELTA_Z As Integer, ByVal DELTA_MF As Integer, ByVal ID_BLOCCO_PARENT As Integer, _
                                 ByVal BLOCK_N As Integer, ByRef ID_BLOCCO_NEW As Integer, ByRef BLOCK_Z As Integer, _
                                 ByRef BLOCK_MF As Integer, ByRef BLOCK_L As Integer, ByRef Block_Type As String, _
                                 ByRef ID_BLOCCO_NEXT As Integer, ByVal WMF_BLOCK_CUSTOM As Integer) As Boolean
        Try
            Ins2Log("Converter.InsertBLock", "Start procedure")
            ' Rows.Find searches by the source table's primary key. An unknown id, including 0,
            ' raises an exception, which the Catch turns into a False result for the caller.
            Dim lcSrc As DataRow = lcdtANA_BLOCCO_SRC.Rows.Find(ID_BLOCCO_SRC)
            If lcSrc Is Nothing Then
                Throw New System.Exception("Block not found Id_Blocco:" & ID_BLOCCO_SRC)
            End If
            ' The new id is kept in a local, because a query cannot use the ByRef parameters.
            Dim lcID_BLOCCO As Integer = lcANA_BLOCCODataTable.Rows.Count + 1
            ID_BLOCCO = lcID_BLOCCO
            ID_BLOCCO_NEW = lcID_BLOCCO
            Block_Type = lcSrc("Block_Type").ToString
            ' Val reads the leading number of the text, so a blank column counts as 0. For
            ' example, a catalogue Z of "12" with DELTA_Z 3 gives 15.
            BLOCK_Z = Val(lcSrc("Block_Z_Trascinamento").ToString) + DELTA_Z
            BLOCK_MF = Val(lcSrc("Block_MF_Posizionamento").ToString) + DELTA_MF
            BLOCK_L = Val(lcSrc("Block_L_Posizionamento").ToString)
            ' A blank Block_Chiamata gives 0, which ends the cabin chain in the caller.
            ID_BLOCCO_NEXT = Val(lcSrc("Block_Chiamata").ToString)

            Dim lcBlock As DataRow = lcANA_BLOCCODataTable.NewRow
            ' These columns are copied unchanged from the catalogue block.
            For Each lcColumn As String In New String() {"Descri_Blocco", "Block_Type", "Block_Cancellabile", "Block_Chiamata", "Block_Isolante", "Block_Categoria_Posizionamento", "Block_Max_IO_Contemporanei", "Block_Top", "Block_Left", "Block_Width", "Block_Height", "Id_WMF_Block_Default", "Block_Selezionabile", "ID_SYMBOL"}
                lcBlock(lcColumn) = lcSrc(lcColumn)
            Next
            For Each lcColumn As String In New String() {"Block_Bus_Trascinamento", "Block_Z_Trascinamento", "Block_N_Forzato__Trascinamento", "Block_MF_Posizionamento", "Block_L_Posizionamento"}
                lcBlock(lcColumn & "_REF") = lcSrc(lcColumn)
            Next
            lcBlock("Id_Blocco") = lcID_BLOCCO
            lcBlock("Id_Blocco_REF") = ID_BLOCCO_SRC
            lcBlock("Block_Bus") = Val(lcSrc("Block_Bus_Trascinamento").ToString)
            lcBlock("Block_Z") = BLOCK_Z
            lcBlock("Block_N") = BLOCK_N
            lcBlock("Block_MF") = BLOCK_MF
            lcBlock("Block_L") = BLOCK_L
            lcBlock("Id_WMF_Block_Custom") = If(WMF_BLOCK_CUSTOM = 0, lcSrc("Id_WMF_Block_Default"), WMF_BLOCK_CUSTOM)
            lcBlock("PANEL_ID") = PANEL_ID
            ' Each pack of the block is copied under the next project id, with the panel as its system.
            For Each lcPack As DataRow In From r In lcdtANA_PACK_SRC Where r("Id_Blocco") = ID_BLOCCO_SRC
                ' The block row's Id_Pack is overwritten on each pass, so it keeps the id of the
                ' last pack copied. For example, with 7 packs already present and two in the
                ' catalogue block, the packs get ids 8 and 9, and the block keeps 9.
                lcBlock("Id_Pack") = lcANA_PACKDataTable.Rows.Count + 1
                lcANA_PACKDataTable.AddANA_PACKRow(lcBlock("Id_Pack"), PANEL_ID, lcPack("ID_Pack"), lcPack("Descri_Pack"))
            Next
            ' Adding the row raises the table's row count, which gives the next call its new id.
            lcANA_BLOCCODataTable.Rows.Add(lcBlock)
            ' Each IO row copies every catalogue column, including Id_IO, and only Id_Blocco is
            ' changed. The IO_*_REF columns keep the catalogue's bus, Z and N values.
            For Each lcIO As DataRow In From r In lcdtANA_IO_SRC Where r("Id_Blocco") = ID_BLOCCO_SRC
                Dim lcNewIO As DataRow = lcANA_IODataTable.NewRow
                For Each lcColumn As DataColumn In lcdtANA_IO_SRC.Columns
                    lcNewIO(lcColumn.ColumnName) = lcIO(lcColumn)
                Next
                lcNewIO("Id_Blocco") = lcID_BLOCCO
                lcNewIO("IO_BUS_REF") = lcIO("IO_BUS")
                lcNewIO("IO_Z_REF") = lcIO("IO_Z")
                lcNewIO("IO_N_REF") = lcIO("IO_N")
                lcANA_IODataTable.Rows.Add(lcNewIO)
            Next
            ' The link runs from the first OUT connection of the block above to the first IN
            ' connection of the new one, 0 where a block has none.
            If ID_BLOCCO_PARENT > 0 Then
                ' FirstOrDefault returns 0 when a block has no IO of that direction. The link is
                ' still added in that case, with 0 on that side.
                Dim lcIO_OUT As Integer = (From r In lcANA_IODataTable Where r("Id_Blocco") = ID_BLOCCO_PARENT And r("IO_InOut") = "OUT" Select CInt(r("Id_IO"))).FirstOrDefault
                Dim lcIO_IN As Integer = (From r In lcANA_IODataTable Where r("Id_Blocco") = lcID_BLOCCO And r("IO_InOut") = "IN" Select CInt(r("Id_IO"))).FirstOrDefault
                ' lcCurrent_ID_LINK is a shared counter that is raised before use, so each new
                ' link takes the next number.
                lcCurrent_ID_LINK += 1
                lcANA_LINKDataTable.AddANA_LINKRow(lcCurrent_ID_LINK, ID_BLOCCO_PARENT, lcIO_OUT, lcID_BLOCCO, lcIO_IN, False, False, False)
            End If
            Ins2Log("Converter.InsertBLock", "End procedure")
            Return True
        Catch ex As System.Exception
            Ins2Log("Converter.InsertBLock", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Converts every device of lcDicDevices, in order, into one TIS_PRODUCT_LEGEND_DATI row whose
    ''' PRODUCT_ID is the device's block, raising ImportDevice for each. A device that the cabin step has
    ''' not placed gets the catalogue block of its converted symbol through InsertBLock, at its
    ''' FIXED_BLOCK_MF on its panel, hanging from its parent's block. An article that no table holds
    ''' goes into lcItemNotConverted, a busbar key that TIS_BLINDO_ZUCCHINI lacks puts the device's ID
    ''' into lcWarningBlindo, and of the GE devices only the first is kept, its block in lcID_BLOCCO_GE.
    ''' </summary>
    Private Function Insert2TIS_PRODUCT_LEGEND_DATI() As Boolean
        Try
            Ins2Log("Converter.Insert2TIS_PRODUCT_LEGEND_DATI", "Start procedure")
            Dim lcTIS_PRODUCT_LEGEND_DATITableAdapter As New TIS_PRODUCT_LEGEND_DATITableAdapter
            lcTIS_PRODUCT_LEGEND_DATITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBProjectPathWorking
            ' lcWarningBlindo is emptied on each run. lcItemNotConverted is only appended to here.
            lcWarningBlindo.Clear()
            ' -1 tells Insert2TIS_GE_LEGEND_DATI that no generator was kept.
            lcID_BLOCCO_GE = -1
            For lcInd As Integer = 0 To lcDicDevices.GetUpperBound(0)
                Dim lcDevice As Dictionary(Of String, Object) = lcDicDevices(lcInd)
                ' Progress is reported 1-based against the full device count, and skipped GE
                ' devices are counted too.
                RaiseEvent ImportDevice(lcInd + 1, lcDicDevices.Length)
                ' Only the first GE device of the plant is converted.
                If lcDevice("GE") = 1 Then
                    ' The count is not reset in this method. Any GE device after the first is
                    ' skipped completely, with no block and no legend row.
                    lcWarningGeDeleted += 1
                    If lcWarningGeDeleted > 1 Then Continue For
                End If
                ' PANEL_ID is 1-based, matching the ids given in Insert2TIS_CONFIG_PANELS.
                Dim lcPanel As Dictionary(Of String, Object) = lcDicPanels(lcDevice("PANEL_ID") - 1)

                Dim lcSymbol51 As Integer = lcDevice("ID_SYMBOL")
                Dim lcArticle As String = lcDevice("ARTICLE")
                Dim lcDiff As String = lcDevice("DIFF")
                ' A correspondence applies only when symbol, article and diff all match. Otherwise
                ' the device's own values are kept.
                Dim lcCorrispondenza As DataRow = (From r In lcdtTabellacorrispondenze_51_70_SRC Where r("SEGNO_IN") = lcSymbol51 And r("ART_IN") = lcArticle And r("DIFF_IN") = lcDiff).FirstOrDefault
                If lcCorrispondenza IsNot Nothing Then
                    lcSymbol51 = lcCorrispondenza("SEGNO_OUT")
                    lcArticle = lcCorrispondenza("ART_OUT")
                    lcDiff = lcCorrispondenza("DIFF_OUT")
                End If

                Dim lcArticleDefined As Boolean = False
                Dim lcID_ELECTRONIC, lcID_POLES, lcID_ADJUSTING_PHASE_CALIBRATION, lcID_ADJUSTING_MAGNETIC, lcID_RESIDUAL_CURRENT, lcGROUP, lcPROTEZIONE_NEUTRO As Integer
                Dim lcDESCRI_ART As String = ""
                Dim lcBACK_UP_SELE As String = ""
                Dim lcRATED_CURRENT, lcRATED_CURRENT_N As Double
                Dim lcPI As Single = 0
                ' The outputs are filled by reference. ArtNotFound still writes the row with their
                ' default values, and only DataError aborts the step.
                Select Case GetDatabyART_DIFF(lcArticle, lcDiff, lcArticleDefined, lcID_ELECTRONIC, lcID_POLES, lcDESCRI_ART, lcID_ADJUSTING_PHASE_CALIBRATION, lcRATED_CURRENT, lcRATED_CURRENT_N, lcID_ADJUSTING_MAGNETIC, lcID_RESIDUAL_CURRENT, lcBACK_UP_SELE, lcGROUP, lcPROTEZIONE_NEUTRO, CStr(lcPanel("Standard_947_898")), lcPanel("I_ICU_ICS"), lcPI)
                    Case enGetDatabyART_DIFF.ArtNotFound
                        ' An article with a diff is listed as the article and the diff joined by
                        ' "+".
                        lcItemNotConverted.Add(If(lcDiff = "", lcArticle, lcArticle & "+" & lcDiff))
                    Case enGetDatabyART_DIFF.DataError
                        Return False
                End Select

                ' An unknown symbol keeps its old number and the catalogue's default block.
                Dim lcID_SYMBOL As Integer = lcSymbol51
                Dim lcId_WMF_Block_Default As Integer = 0
                Dim lcId_WMF_Block_Custom As Integer = 0
                If Not ConvertionID_SYMBOL(lcSymbol51, lcID_ELECTRONIC, lcID_SYMBOL, lcId_WMF_Block_Default, lcId_WMF_Block_Custom) Then
                    lcID_SYMBOL = lcSymbol51
                    lcId_WMF_Block_Custom = 0
                End If

                If lcDevice("ID_BLOCCO") = -1 Then
                    ' This takes the first catalogue block with the converted symbol. If there is
                    ' none, the result is 0, InsertBLock fails on it, and the step returns False.
                    Dim lcID_BLOCCO_SRC As Integer = (From r In lcdtANA_BLOCCO_SRC Where r("ID_SYMBOL") = lcID_SYMBOL Select CInt(r("Id_Blocco"))).FirstOrDefault
                    Dim lcParentBlock As Integer = 0
                    ' Devices are processed in array order, so a parent that comes earlier already
                    ' has its project block. A parent that comes later still holds -1, and then no
                    ' link is made.
                    If lcDevice("Padre") > 0 Then lcParentBlock = lcDicDevices(lcDevice("Padre") - 1)("ID_BLOCCO")
                    Dim lcID_BLOCCO, lcZ, lcMf, lcL, lcNext As Integer
                    Dim lcBlockType As String = ""
                    ' lcID_BLOCCO receives both ByRef id outputs. The device's FIXED_BLOCK_MF is
                    ' added to the catalogue MF: for example, 2 + 4 gives 6. Block_N is 0 here.
                    If Not InsertBLock(lcID_BLOCCO, lcID_BLOCCO_SRC, lcDevice("PANEL_ID"), 0, lcDevice("FIXED_BLOCK_MF"), lcParentBlock, 0, lcID_BLOCCO, lcZ, lcMf, lcL, lcBlockType, lcNext, lcId_WMF_Block_Custom) Then
                        Return False
                    End If
                    ' Storing the block lets later child devices find their parent's block, and
                    ' keeps the Find_* predicates from binding this device again.
                    lcDevice("ID_BLOCCO") = lcID_BLOCCO
                    lcDevice("BLOCK_Z") = lcZ
                    lcDevice("BLOCK_MF") = lcMf
                    lcDevice("BLOCK_L") = lcL
                    lcDevice("Block_Type") = lcBlockType
                End If
                ' This runs after placement, so lcID_BLOCCO_GE holds the project block id and not
                ' -1.
                If lcDevice("GE") = 1 Then lcID_BLOCCO_GE = lcDevice("ID_BLOCCO")

                Dim lcNOME_FILE As String = ""
                ' MakeAccessorio4Device returns the accessory file name by reference. A False
                ' result aborts the step.
                If Not MakeAccessorio4Device(lcGROUP, lcDevice("QtaCont"), lcDevice("QtaScat"), lcDevice("Access1"), lcDevice("Access2"), lcDevice("ID_BLOCCO"), lcNOME_FILE) Then
                    Return False
                End If
                lcANA_BLOCCODataTable.FindById_Blocco(lcDevice("ID_BLOCCO"))("WMF_ACCESSORI") = lcNOME_FILE

                ' The cable's material comes from its TIS_CABLES row, a busbar's from its key.
                Dim lcMATERIAL As String = (From r In lcdtTIS_CABLES_SRC Where r("ID_CABLE_TYPE") = lcDevice("ID_CABLE_TYPE") And r("ID_INSTALLATION_TYPE") = lcDevice("ID_INSTALLATION_TYPE") Select CStr(r("MATERIAL"))).FirstOrDefault
                Dim lcKEY_BLINDO As String = Nothing
                Dim lcBLINDO_KEY As String = Nothing
                If lcDevice.ContainsKey("KEYBLIND") Then
                    lcKEY_BLINDO = lcDevice("KEYBLIND")
                    ' The busbar key is looked up through the primary key of TIS_BLINDO_ZUCCHINI.
                    ' On a miss, the cable material is kept and BLINDO_KEY stays Nothing.
                    Dim lcBlindo As DataRow = lcdtTIS_BLINDO_ZUCCHINI_SRC.Rows.Find(lcKEY_BLINDO)
                    If lcBlindo Is Nothing Then
                        lcWarningBlindo.Add(lcDevice("ID"))
                    Else
                        lcBLINDO_KEY = lcBlindo("KEY")
                        lcMATERIAL = lcBlindo("MATERIAL")
                    End If
                End If

                Dim lcK_TEMP As Double = 0
                Dim lcK_GROUPING As Integer = 1
                Dim lcUseN_PASS, lcUseDist As Boolean
                ' GetK_TEMP_GROUPING returns the temperature and grouping factors by reference. A
                ' False result aborts the step.
                If Not GetK_TEMP_GROUPING(lcPanel("Standard_947_898"), lcDevice("ID_CABLE_TYPE"), lcDevice("ID_INSTALLATION_GROUP"), lcDevice("ID_INSTALLATION_TYPE"), lcDevice("LINK_TO_INSULATOR"), lcMATERIAL, lcDevice("Temperature"), lcDevice("GROUPED_CIRCUITS"), lcDevice("NPASS"), lcDevice("Dist"), lcDevice("ID_POLES"), lcK_TEMP, lcK_GROUPING, lcUseN_PASS, lcUseDist) Then
                    Return False
                End If

                ' Each device writes one row keyed by its project block. Values taken from the
                ' dictionaries are converted here, so a missing key or an unconvertible value
                ' raises into the Catch. Rows already written stay in the database.
                lcTIS_PRODUCT_LEGEND_DATITableAdapter.Insert(PRODUCT_ID:=CInt(lcDevice("ID_BLOCCO")), TRF:=CInt(lcDevice("N_TRF")), GE:=CInt(lcDevice("GE")), VOLTAGE_3F:=CInt(lcDicPlant("Voltage_3F")), PE_N_SEPARATED:=False, _
                    Description:=lcDevice("Description"), NOTE:=lcDevice("NOTE"), LINE_PHASES:=lcDevice("LINE_PHASES"), ID_CARICO:=Nothing, POWER:=CSng(lcDevice("POWER")), KU:=CSng(lcDevice("KU")), KC:=CSng(lcDevice("KC")), _
                    REAL_POWER:=Nothing, UNITA:=lcDevice("UNITA"), CURRENT:=CSng(lcDevice("CURRENT")), COS_PHI_MEDIO:=CSng(lcDevice("COS_PHI_MEDIO")), RENDIMENTO:=Nothing, ARMONICHE:=False, _
                    RATED_POWER_P:=Nothing, RATED_POWER_Q:=Nothing, SFASAMENTO_L1:=Nothing, SFASAMENTO_L2:=Nothing, SFASAMENTO_L3:=Nothing, _
                    REAL_CURRENT_L1:=Nothing, REAL_CURRENT_L2:=Nothing, REAL_CURRENT_L3:=Nothing, REAL_CURRENT_N:=Nothing, COS_PHI_L1:=Nothing, COS_PHI_L2:=Nothing, COS_PHI_L3:=Nothing, _
                    I_L1_A:=Nothing, I_L2_A:=Nothing, I_L3_A:=Nothing, I_L1_R:=Nothing, I_L2_R:=Nothing, I_L3_R:=Nothing, SIN_PHI_L1:=Nothing, SIN_PHI_L2:=Nothing, SIN_PHI_L3:=Nothing, _
                    ICC_MAX_BEGIN_OF_LINE:=Nothing, ICC_MAX_END_OF_LINE:=Nothing, ICC_FF_MAX_BEGIN_OF_LINE:=Nothing, ICC_FF_MAX_END_OF_LINE:=Nothing, _
                    ICC_FN_MAX_BEGIN_OF_LINE:=Nothing, ICC_FN_MAX_END_OF_LINE:=Nothing, ICC_FPE_MAX_BEGIN_OF_LINE:=Nothing, ICC_FPE_MAX_END_OF_LINE:=Nothing, _
                    ICC_FPEN_MAX_BEGIN_OF_LINE:=Nothing, ICC_FPEN_MAX_END_OF_LINE:=Nothing, ICC_FF_MIN_BEGIN_OF_LINE:=Nothing, ICC_FF_MIN_END_OF_LINE:=Nothing, _
                    ICC_FN_MIN_BEGIN_OF_LINE:=Nothing, ICC_FN_MIN_END_OF_LINE:=Nothing, ICC_FPE_MIN_BEGIN_OF_LINE:=Nothing, ICC_FPE_MIN_END_OF_LINE:=Nothing, _
                    ICC_FPEN_MIN_BEGIN_OF_LINE:=Nothing, ICC_FPEN_MIN_END_OF_LINE:=Nothing, ICC_MAX_BEGIN_OF_LINE_GE:=Nothing, ICC_MAX_END_OF_LINE_GE:=Nothing, _
                    ICC_FF_MAX_BEGIN_OF_LINE_GE:=Nothing, ICC_FF_MAX_END_OF_LINE_GE:=Nothing, ICC_FN_MAX_BEGIN_OF_LINE_GE:=Nothing, ICC_FN_MAX_END_OF_LINE_GE:=Nothing, _
                    ICC_FPE_MAX_BEGIN_OF_LINE_GE:=Nothing, ICC_FPE_MAX_END_OF_LINE_GE:=Nothing, ICC_FPEN_MAX_BEGIN_OF_LINE_GE:=Nothing, ICC_FPEN_MAX_END_OF_LINE_GE:=Nothing, _
                    ICC_FF_MIN_BEGIN_OF_LINE_GE:=Nothing, ICC_FF_MIN_END_OF_LINE_GE:=Nothing, ICC_FN_MIN_BEGIN_OF_LINE_GE:=Nothing, ICC_FN_MIN_END_OF_LINE_GE:=Nothing, _
                    ICC_FPE_MIN_BEGIN_OF_LINE_GE:=Nothing, ICC_FPE_MIN_END_OF_LINE_GE:=Nothing, ICC_FPEN_MIN_BEGIN_OF_LINE_GE:=Nothing, ICC_FPEN_MIN_END_OF_LINE_GE:=Nothing, _
                    VISUALIZZA_CONDUTTURA:=False, LINK_TO_MATERIAL:=lcMATERIAL, LINK_TO_INSULATOR:=lcDevice("LINK_TO_INSULATOR"), LINK_TO_CABLE_TYPE:=CShort(lcDevice("ID_CABLE_TYPE")), _
                    LINK_TO_INSTALLATION_GROUP:=CShort(lcDevice("ID_INSTALLATION_GROUP")), LINK_TO_INSTALLATION_TYPE:=CShort(lcDevice("ID_INSTALLATION_TYPE")), Temperature:=CShort(lcDevice("Temperature")), _
                    K_TEMPERATURE:=lcK_TEMP, GROUPED_CIRCUITS:=CShort(lcDevice("GROUPED_CIRCUITS")), K_GROUPING:=lcK_GROUPING, N_PASS:=CInt(lcDevice("NPASS")), K_USER:=CSng(lcDevice("K_USER")), _
                    LINK_TO_UPSTREAM:=CSng(lcDevice("LINK_TO_UPSTREAM")), LINK_TO_DOWNSTREAM:=CSng(lcDevice("LINK_TO_DOWNSTREAM")), LINK_INTERNAL:=CSng(lcDevice("LINK_INTERNAL")), _
                    LINK_SECTION_F:=CDbl(lcDevice("LINK_SECTION_F")), LINK_NUMBER_OF_F:=CInt(lcDevice("LINK_NUMBER_OF_F")), LINK_SECTION_N:=CSng(lcDevice("LINK_SECTION_N")), LINK_NUMBER_OF_N:=CInt(lcDevice("LINK_NUMBER_OF_N")), _
                    LINK_SECTION_PE:=CSng(lcDevice("LINK_SECTION_PE")), LINK_NUMBER_OF_PE:=CInt(lcDevice("LINK_NUMBER_OF_PE")), LINK_SECTION_PEN:=Nothing, LINK_NUMBER_OF_PEN:=Nothing, _
                    LINK_SECTION_INTERNAL_F:=Nothing, LINK_SECTION_INTERNAL_PAR_F:=Nothing, LINK_SECTION_INTERNAL_N:=Nothing, LINK_SECTION_INTERNAL_PAR_N:=Nothing, _
                    IZ_RATED_F:=Nothing, IZ_REAL_F:=Nothing, IZ_RATED_N:=Nothing, IZ_REAL_N:=Nothing, IZ_RATED_PEN:=Nothing, IZ_REAL_PEN:=Nothing, _
                    DROP_VOLTAGE_REAL:=Nothing, DROP_VOLTAGE_MAX_LINE:=CSng(lcDevice("DROP_VOLTAGE_MAX_LINE")), PERCENTAGE:=Nothing, PERCENTAGE_TOTAL:=Nothing, _
                    ID_SYMBOL:=lcID_SYMBOL, ID_POLES:=CInt(lcDevice("ID_POLES")), ID_ELECTRONIC:=lcID_ELECTRONIC, IN_FIGLI:=Nothing, CURRENT_SWITCH:=Nothing, _
                    DESCRI_ART:=lcDESCRI_ART, ARTICLE:=lcArticle, DIFF:=lcDiff, ID_ADJUSTING_PHASE_CALIBRATION:=lcID_ADJUSTING_PHASE_CALIBRATION, _
                    VALUE_ADJUSTING_PHASE_CALIBRATION:=CSng(lcDevice("VALUE_ADJUSTING_PHASE_CALIBRATION")), RATED_CURRENT:=lcRATED_CURRENT, RATED_CURRENT_N:=lcRATED_CURRENT_N, _
                    PROTEZIONE_NEUTRO:=CInt(lcDevice("PROTEZIONE_NEUTRO")), ID_ADJUSTING_MAGNETIC:=lcID_ADJUSTING_MAGNETIC, ADJUSTING_MAGNETIC:=CSng(lcDevice("ADJUSTING_MAGNETIC")), _
                    MAGNETIC_DELAY:=CSng(lcDevice("MAGNETIC_DELAY")), ID_RESIDUAL_CURRENT:=lcID_RESIDUAL_CURRENT, VALUE_RESIDUAL_CURRENT:=CSng(lcDevice("VALUE_RESIDUAL_CURRENT")), _
                    DELAY_RESIDUAL_CURRENT:=CSng(lcDevice("DELAY_RESIDUAL_CURRENT")), TEMPO_TERMICO:=CSng(lcDevice("TEMPO_TERMICO")), ENERGIA_COSTANTE:=CBool(lcDevice("ENERGIA_COSTANTE")), PI:=lcPI, _
                    BACK_UP_SELE:=lcBACK_UP_SELE, BACK_UP_SELE_NONNO:=Nothing, BACKUP:=False, BACKUP_VALUE:=Nothing, SELETTIVITA_H_L:=Nothing, SELETTIVITA_VALUE:=Nothing, _
                    TERMINALS:=CBool(lcDevice("TERMINALS")), CODE_TERMINAL:=Nothing, DIM_TERMINAL:=Nothing, ARTICLE_BLOCKED:=CBool(lcDevice("ARTICLE_BLOCKED")), _
                    SECTION_BLOCKED:=CBool(lcDevice("SECTION_BLOCKED")), GROUP:=lcGROUP, KEY_BLINDO:=lcKEY_BLINDO, Earthing_System:=lcEarthingSystem, UPS:=Nothing, TRF_BT:=Nothing, _
                    VOLTAGE_1F:=CInt(lcDicPlant("Voltage_1F")), BLINDO_KEY:=lcBLINDO_KEY, BLINDO_COSTRUTTORE:=Nothing, POWER_DISSIPATED:=Nothing, POWER_DISSIPATED_REDUCED:=Nothing, _
                    K_REDUCTION_DISSIPATION:=Nothing, X100TOTSUP:=False, SIGLA_CAVO:=Nothing, INTERBLOCCO:=Nothing)
            Next
            Ins2Log("Converter.Insert2TIS_PRODUCT_LEGEND_DATI", "End procedure")
            Return True
        Catch ex As System.Exception
            Ins2Log("Converter.Insert2TIS_PRODUCT_LEGEND_DATI", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the TIS_GE_LEGEND_DATI row of the generator whose block is in lcID_BLOCCO_GE, from the
    ''' first DATI_GE row of the option database; the values that DATI_GE does not hold stay empty.
    ''' Nothing is written when the plant has no generator.
    ''' </summary>
    Private Function Insert2TIS_GE_LEGEND_DATI() As Boolean
        Try
            Ins2Log("Converter.Insert2TIS_GE_LEGEND_DATI", "Start procedure")
            ' When there is no generator, nothing is inserted and the step still returns True.
            If lcID_BLOCCO_GE <> -1 Then
                Dim lcTIS_GE_LEGEND_DATITableAdapter As New TIS_GE_LEGEND_DATITableAdapter
                lcTIS_GE_LEGEND_DATITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + lcDBProjectPathWorking
                ' If DATI_GE has no rows, Rows(0) raises, and the step returns a logged False.
                Dim lcGE As DataRow = lcdtDATI_GE_SRC.Rows(0)
                ' lcDevice2Find must be set before the search, because Find_ID_BLOCCO reads it to
                ' find the device placed on the generator's block.
                lcDevice2Find = lcID_BLOCCO_GE
                Dim lcGeDevice As Dictionary(Of String, Object) = Array.Find(lcDicDevices, AddressOf Find_ID_BLOCCO)
                ' The generator device supplies only LINE_PHASES, and the voltage comes from
                ' lcDicPlant. The other values are passed by position from DATI_GE.
                lcTIS_GE_LEGEND_DATITableAdapter.Insert(lcID_BLOCCO_GE, 1, lcGeDevice("LINE_PHASES"), CInt(lcDicPlant("Voltage_3F")), CDbl(lcGE("Sng_NOMINALE")), Nothing, CDbl(lcGE("Sta_APPARENTE")), CSng(lcGE("COS_PHI")), Nothing, _
                    CSng(lcGE("X_SUBTRANSITORIA_X100")), Nothing, CSng(lcGE("X_TRANSITORIA_X100")), Nothing, CSng(lcGE("X_OMOPOLARE_X100")), Nothing, CSng(lcGE("R_FASE_X100")), Nothing, CSng(lcGE("R_OMOPOLARE_X100")), Nothing, _
                    Nothing, Nothing, Nothing, False, Nothing, Nothing, Nothing)
            End If
            Ins2Log("Converter.Insert2TIS_GE_LEGEND_DATI", "End procedure")
            Return True
        Catch ex As System.Exception
            Ins2Log("Converter.Insert2TIS_GE_LEGEND_DATI", String.Concat("============== EXEPTION  ==============", ex.Message, vbCr, ex.StackTrace.ToString))
            Return False
        End Try
    End Function

End Class
