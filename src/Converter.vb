' Reads a binary TIS file into in-memory dictionaries for the plant, its panels and its devices.
' Depending on the entry point, it then writes that data to a project database that is zipped to
' the output path, to an XML file, or to both. ConvertFile and ConvertFile2XMl both funnel into
' ActConvertFile, which parses in a fixed order (header, version, plant, panels, devices) and then
' runs the output steps. Parsed data, warning lists and paths live in class fields shared across
' calls, so set the path properties before converting, and read BlindoNotFound, ItemNotFound and
' WarningType only after a conversion.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data
Imports System.Text
Imports CrcParams = dz.Krypt.Serial.CrcGenerator.Params
Imports dz.Krypt.Serial
Imports System.Text.RegularExpressions

<ComClass(Converter.ClassId, Converter.InterfaceId, Converter.EventsId)>
Partial Public Class Converter

#Region "COM GUIDs"
    ''' <summary>
    ''' Fixed GUIDs handed to ComClass give COM clients a stable class, interface and events
    ''' identity; changing them breaks existing registrations.
    ''' </summary>
    Public Const ClassId As String = "1C09E5DF-52DD-4CB3-BD1A-DF665B054B5C"
    Public Const InterfaceId As String = "ADAD879D-597B-4968-83DA-FCD6AE9AF22A"
    Public Const EventsId As String = "BEDB2E8D-7DA5-41C6-8427-A49891025BCC"
#End Region

    'A creatable COM class must have a Public Sub New() with no parameters
    Public Sub New()
        MyBase.New()
    End Sub

#Region "Global Variables dic"

    ''' <summary>
    ''' Plant-level values from ReadPlant, plus the panel count stored under "NumQuadri"; recreated
    ''' on every ActConvertFile run that passes the version check.
    ''' </summary>
    Dim lcDicPlant As Dictionary(Of String, Object)               'ok Contents of VARS excluding panels
    Dim lcDicPanels() As Dictionary(Of String, Object)                      'ok Contents of VARS for panels
    ''' <summary>
    ''' Sized one larger than the panel count and indexed from 1, e.g. three panels give indices
    ''' 0..3 with slots 1..3 set to -1 by ActConvertFile.
    ''' </summary>
    Dim lcPanelMax_MF() As Integer                      'ok
    Dim lcPanelNInt() As Integer
    Dim lcDicDevices() As Dictionary(Of String, Object)                     'ok Contents of VARS for devices
    ''' <summary>
    ''' One entry per panel; ActConvertFile gives each entry a fresh Group list before passing it to
    ''' ReadCabinet.
    ''' </summary>
    Dim lcGroupDisabled() As GroupDisables

