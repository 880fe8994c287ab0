' Turns the converter's in-memory plant, panel and device dictionaries into two outputs: an XML
' file and a filled working copy of the project Access database. WriteXML writes lcDicPlant, then
' each panel dictionary, then each device dictionary, as one element per key. Write2DB copies the
' template database into the temp folder and empties its tables. It then runs a fixed chain of
' load, insert and evaluation steps, and stops at the first one that reports failure. The steps
' pass data through class fields: Insert2TIS_CONFIG_PROJECT sets lcEarthingSystem, which picks the
' cabin step, and Write2DB sets lcID_CABIN and lcCurrent_ID_BLOCCO before
' Insert2TIS_WH_LEGEND_DATI walks the cabin's block chain.
Imports System.IO
Imports System.Xml
Imports System.Math
Partial Public Class Converter

#Region "Read obataine form Tis5.instl"
    ''' <summary>
    ''' Reads no bytes: it only moves the caller's read cursor IndexB 8 bytes forward, so a measure
    ''' record is skipped whatever Version is. For example, IndexB 120 comes back as 128. BF is
    ''' never indexed here, so the True result does not mean 8 bytes were actually there.
    ''' </summary>
    Private Function ReadMesure(ByVal BF() As Byte, ByRef IndexB As Integer, ByVal Version As Integer) _
                         As Boolean
        Try
            Ins2Log("Converter.ReadMesure", "Start procedure")

            IndexB = IndexB + 8

            Ins2Log("Converter.ReadMesure", "End procedure")
            Return True
        Catch ex As Exception
            ' Any exception is logged with its stack trace and turned into False, so callers see
            ' failure only through the return value.
            Ins2Log("Converter.ReadMesure", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False
        End Try
    End Function
#End Region


    ''' <summary>
    ''' Builds a fresh XML document with a Tis51 root holding one Impianto element, then one Quadro
    ''' element per panel and one Interruttore element per device. Each key of the matching
    ''' dictionary becomes a child element whose text is the value's ToString. Dictionary keys are
    ''' used directly as element names, so CreateElement throws on a key that is not a valid XML
    ''' name. That exception, like any other here, makes the function return False without logging.
    ''' </summary>
    Private Function WriteXML(ByVal FileXML As String) As Boolean
        Try
            ' An old file is removed before any XML is built, so a failure later in this method
            ' leaves no file at that path, not a stale one.
            If File.Exists(FileXML) Then File.Delete(FileXML)
            RaiseEvent Operation_InAction(enOperation.MakeXML, enSubOperation.MakeXMLData)

            Dim xmlDoc As XmlDocument = New XmlDocument()
            xmlDoc.LoadXml("<?xml version=""1.0"" encoding=""UTF-8"" ?><Tis51></Tis51>")
            Dim rootNode As XmlNode = xmlDoc.DocumentElement

            '------------------------ Solo le prime chiavi "Impianto" è una voce "di base"
            Dim NodoRootPlant As XmlNode
            Dim nodo As XmlNode
            Dim Key_Value As KeyValuePair(Of String, Object)
            NodoRootPlant = xmlDoc.CreateElement("Impianto")
            rootNode.AppendChild(NodoRootPlant)
            If lcDicPlant.Count > 0 Then
                For Each Key_Value In lcDicPlant
                    nodo = xmlDoc.CreateElement(Key_Value.Key)
                    ' A Nothing value makes ToString throw, which ends the whole export with
                    ' False.
                    nodo.InnerText = Key_Value.Value.ToString
                    NodoRootPlant.AppendChild(nodo)
                Next
            End If
            '----------------------------------------------------------------
            'write dic data PANEL
            For i As Long = 0 To lcDicPanels.GetUpperBound(0)
                NodoRootPlant = xmlDoc.CreateElement("Quadro")
                rootNode.AppendChild(NodoRootPlant)
                nodo = xmlDoc.CreateElement("Id")
                ' Ids are 1-based positions in the array: index 0 is written as Id 1. The same
                ' numbering is used for devices below.
                nodo.InnerText = i + 1
                NodoRootPlant.AppendChild(nodo)
                'write dic data PANEL
                If lcDicPanels(i).Count > 0 Then
                    For Each Key_Value In lcDicPanels(i)
                        nodo = xmlDoc.CreateElement(Key_Value.Key)
                        nodo.InnerText = Key_Value.Value.ToString
                        NodoRootPlant.AppendChild(nodo)
                    Next
                End If
            Next
            '--------------------------------------------------------------
            'write dic device
            For i As Long = 0 To lcDicDevices.GetUpperBound(0)
                NodoRootPlant = xmlDoc.CreateElement("Interruttore")
                rootNode.AppendChild(NodoRootPlant)
                nodo = xmlDoc.CreateElement("Id")
                nodo.InnerText = i + 1
                NodoRootPlant.AppendChild(nodo)
                If lcDicDevices(i).Count > 0 Then
                    For Each Key_Value In lcDicDevices(i)
                        nodo = xmlDoc.CreateElement(Key_Value.Key)
                        nodo.InnerText = Key_Value.Value.ToString
                        NodoRootPlant.AppendChild(nodo)
                    Next
                End If
            Next
            '-------------------------------------------------------------------------
            xmlDoc.Save(FileXML)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Cuts a fixed-width string at its first null character, for text taken from binary records.
    ''' For example, "AB" &amp; vbNullChar &amp; "CD" gives "AB". A string with no null is returned
    ''' unchanged. InStr is 1-based, which is why Left takes index - 1.
    ''' </summary>
    Private Function CastString(ByVal StringIn As String) As String
        If StringIn = "" Then
            Return StringIn
        Else
            Dim index As Integer
            index = InStr(StringIn, vbNullChar)
            If index > 0 Then
                Return Left(StringIn, index - 1)
            Else
                Return StringIn
            End If
        End If
    End Function


#Region "Loading to DB"
    ''' <summary>
    ''' Runs the whole database export against a working copy of the project template. Each step
    ''' returns a Boolean that is stored in an Integer: True becomes -1 and False becomes 0. That is
    ''' why each check compares with 0 and returns False at the first failed step, leaving later
    ''' steps unrun. The order matters because steps read fields set by earlier ones.
    ''' </summary>
    Private Function Write2DB() As Boolean
        Try
            Ins2Log("Converter.Write2DB", "--------- Start procedure ----------")
            Dim Value As Integer

            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFileInit)
            If Not Directory.Exists(lcPathTemp) Then
                Directory.CreateDirectory(lcPathTemp)
            End If
            ' The working copy always has the same name in lcPathTemp. Deleting it first lets
            ' File.Copy succeed, because Copy without overwrite throws if the target exists.
            lcDBProjectPathWorking = Path.Combine(lcPathTemp, "PRJGalsarel.mdb")
            If File.Exists(lcDBProjectPathWorking) Then File.Delete(lcDBProjectPathWorking)
            File.Copy(lcDBProjectPath, lcDBProjectPathWorking)

            ' Clears the tables of the fresh copy so that rows from the template are not mixed
            ' with the converted project.
            Value = DeleteallDataProjectDB()
            If Value = 0 Then
                Return 0
            End If

            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFileLoadStaticData)
            Value = LoadStaticData()
            If Value = 0 Then
                Return 0
            End If

            'Solo per un breve maneggio nella gestione dei blocchi c'è una procedura di precaricamento
            Value = PreloadDataTable()
            If Value = 0 Then
                Return 0
            End If

            ' Reset before the inserts so the block chain starts from a known value.
            ' Insert2TIS_WH_LEGEND_DATI then loads its real start block from the catalogue.
            lcCurrent_ID_BLOCCO = 0

            ' Read once here and used by the cabin step as the catalogue cabin id. A missing key
            ' throws and ends the export with False.
            lcID_CABIN = lcDicPlant("CabinConfiguration")

            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFilePlantData)
            ' Must run before the earthing-system check below, because it is the step that sets
            ' lcEarthingSystem.
            Value = Insert2TIS_CONFIG_PROJECT()
            If Value = 0 Then
                Return 0
            End If


            Value = Insert2ANA_PROJECT()
            If Value = 0 Then
                Return 0
            End If

            ' Only "TT" and "TN-S" have a cabin step. Any other non-empty value skips the cabin
            ' data and goes straight on to panels.
            If lcEarthingSystem = "" Then
                Return False
            End If
            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFileCabinData)
            Select Case lcEarthingSystem
                Case "TT"
                    Value = Insert2TIS_WH_LEGEND_DATI()
                    If Value = 0 Then
                        Return 0
                    End If
                Case "TN-S"
                    Value = Insert2TIS_TRF_LEGEND_DATI()
                    If Value = 0 Then
                        Return 0
                    End If

            End Select

            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFilePanelData)
            Value = Insert2TIS_CONFIG_PANELS()
            If Value = 0 Then
                Return 0
            End If

            ' Runs after the panels are stored and before the device legend rows are written.
            Value = EvalDevice()
            If Value = 0 Then
                Return 0
            End If

            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFileDeviceData)
            Value = Insert2TIS_PRODUCT_LEGEND_DATI()
            If Value = 0 Then
                Return 0
            End If
            'TIS_GE_LEGEND_DATI
            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFileDeviceData)
            Value = Insert2TIS_GE_LEGEND_DATI()
            If Value = 0 Then
                Return 0
            End If

            ' PreloadDataTable, called earlier, and SaveDataTable frame the insert steps in
            ' between.
            Value = SaveDataTable()
            If Value = 0 Then
                Return 0
            End If

            Value = CorrectData()
            If Value = 0 Then
                Return 0
            End If

            RaiseEvent Operation_InAction(enOperation.ConvertFile, enSubOperation.ConvertFileDeviceData)
            Value = CLeanUpStaticData()
            If Value = 0 Then
                Return 0
            End If


            Ins2Log("Converter.Write2DB", "--------- End procedure ----------")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.Write2DB", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False

        End Try
    End Function


    ''' <summary>
    ''' Empties each project table the converter fills, from the project header through blocks,
    ''' packs, I/O and links, in the working copy. Every adapter gets a connection string pointing
    ''' at lcDBProjectPathWorking, so the template file named by lcDBProjectPath is never changed.
    ''' The first exception stops the remaining deletes and returns False.
    ''' </summary>
    Private Function DeleteallDataProjectDB() As Boolean
        Try
            Ins2Log("Converter.DeleteallDataProjectDB", "Start procedure")
            Dim myconn As String

            ' Jet 4.0 OLE DB provider for an .mdb file. The same string form is rebuilt by each
            ' database step in this class.
            myconn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & lcDBProjectPathWorking

            Dim DS_TIS_CONFIG_PROJECT As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_CONFIG_PROJECTTableAdapter
            DS_TIS_CONFIG_PROJECT.Connection.ConnectionString = myconn
            DS_TIS_CONFIG_PROJECT.DeleteAll()

            Dim DS_ANA_PROJECT As New GartaLia.PRJGalsarelDataSetTableAdapters.ANA_PROJECTTableAdapter
            DS_ANA_PROJECT.Connection.ConnectionString = myconn
            DS_ANA_PROJECT.DeleteAll()

            Dim DS_TIS_WH_LEGEND_DATI As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_WH_LEGEND_DATITableAdapter
            DS_TIS_WH_LEGEND_DATI.Connection.ConnectionString = myconn
            DS_TIS_WH_LEGEND_DATI.DeleteAll()

            Dim DS_TIS_TRF_LEGEND_DATI As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_TRF_LEGEND_DATITableAdapter
            DS_TIS_TRF_LEGEND_DATI.Connection.ConnectionString = myconn
            DS_TIS_TRF_LEGEND_DATI.DeleteAll()

            Dim DS_TIS_CONFIG_PANELS As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_CONFIG_PANELSTableAdapter
            DS_TIS_CONFIG_PANELS.Connection.ConnectionString = myconn
            DS_TIS_CONFIG_PANELS.DeleteAll()


            Dim DS_TIS_PRODUCT_LEGEND_DATI As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_PRODUCT_LEGEND_DATITableAdapter
            DS_TIS_PRODUCT_LEGEND_DATI.Connection.ConnectionString = myconn
            DS_TIS_PRODUCT_LEGEND_DATI.DeleteAll()


            Dim DS_TIS_GROUPLEGEND_DATI As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_GROUPTableAdapter
            DS_TIS_GROUPLEGEND_DATI.Connection.ConnectionString = myconn
            DS_TIS_GROUPLEGEND_DATI.DeleteAll()

            Dim DS_BLOCK As New GartaLia.PRJGalsarelDataSetTableAdapters.ANA_BLOCCOTableAdapter
            DS_BLOCK.Connection.ConnectionString = myconn
            DS_BLOCK.DeleteALL()

            Dim DS_PACK As New GartaLia.PRJGalsarelDataSetTableAdapters.ANA_PACKTableAdapter
            DS_PACK.Connection.ConnectionString = myconn
            DS_PACK.DeleteAll()

            Dim DS_Analitic_IO As New GartaLia.PRJGalsarelDataSetTableAdapters.ANA_IOTableAdapter
            DS_Analitic_IO.Connection.ConnectionString = myconn
            DS_Analitic_IO.DeleteAll()

            Dim DS_Analitic_link As New GartaLia.PRJGalsarelDataSetTableAdapters.ANA_LINKTableAdapter
            DS_Analitic_link.Connection.ConnectionString = myconn
            DS_Analitic_link.DeleteAll()

            'TIS_GE_LEGEND_DATI
            Dim DS_TIS_GE_LEGEND_DATI As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_GE_LEGEND_DATITableAdapter
            DS_TIS_GE_LEGEND_DATI.Connection.ConnectionString = myconn
            DS_TIS_GE_LEGEND_DATI.DeleteAll()
            '------------------------------------------------------------------------------------------


            Ins2Log("Converter.DeleteallDataProjectDB", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.DeleteallDataProjectDB", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False
        End Try
    End Function

    '-------------------------------------------------------- TIS_CONFIG_PROJECT

    Private Function Insert2TIS_CONFIG_PROJECT() As Boolean
        ' Writes the single project header row. Only the earthing system, cabin type, the two
        ' voltages, the plant voltage drop and the fault power come from lcDicPlant; the other
        ' columns get fixed defaults. It also leaves lcEarthingSystem and
        ' lcTIS_CONFIG_PROJECT_Voltage_3F set for later steps.
        Try
            Ins2Log("Converter.Insert2TIS_CONFIG_PROJECT", "Start procedure")
            Dim myconn As String

            myconn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & lcDBProjectPathWorking
            Dim DS_TIS_CONFIG_PROJECT As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_CONFIG_PROJECTTableAdapter
            DS_TIS_CONFIG_PROJECT.Connection.ConnectionString = myconn


            'ID_VERSION
            Dim ID_VERSION As Nullable(Of Integer) = 1
            'ID_INS_TYPE
            Dim ID_INS_TYPE As Nullable(Of Integer) = 1
            'EARTHING_SYSTEM
            Dim EARTHING_SYSTEM As String
            ' The raw plant value goes through ConvertEathingSystem, and the result is kept in a
            ' field because Write2DB uses it to choose between the TT and TN-S cabin steps.
            lcEarthingSystem = ConvertEathingSystem(lcDicPlant("Earthing_System"))
            EARTHING_SYSTEM = lcEarthingSystem


            'ID_CABIN_TYPE
            Dim ID_CABIN_TYPE As Nullable(Of Integer)
            ID_CABIN_TYPE = lcDicPlant("CabinConfiguration")

            'VOLTAGE_3F
            Dim VOLTAGE_3F As Nullable(Of Integer)
            ' CInt rounds to the nearest whole number, so 399.6 is stored as 400. A non-numeric
            ' value throws and the method returns False.
            VOLTAGE_3F = CInt(lcDicPlant("Voltage_3F"))
            lcTIS_CONFIG_PROJECT_Voltage_3F = VOLTAGE_3F
            'VOLTAGE_1F
            Dim VOLTAGE_1F As Nullable(Of Integer)
            VOLTAGE_1F = CInt(lcDicPlant("Voltage_1F"))
            'perdita x cavo
            Dim DROP_VOLTAGE_PLANT As Nullable(Of Single)
            DROP_VOLTAGE_PLANT = CSng(lcDicPlant("DROP_VOLTAGE_PLANT"))

            'DROP_A
            Dim DROP_A As Nullable(Of Double)
            DROP_A = 0

            'External_LOAD
            Dim External_LOAD As Nullable(Of Double)
            External_LOAD = 0

            'Length_TRF_UTIL
            Dim Length_TRF_UTIL As Nullable(Of Single)
            Length_TRF_UTIL = 0
            'Pinstall
            Dim Pinstall As Nullable(Of Single)
            Pinstall = 0
            'Q_TRF_INPUT
            Dim Q_TRF_INPUT As Nullable(Of Single)
            Q_TRF_INPUT = 0

            'Q_LOAD 
            Dim Q_LOAD As Nullable(Of Single)
            Q_LOAD = 0
            'Efficiency_in_use 
            Dim Efficiency_in_use As Nullable(Of Single)
            Efficiency_in_use = 0

            'Cos_fi_load
            Dim Cos_fi_load As Nullable(Of Single)
            Cos_fi_load = 0

            'Short_trf
            Dim Short_trf As Nullable(Of Single)
            Short_trf = 0

            'Q_Short_trf_input
            Dim Q_Short_trf_input As Nullable(Of Single)
            Q_Short_trf_input = 0
            'Short_trf_input
            Dim Short_trf_input As Nullable(Of Single)
            Short_trf_input = 0
            'Short_ins
            Dim Short_ins As Nullable(Of Single)
            Short_ins = 0

            'Imax_SPECIAL_LINE
            Dim Imax_SPECIAL_LINE As Nullable(Of Single)
            Imax_SPECIAL_LINE = 0
            'length_SPECIAL_LINE
            Dim length_SPECIAL_LINE As Nullable(Of Single)
            length_SPECIAL_LINE = 0
            'Psc_SPECIAL_LINE
            Dim Psc_SPECIAL_LINE As Nullable(Of Single)
            Psc_SPECIAL_LINE = 0

            'NAME_SF_PROTECTION
            Dim NAME_SF_PROTECTION As String
            NAME_SF_PROTECTION = "CDTIB"

            'PSC_SC_FAULTcc
            Dim PSC_SC_FAULTcc As Nullable(Of Single)
            ' Acc is scaled by 1000 and rounded to a whole number by CLng before being stored as a
            ' Single. For example, Acc 6 gives 6000 and Acc 4.5 gives 4500.
            PSC_SC_FAULTcc = CLng(lcDicPlant("Acc") * 1000)

            'Q_CAPACITOR 
            Dim Q_CAPACITOR As Nullable(Of Single)
            Q_CAPACITOR = 0
            'L_CAPACITOR 
            Dim L_CAPACITOR As Nullable(Of Single)
            L_CAPACITOR = 0
            'Nameplate_kVAr_capacitor 
            Dim Nameplate_kVAr_capacitor As Nullable(Of Single)
            Nameplate_kVAr_capacitor = 0
            'LOSSES_CAPACITOR
            Dim LOSSES_CAPACITOR As Nullable(Of Single)
            LOSSES_CAPACITOR = 0
            'VOLTAGE_CAPACITOR
            Dim VOLTAGE_CAPACITOR As Nullable(Of Single)
            VOLTAGE_CAPACITOR = 0
            'Nameplate_kVAr_motor
            Dim Nameplate_kVAr_motor As Nullable(Of Single)
            Nameplate_kVAr_motor = 0
            'HARMONIC_FILTER
            Dim HARMONIC_FILTER As Boolean
            HARMONIC_FILTER = False

            'Pmotori
            Dim Pmotori As Nullable(Of Single)
            Pmotori = 0
            'pQmotori 
            Dim pQmotori As Nullable(Of Single)
            pQmotori = 0

            ' Motor values are worked out only for TT plants. A zero return aborts the header
            ' insert. After success HARMONIC_FILTER is set to False, so the row is written with
            ' False whatever the call did with that variable.
            If EARTHING_SYSTEM = "TT" Then
                Dim RetValue As Integer
                RetValue = ConvertionPMotori(HARMONIC_FILTER, Pmotori, pQmotori)
                If RetValue = 0 Then
                    Return False
                Else
                    HARMONIC_FILTER = False
                End If
            End If
            'IS_VISIBLE 
            Dim IS_VISIBLE As Boolean
            IS_VISIBLE = False
            'SELECTED 
            Dim SELECTED As Boolean
            SELECTED = False
            'ID_CAV_TYPE
            Dim ID_CAV_TYPE As Nullable(Of Integer)
            ID_CAV_TYPE = 1
            'ID_MEASURE
            Dim ID_MEASURE As String
            ID_MEASURE = ""

            ' The argument order must match the adapter's generated Insert signature column for
            ' column. A change in the dataset's column list means this call must be changed with
            ' it.
            DS_TIS_CONFIG_PROJECT.Insert(ID_VERSION, ID_INS_TYPE, EARTHING_SYSTEM, ID_CABIN_TYPE, VOLTAGE_3F, VOLTAGE_1F, DROP_VOLTAGE_PLANT, DROP_A, External_LOAD, Length_TRF_UTIL, Pinstall, Q_TRF_INPUT, Q_LOAD, Efficiency_in_use, Cos_fi_load, Short_trf, Q_Short_trf_input, Short_trf_input, Short_ins, Imax_SPECIAL_LINE, length_SPECIAL_LINE, Psc_SPECIAL_LINE, NAME_SF_PROTECTION, PSC_SC_FAULTcc, Q_CAPACITOR, L_CAPACITOR, Nameplate_kVAr_capacitor, LOSSES_CAPACITOR, VOLTAGE_CAPACITOR, Nameplate_kVAr_motor, HARMONIC_FILTER, Pmotori, pQmotori, IS_VISIBLE, SELECTED, ID_CAV_TYPE, ID_MEASURE)

            Ins2Log("Converter.Insert2TIS_CONFIG_PROJECT", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.Insert2TIS_CONFIG_PROJECT", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False
        End Try
    End Function
    '--------------------------------------------------------------------------------


    Private Function Insert2ANA_PROJECT() As Boolean
        ' Writes the single project description row: the name, drawing, author and two company
        ' names from lcDicPlant, the current date and time, and fixed display flags.
        Try
            Ins2Log("Converter.Insert2ANA_PROJECT", "Start procedure")
            Dim myconn As String

            myconn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & lcDBProjectPathWorking
            Dim DS_ANA_PROJECT As New GartaLia.PRJGalsarelDataSetTableAdapters.ANA_PROJECTTableAdapter
            DS_ANA_PROJECT.Connection.ConnectionString = myconn


            Dim FLG_PRIMARY As Boolean = True
            ' A missing key in lcDicPlant throws KeyNotFoundException here, and the method returns
            ' False before any insert.
            Dim NOME As String = lcDicPlant("Progetto")
            Dim FLG_GROUND_SYS As Boolean = True
            Dim LOCATION As String = ""
            Dim CODE As String = ""
            Dim COMMESSA As String = ""
            Dim FLG_01 As Boolean = True
            Dim DISEGNO As String = lcDicPlant("Disegno")
            Dim DT5 As Boolean = True
            Dim DATA As Nullable(Of Date) = Now
            Dim FLG_02 As Boolean = True
            Dim ESECUTORE As String = lcDicPlant("Esecutore")
            Dim FLG_03 As Boolean = False
            Dim FLG_04 As Boolean = True
            Dim TOT5001 As String = lcDicPlant("Nome_Azienda")
            Dim FLG_05 As Boolean = True
            Dim TOT5002 As String = lcDicPlant("Nome_Azienda2")
            Dim FLG_06 As Boolean = False

            Dim LOGO_FILE() As Byte
            ' The logo is looked up next to the running application. If the file is absent,
            ' LOGO_FILE stays Nothing and the row is inserted without logo bytes.
            Dim LOGO As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "logobt.wmf")
            If File.Exists(LOGO) Then
                LOGO_FILE = File.ReadAllBytes(LOGO)
            End If


            Dim FLG_07 As Boolean = True
            Dim FLG_08 As Boolean = False
            Dim FLG_09 As Boolean = True
            Dim FLG_10 As Boolean = True
            Dim FLG_11 As Boolean = True
            Dim LUN As Boolean = True
            Dim XMIN As Boolean = True
            Dim XMAX As Boolean = True
            Dim FLG_FDQ As Boolean = False
            Dim RECTANGLE As Nullable(Of Integer) = 100

            DS_ANA_PROJECT.Insert(FLG_PRIMARY, NOME, FLG_GROUND_SYS, LOCATION, CODE, COMMESSA, FLG_01, DISEGNO, DT5, DATA, FLG_02, ESECUTORE, FLG_03, FLG_04, TOT5001, FLG_05, TOT5002, FLG_06, LOGO_FILE, FLG_07, FLG_08, FLG_09, FLG_10, FLG_11, LUN, XMIN, XMAX, FLG_FDQ, RECTANGLE)

            Ins2Log("Converter.Insert2ANA_PROJECT", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.Insert2ANA_PROJECT", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False
        End Try
    End Function
    '-------------------------------------------------------- TIS_WH_LEGEND_DATI

    Private Function Insert2TIS_WH_LEGEND_DATI() As Boolean

        ' Builds the TT cabin. It reads the cabin's line count, transformer count and first block
        ' from the catalogue database, then follows the block chain through InsertBLock. For each
        ' block it writes a WH legend row or stamps block data into a device dictionary, depending
        ' on the block type.
        Try
            Ins2Log("Converter.Insert2TIS_WH_LEGEND_DATI", "Start procedure")


            Dim connectioStr As String
            ' This query runs against the catalogue database, not the working project copy, so
            ' connectioStr is pointed at the project file again before the legend insert.
            connectioStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & lcDBCataloguePath

            Dim DS_ANA_CABIN_TT As New GartaLia.GalsaRelDataSetTableAdapters.ANA_CABIN_TTTableAdapter
            DS_ANA_CABIN_TT.Connection.ConnectionString = connectioStr
            Dim ANA_CABIN_TTTable As New GalsaRelDataSet.ANA_CABIN_TTDataTable
            Dim ReturnValue As Integer
            ' FillByID_CABIN returns the number of rows loaded. Zero raises an exception, which
            ' the Catch below logs and turns into False.
            ReturnValue = DS_ANA_CABIN_TT.FillByID_CABIN(ANA_CABIN_TTTable, lcID_CABIN)
            If ReturnValue = 0 Then
                Throw New Exception("Cabin not found ID_CABIN:" & lcID_CABIN)
            End If
            If ANA_CABIN_TTTable.Rows.Count > 0 Then
                ' If several rows match, the last one's values win. All three fields are
                ' overwritten each time.
                For Each row As DataRow In ANA_CABIN_TTTable.Rows
                    lcN_LINES = row("N_LINES")
                    lcTRASFO = row("N_TRASFO")
                    lcCurrent_ID_BLOCCO = row("ID_BLOCCO_START")
                Next
            Else
                Return False
            End If

            Dim Block_Type As String = ""
            Dim currID_BLOCCO As Integer
            Dim currBLOCK_Z As Integer
            Dim currBLOCK_MF As Integer
            Dim currBLOCK_L As Single
            Dim N_LINES_counter As Integer = 1
            Dim TRF_counter As Integer = 0
            Dim NextBLOCK_ID As Integer = 0
            Dim Dummy_counter As Integer = 0

            ' Do...Loop Until runs its body at least once, so the start block is always processed
            ' before NextBLOCK_ID is tested.
            Do

                ' Walks the cabin's block chain, starting at the catalogue's ID_BLOCCO_START. Each
                ' pass handles the block in lcCurrent_ID_BLOCCO and moves on to NextBLOCK_ID. The
                ' loop ends when NextBLOCK_ID comes back 0, so after this method
                ' lcCurrent_ID_BLOCCO is left at 0. currID_BLOCCO still holds the project id of the
                ' block before, which the new block hangs from.
                ReturnValue = InsertBLock(lcCurrent_ID_BLOCCO, lcCurrent_ID_BLOCCO, 1, 0, 0, currID_BLOCCO, N_LINES_counter, currID_BLOCCO, currBLOCK_Z, currBLOCK_MF, currBLOCK_L, Block_Type, NextBLOCK_ID, 0)
                If ReturnValue = 0 Then
                    Return False
                End If
                ' The comparison is done on the upper-cased type, so case in the catalogue does
                ' not matter. Block types other than these two are still inserted by InsertBLock
                ' but get no extra handling here.
                Select Case Block_Type.ToUpper
                    Case "WH_TT"
                        Dim DS_TIS_WH_LEGEND_DATI As New GartaLia.PRJGalsarelDataSetTableAdapters.TIS_WH_LEGEND_DATITableAdapter
                        connectioStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & lcDBProjectPathWorking
                        DS_TIS_WH_LEGEND_DATI.Connection.ConnectionString = connectioStr
                        Dim ID_BLOCCO As Nullable(Of Integer) = lcCurrent_ID_BLOCCO
                        Dim SECTION As String = ""
                        ' The fault currents come from plant data, not from the block. Every WH_TT
                        ' block in the chain therefore gets the same values.
                        Dim ICC3F As Nullable(Of Single) = CSng(lcDicPlant("Icc3F"))
                        Dim ICCFN As Nullable(Of Single) = CSng(lcDicPlant("IccFN"))
                        ' Phase-to-neutral fault current is floored at 1.5. For example, 0.8 is
                        ' stored as 1.5, while 2.0 stays 2.0.
                        If ICCFN < 1.5 Then
                            ICCFN = 1.5
                        End If
                        Dim N_TRF As Nullable(Of Integer) = 0

                        DS_TIS_WH_LEGEND_DATI.Insert(ID_BLOCCO, SECTION, ICC3F, ICCFN, N_TRF)

                    Case "OUT_CAB_TT"
                        ' Counts outgoing-cabin blocks only, apart from N_LINES_counter, which
                        ' counts every block.
                        Dummy_counter = Dummy_counter + 1
                        Dim rowD As Dictionary(Of String, Object) = Nothing
                        ' Array.Find returns the first device dictionary accepted by Find_PADRE_0,
                        ' or Nothing. With no match the cabin is left unfinished and the method
                        ' returns False.
                        rowD = Array.Find(lcDicDevices, AddressOf Find_PADRE_0)
                        If rowD Is Nothing Then
                            Return False
                        End If
                        ' The block's id and its Z, MF, L and type values are written into that
                        ' device's dictionary, so steps that read lcDicDevices later see them.
                        rowD("ID_BLOCCO") = lcCurrent_ID_BLOCCO
                        rowD("BLOCK_Z") = currBLOCK_Z
                        rowD("BLOCK_MF") = currBLOCK_MF
                        rowD("BLOCK_L") = currBLOCK_L
                        rowD("Block_Type") = Block_Type

                        ' Keeps a running maximum of MF in slot 1. For example, blocks with MF 3,
                        ' 5 and 4 leave 5.
                        If lcPanelMax_MF(1) < currBLOCK_MF Then
                            lcPanelMax_MF(1) = currBLOCK_MF
                        End If

                        ' Only the first lcN_LINES outgoing blocks get N_TRF = 0 and advance
                        ' TRF_counter. With lcN_LINES = 2, a third OUT_CAB_TT block leaves N_TRF
                        ' as it was.
                        If Dummy_counter <= lcN_LINES Then
                            TRF_counter = TRF_counter + 1
                            rowD("N_TRF") = 0
                        End If

                End Select
                N_LINES_counter = N_LINES_counter + 1
                ' Moves to the block InsertBLock reported as next. A zero there is the end of the
                ' chain and also ends the loop.
                lcCurrent_ID_BLOCCO = NextBLOCK_ID
            Loop Until NextBLOCK_ID = 0

            Ins2Log("Converter.Insert2TIS_WH_LEGEND_DATI", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.Insert2TIS_WH_LEGEND_DATI", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False
        End Try

    End Function
#End Region

End Class