#End Region


    ''' <summary>
    ''' Counts the devices read so far; it is also passed to ReadDevice as the 1-based number of the
    ''' device being read.
    ''' </summary>
    Dim lcNDevice As Integer
    Dim lcNPanel As Integer
    Dim lcLogging As Boolean = False
    Dim lcDevice2Find As Integer
    Dim lcPathLogging As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' All database and temp paths default to the application folder and can be replaced through
    ''' the matching properties before a conversion.
    ''' </summary>
    Dim lcDBProjectPath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "PRJGalsarel.mdb")
    Dim lcDBCataloguePath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "GalsaRel.mdb")
    Dim lcDBOptionPath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "galsarelopt.mdb")
    Dim lcDBUserPath As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "TisDBUTE.mdb")
    Dim lcPathTemp As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "temp")                 'temp file folder
    ''' <summary>
    ''' Source file that ConvertFile zips into the requested project file after a conversion that
    ''' produced no error.
    ''' </summary>
    Dim lcDBProjectPathWorking As String 'temp work path prj
    ''' <summary>
    ''' Reset to 0 at the start of each ActConvertFile run; a value above 1 at the end turns the
    ''' result into WarningGeDeleted.
    ''' </summary>
    Dim lcWarningGeDeleted As Integer
    ''' <summary>
    ''' When set, ActConvertFile also writes XML next to the project output whenever no XML path was
    ''' given.
    ''' </summary>
    Dim lcForcedMakeXML As Boolean = False

    'Property for warning and Items not converted/exist
    Dim lcWarningBlindo As New List(Of Integer)

    'property
    Public Property Logging() As Boolean
        Get
            Return lcLogging
        End Get
        Set(ByVal value As Boolean)
            lcLogging = value
        End Set
    End Property

    Public Property PathLogging() As String
        Get
            Return lcPathLogging
        End Get
        Set(ByVal value As String)
            lcPathLogging = value
        End Set
    End Property

    Public Property DBPrjPath() As String
        Get
            Return lcDBProjectPath
        End Get
        Set(ByVal value As String)
            lcDBProjectPath = value
        End Set
    End Property


    Public Property DBOptionPath() As String
        Get
            Return lcDBOptionPath
        End Get
        Set(ByVal value As String)
            lcDBOptionPath = value
        End Set
    End Property

    Public Property DBUserPath() As String
        Get
            Return lcDBUserPath
        End Get
        Set(ByVal value As String)
            lcDBUserPath = value
        End Set
    End Property


    Public Property DBCataloguePath() As String
        Get
            Return lcDBCataloguePath
        End Get
        Set(ByVal value As String)
            lcDBCataloguePath = value
        End Set
    End Property

    Public Property PathTemp() As String
        Get
            Return lcPathTemp
        End Get
        Set(ByVal value As String)
            lcPathTemp = value
        End Set
    End Property

    Public Property ForcedMakeXML() As Boolean
        Get
            Return lcForcedMakeXML
        End Get
        Set(ByVal value As Boolean)
            lcForcedMakeXML = value
        End Set
    End Property

    ''' <summary>
    ''' Joins the warning integers with commas, e.g. 3 and 7 give "3,7"; an empty list gives an
    ''' empty string.
    ''' </summary>
    ReadOnly Property BlindoNotFound() As String
        Get
            Dim rData As String
            Dim ElemInError As Integer
            If lcWarningBlindo.Count = 0 Then
                Return ""
            Else
                rData = ""
                For Each ElemInError In lcWarningBlindo
                    If rData = "" Then
                        rData &= ElemInError
                    Else
                        rData &= ("," & ElemInError)
                    End If
                Next
                Return rData
            End If
        End Get
    End Property

    ''' <summary>
    ''' Joins the names of items not converted, one per line; returns an empty string when the list
    ''' is Nothing or empty.
    ''' </summary>
    ReadOnly Property ItemNotFound() As String
        Get
            Dim rData As String
            Dim ElemInError As String
            If lcItemNotConverted Is Nothing OrElse lcItemNotConverted.Count = 0 Then
                Return ""
            Else
                rData = ""
                For Each ElemInError In lcItemNotConverted
                    If rData = "" Then
                        rData &= ElemInError
                    Else
                        rData &= (ControlChars.NewLine & ElemInError)
                    End If
                Next
                Return rData
            End If
        End Get
    End Property

    ''' <summary>
    ''' Flags are combined with Or. ConvertFile sets them only after a successful zip; otherwise the
    ''' value from an earlier run stays.
    ''' </summary>
    Dim lcWarningType As enWarningType
    ReadOnly Property WarningType() As enWarningType
        Get
            Return lcWarningType
        End Get
    End Property

#Region "statemachine"

#Region "Sizing"
    ''' <summary>
    ''' Byte widths of binary int, short and double fields; 4 * 2 gives the 8 bytes of a double.
    ''' </summary>
    Const lccIntSize As Integer = 4
    Const lccShortSize As Integer = 2
    Const lccDoubleSize As Integer = 4 * 2
#End Region
    Dim lcTIS_CONFIG_PROJECT_Voltage_3F As Nullable(Of Integer)


#End Region

    ''' <summary>
    ''' Created fresh by ConvertFile. A non-empty list after an otherwise clean conversion yields
    ''' NoErrorWithWarning with the ItemNotFound flag.
    ''' </summary>
    Dim lcItemNotConverted As List(Of String)

#Region "Dbcatalogue definitive"

#Region "Dbcatalogue original"
    Private lcANA_BLOCCO_SRC_TableAdapter As GalsaRelDataSetTableAdapters.ANA_BLOCCOTableAdapter
    Private lcdtANA_BLOCCO_SRC As System.Data.DataTable

    Private lcANA_PACK_SRC_TableAdapter As GalsaRelDataSetTableAdapters.ANA_PACKTableAdapter
    Private lcdtANA_PACK_SRC As System.Data.DataTable

    Private lcANA_IO_SRC_TableAdapter As GalsaRelDataSetTableAdapters.ANA_IOTableAdapter
    Private lcdtANA_IO_SRC As System.Data.DataTable

    Private lcANA_TIS_SEARCH_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_SEARCHTableAdapter
    Private lcdtANA_TIS_SEARCH_SRC As System.Data.DataTable

    Private lcANA_TIS_SEARCH_LIGHT_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_Search_LightTableAdapter
    Private lcdtANA_TIS_SEARCH_LIGHT_SRC As System.Data.DataTable

    Private lcANA_TIS_Technical_Dati_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_Technical_DatiTableAdapter
    Private lcdtANA_TIS_Technical_Dati_SRC As System.Data.DataTable

    Private lcTIS_CABLES_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_CABLESTableAdapter
    Private lcdtTIS_CABLES_SRC As System.Data.DataTable

    Private lcTIS_K_Temp_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_K_TempTableAdapter
    Private lcdtTIS_K_Temp_SRC As System.Data.DataTable

    Private lcTIS_KEY_GROUP_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_KEY_GROUPTableAdapter
    Private lcdtTIS_KEY_GROUP_SRC As System.Data.DataTable
    Private lcTIS_Adjusting_Magnetic_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_Adjusting_MagneticTableAdapter
    Private lcdtTIS_Adjusting_Magnetic_SRC As System.Data.DataTable

    Private lcTIS_Technical_Dati_PI_SRC_TableAdapter As GalsaRelDataSetTableAdapters.TIS_Technical_Dati_PITableAdapter
    Private lcdtTIS_Technical_Dati_PI_SRC As System.Data.DataTable

    'TIS_BLOCCHI_AUSILIARI
    Private lcTIS_BLOCCHI_AUSILIARITableAdapter As GalsaRelDataSetTableAdapters.TIS_BLOCCHI_AUSILIARITableAdapter
    Private lcdtTIS_BLOCCHI_AUSILIARI_SRC As System.Data.DataTable

    Private lcTIS_BLINDO_ZUCCHINITableAdapter As GalsaRelDataSetTableAdapters.TIS_BLINDO_ZUCCHINITableAdapter
    Private lcdtTIS_BLINDO_ZUCCHINI_SRC As System.Data.DataTable

    Private lcTabellacorrispondenze_51_70TableAdapter As GalsaRelDataSetTableAdapters.Tabellacorrispondenze_51_70TableAdapter
    Private lcdtTabellacorrispondenze_51_70_SRC As System.Data.DataTable


#End Region

#Region "Dbsrv"

#End Region


#Region "DbUser"

    'User
    Private lcDATI_GE_TableAdapter As galsareloptDataSetTableAdapters.DATI_GETableAdapter
    Private lcdtDATI_GE_SRC As System.Data.DataTable

    'User
    Private lcANA_TIS_SEARCH_USER_SRC_TableAdapter As TisDBUTEDataSetTableAdapters.TIS_Search_UtenteTableAdapter
    Private lcdtANA_TIS_SEARCH_USER_SRC As System.Data.DataTable

#End Region


#Region "projdb original"

    Dim lcANA_BLOCCODataTable As PRJGalsarelDataSet.ANA_BLOCCODataTable
    Dim lcANA_PACKDataTable As PRJGalsarelDataSet.ANA_PACKDataTable
    Dim lcANA_IODataTable As PRJGalsarelDataSet.ANA_IODataTable
    Dim lcANA_LINKDataTable As PRJGalsarelDataSet.ANA_LINKDataTable
    Dim lcTIS_PRODUCT_LEGEND_DATIDataTable As PRJGalsarelDataSet.TIS_PRODUCT_LEGEND_DATIDataTable
    Dim lcTIS_GROUPDataTable As PRJGalsarelDataSet.TIS_GROUPDataTable
    Dim lcMODALITA_ACCESSORIDataTable As PRJGalsarelDataSet.MODALITA_ACCESSORIDataTable
#End Region

    Dim lcEarthingSystem As String
    Dim lcID_CABIN As Integer
    Dim lcN_LINES As Integer
    Dim lcTRASFO As Integer

    Dim lcCurrent_ID_BLOCCO As Integer
    Dim lcCurrent_ID_LINK As Integer

    Dim lcID_BLOCCO_GE As Integer = -1

#End Region

#Region "Event"

    ''' <summary>
    ''' Operation_InAction is raised by ActConvertFile at the start of the plant, panel and device
    ''' phases.
    ''' </summary>
    Public Event Operation_InAction As Operation_InActionEventHandler
    Public Event ImportDevice As ImportDeviceEventHandler
#End Region

#Region "Enuum"

    Dim lcCurrentOperation As enOperation
    Dim lcCurrentSuboperation As enSubOperation

#End Region

    ''' <summary>
    ''' Parses TisFile and writes XMLFile without any project database or zip. lcItemNotConverted is
    ''' not reset here, so ItemNotFound can still show an earlier ConvertFile run.
    ''' </summary>
    Public Function ConvertFile2XMl(ByVal TisFile As String, ByVal XMLFile As String) As ResultConvert
        Ins2Log("Converter.ConvertFile2XMl", "============== Start procedure ==============")
        Return ActConvertFile(TisFile, "", XMLFile)
    End Function

    ''' <summary>
    ''' Runs the parse-and-database conversion, zips the working project database into FilePrjOut
    ''' and maps the outcome to a single result.
    ''' </summary>
    Public Function ConvertFile(ByVal TisFileIn As String, ByVal FilePrjOut As String) As ResultConvert
        Ins2Log("Converter.ConvertFile", "============== Start procedure ==============")
        lcItemNotConverted = New List(Of String)
        Dim rResult As ResultConvert
        Dim ConvResult As ResultConvert = ActConvertFile(TisFileIn, FilePrjOut, "")
        Dim ZipOk As Integer
        ' Only a clean run or one of the two warning results goes on to zipping; every other
        ' result is returned unchanged.
        Select Case ConvResult
            Case ResultConvert.NoError, ResultConvert.WarningGeDeleted, ResultConvert.WarningBlindoNotFound
                ZipOk = CInt(ZipFIle(lcDBProjectPathWorking, FilePrjOut))
                ' A zero from ZipFIle means the archive failed, and that overrides any warning.
                If ZipOk = 0 Then
                    rResult = ResultConvert.ErrorMakeZip
                Else
                    lcWarningType = enWarningType.NoWarning
                    ' Only one warning is reported per run. ActConvertFile reports GeDeleted ahead
                    ' of Blindo, and ItemNotFound is checked only when neither applied, so a run
                    ' with both deleted GE entries and unconverted items reports only GeDeleted.
                    Select Case ConvResult
                        Case ResultConvert.WarningGeDeleted
                            lcWarningType = lcWarningType Or enWarningType.GeDeleted
                            rResult = ResultConvert.NoErrorWithWarning
                        Case ResultConvert.WarningBlindoNotFound
                            lcWarningType = lcWarningType Or enWarningType.BlindoNotFound
                            rResult = ResultConvert.NoErrorWithWarning
                        Case Else
                            If lcItemNotConverted.Count > 0 Then
                                lcWarningType = lcWarningType Or enWarningType.ItemNotFound
                                rResult = ResultConvert.NoErrorWithWarning
                            Else
                                rResult = ResultConvert.NoError
                            End If
                    End Select
                End If
            Case Else
                rResult = ConvResult
        End Select
        Return rResult
    End Function

    ''' <summary>
    ''' Shared worker for both entry points. An empty FilePrjOut skips the database steps, and an
    ''' empty XMLFile skips XML unless ForcedMakeXML is set. Any exception is logged and returned as
    ''' ErrorGeneric.
    ''' </summary>
    Private Function ActConvertFile(ByVal TisFile As String, ByVal FilePrjOut As String, ByVal XMLFile As String) As ResultConvert
        Dim FileData() As Byte
        Dim Pos As Integer
        Dim i As Integer
        Dim Version As Integer
        Dim ItemCount As Object
        Dim ShortValue As Short
        Dim Header As String
        Dim rVal As Integer
        Dim FileVersion As Integer
        Try
            Ins2Log("Converter.ActConvertFile", "Start procedure")
            lcWarningGeDeleted = 0
            RaiseEvent Operation_InAction(enOperation.ImportFile, enSubOperation.ImportFilePlant)
            FileData = File.ReadAllBytes(TisFile)
            Pos = 0
            ' The file starts with a 32-byte ASCII header followed by the Int32 version at offset
            ' 32, so parsing continues at byte 36.
            Header = Encoding.ASCII.GetString(FileData, 0, 32)
            Pos += 32
            Version = BitConverter.ToInt32(FileData, Pos)
            Pos += 4
            FileVersion = Version
            ' Files with a version below &H510000 are rejected before any data is parsed, which
            ' leaves the previous run's dictionaries in place.
            If FileVersion < &H510000 Then
                Return ResultConvert.ErrorVersionFileNotSupported
            End If

            'plant
            lcDicPlant = New Dictionary(Of String, Object)
            ' ReadPlant continues from Pos, and the panel count below is read wherever Pos is
            ' left. Plant, panels and devices must therefore be consumed in exactly this order.
            rVal = CInt(ReadPlant(FileData, Pos, FileVersion))
            If rVal = 0 Then
                Return ResultConvert.ErrorPlantData
            End If

            'panels
            RaiseEvent Operation_InAction(enOperation.ImportFile, enSubOperation.ImportFilePanel)
            ' Int16 panel count. Zero or a negative value skips panel reading and leaves the panel
            ' arrays from any earlier run untouched.
            ShortValue = BitConverter.ToInt16(FileData, Pos)
            lcDicPlant.Add("NumQuadri", ShortValue)
            Pos += 2
            ItemCount = ShortValue
            lcNPanel = 0
            If ItemCount > 0 Then
                ' ReDim takes an upper bound, so lcDicPanels gets exactly ItemCount slots while
                ' the other three arrays get one extra, e.g. 2 panels give lcDicPanels(0..1) and
                ' lcPanelMax_MF(0..2).
                ReDim lcDicPanels(CInt(ItemCount - 1))
                ReDim lcPanelMax_MF(CInt(ItemCount))
                ReDim lcPanelNInt(CInt(ItemCount))
                ReDim lcGroupDisabled(CInt(ItemCount))
                For i = 0 To CInt(ItemCount - 1)
                    lcDicPanels(i) = New Dictionary(Of String, Object)
                    ' The Group list must exist before ReadCabinet receives this entry.
                    lcGroupDisabled(i).Group = New List(Of Integer)
                    rVal = CInt(ReadCabinet(FileData, Pos, FileVersion, lcDicPanels(i), lcGroupDisabled(i)))
                    ' Panel i is stored 0-based in lcDicPanels but 1-based in lcPanelMax_MF.
                    lcPanelMax_MF(i + 1) = -1
                    lcNPanel += 1
                Next
            End If

            'devices
            ShortValue = BitConverter.ToInt16(FileData, Pos)
            Pos += 2
            ItemCount = ShortValue
            RaiseEvent Operation_InAction(enOperation.ImportFile, enSubOperation.ImportFileDevice)
            ' Device storage is cleared before reading. lcNDevice is incremented before each call,
            ' so the first device is read as number 1.
            lcDicDevices = Nothing
            lcNDevice = 0
            If ItemCount > 0 Then
                For i = 0 To CInt(ItemCount - 1)
                    lcNDevice += 1
                    rVal = CInt(ReadDevice(FileData, Pos, FileVersion, lcNDevice, 0))
                Next
            End If

            ' CorrectNR2ID must run before Write2DB so the panels are in NR order and each device
            ' carries PANEL_ID.
            If FilePrjOut <> "" Then
                rVal = CInt(CorrectNR2ID())
                If rVal = 0 Then
                    Return ResultConvert.ErrorWriteDB
                End If
                rVal = CInt(Write2DB())
                If rVal = 0 Then
                    Return ResultConvert.ErrorWriteDB
                End If
            End If

            If XMLFile <> "" Then
                rVal = CInt(WriteXML(XMLFile))
                If rVal = 0 Then
                    Return ResultConvert.ErrorWriteXML
                End If
            Else
                ' The forced XML path reuses the project output's folder and base name, e.g.
                ' out\plant.prj gives out\plant.xml.
                If lcForcedMakeXML Then
                    XMLFile = Path.Combine(Path.GetDirectoryName(FilePrjOut), Path.GetFileNameWithoutExtension(FilePrjOut) & ".xml")
                    rVal = CInt(WriteXML(XMLFile))
                    If rVal = 0 Then
                        Return ResultConvert.ErrorWriteXML
                    End If
                End If
            End If

            Ins2Log("Converter.ActConvertFile", "End procedure")
            ' GE warnings take priority over Blindo warnings; only one of the two is returned.
            If lcWarningGeDeleted > 1 Then
                Return ResultConvert.WarningGeDeleted
            End If
            If lcWarningBlindo.Count > 0 Then
                Return ResultConvert.WarningBlindoNotFound
            End If
            Return ResultConvert.NoError
        Catch ex As Exception
            Ins2Log("Converter.ActConvertFile", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return ResultConvert.ErrorGeneric
        End Try
    End Function

    ''' <summary>
    ''' Reorders lcDicPanels by ascending NR through repeated minimum selection, then copies each
    ''' device's NR into PANEL_ID; returns False if anything throws.
    ''' </summary>
    Private Function CorrectNR2ID() As Boolean
        Dim MinIndex As Integer
        Dim Index As Integer
        Dim NewIndex As Integer = 0
        Index = 0
        Ins2Log("Converter.CorrectNR2ID", "Start procedure")
        Dim rVal As Boolean
        Dim SortedPanels() As Dictionary(Of String, Object)
        Dim MinNR As Integer
        Try
            ReDim SortedPanels(lcDicPanels.GetUpperBound(0))
            'sort panels by NR
            Do
                ' 4095 is the search ceiling. Only panels with an NR below it are ever picked, so
                ' a pass that finds none ends the sort, and panels at 4095 or above leave their
                ' slots in SortedPanels as Nothing.
                MinNR = 4095
                Index = 0
                If lcDicPanels.Count > 0 Then
                    For Each Panel As Dictionary(Of String, Object) In lcDicPanels
                        If Panel Is Nothing Then
                        Else
                            ' The strict comparison keeps the first panel found among equal NRs,
                            ' so ties stay in their original order. Example: NRs 3, 1, 2 are
                            ' picked as index 1, then 2, then 0, and the fourth pass finds none
                            ' and exits.
                            If MinNR > Panel("NR") Then
                                MinNR = CInt(Panel("NR"))
                                MinIndex = Index
                            End If
                        End If
                        Index += 1
                    Next
                    If MinNR = 4095 Then
                        Exit Do
                    End If
                    SortedPanels(NewIndex) = lcDicPanels(MinIndex)
                    ' Clearing the picked entry removes it from later passes, because the loop
                    ' skips Nothing slots.
                    lcDicPanels(MinIndex) = Nothing
                    NewIndex += 1
                End If
            Loop
            lcDicPanels = SortedPanels

            For Each Device As Dictionary(Of String, Object) In lcDicDevices
                Device("PANEL_ID") = Device("NR")
            Next
            Ins2Log("Converter.CorrectNR2ID", "End procedure")
            rVal = True
        Catch ex As Exception
            Ins2Log("Converter.CorrectNR2ID", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            rVal = False
        End Try
        Return rVal
    End Function

End Class
