Imports System.IO.Compression
Imports Mono.Data.Sqlite

''' <summary>
''' The conversion into a zipped project database (ConvertFile), with the databases that the build
''' puts beside the tests, of plant files written with TisFileWriter.
''' </summary>
Public Class ConvertFileTests
    Inherits TempFolderTests

    ''' <summary>
    ''' Lives in the per-test folder, so each test writes and reads its own archive; Query extracts
    ''' its database from here.
    ''' </summary>
    Private ReadOnly ZipPath As String = Path.Combine(Folder, "plant.zip")
    ''' <summary>
    ''' xUnit builds a new instance for every test, so settings one test changes on this converter,
    ''' such as ForcedMakeXML or DBPrjPath, do not carry into other tests. The temp path sits inside
    ''' Folder and is deleted with it.
    ''' </summary>
    Private ReadOnly Conv As New Converter With {.PathTemp = Path.Combine(Folder, "temp")}

    ''' <summary>
    ''' Two panels; a root "Incoming" with a "Main breaker", which feeds a "Feeder" on panel 2 with
    ''' one contact and one shunt trip. The cabin configuration is 1.
    ''' </summary>
    Private Shared Function NewPlant(earthing As Short) As TisFileWriter
        ' The tree has one root, Incoming, with Main breaker as its child and Feeder as its
        ' grandchild, so in depth-first order they become products 1, 2 and 3. Earthing is a
        ' parameter because the tests expect 0 to give TN-S and 1 to give TT.
        Dim f As New TisFileWriter
        f.Plant.Earthing = earthing
        f.Panels.Add(New TisPanel With {.Description = "Main", .NR = 1})
        f.Panels.Add(New TisPanel With {.Description = "Floor", .NR = 2})
        Dim incoming As New TisDevice With {.Description = "Incoming", .Article = "A100"}
        Dim main As New TisDevice With {.Description = "Main breaker", .Article = "A160"}
        ' Panel is zero-based, so 1 is the second panel, and the tests expect PANEL_ID 2. QtaCont
        ' and Access1 give the two MODALITA_ACCESSORI rows and the accessory picture checked in
        ' the first test.
        main.Children.Add(New TisDevice With {.Description = "Feeder", .Article = "U040", .Tag = "L2N", .Power = 7.5,
                                              .Panel = 1, .QtaCont = 1, .Access1 = 1})
        incoming.Children.Add(main)
        f.Devices.Add(incoming)
        Return f
    End Function

    ''' <summary>
    ''' Each call saves over the same plant.tis and converts it to ZipPath, returning the
    ''' converter's result code for the test to check.
    ''' </summary>
    Private Function Convert(f As TisFileWriter) As Converter.ResultConvert
        Dim tis = Path.Combine(Folder, "plant.tis")
        f.Save(tis)
        Return Conv.ConvertFile(tis, ZipPath)
    End Function

    ''' <summary>The rows of a query on the project database in the zip, columns joined by "|".</summary>
    Private Function Query(sql As String) As String()
        ' Extraction happens only on the first query of a test and later queries read the same
        ' unzipped file, so a test that converted twice would still see the first archive.
        Dim mdb = Path.Combine(Folder, "unzipped", "PRJGalsarel.mdb")
        If Not File.Exists(mdb) Then ZipFile.ExtractToDirectory(ZipPath, Path.GetDirectoryName(mdb))
        Dim rows As New List(Of String)
        ' The project database is opened through SQLite despite its .mdb name.
        Using connection As New SqliteConnection("Data Source=" & mdb), command As New SqliteCommand(sql, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    ' Every column goes through ToString, so a NULL column (DBNull) becomes an
                    ' empty string; this is how the busbar test gets "MR999|" with nothing after
                    ' the bar.
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                End While
            End Using
        End Using
        Return rows.ToArray()
    End Function

    <Fact>
    Public Sub ConvertFile_ZipsTheFilledProjectAndForcedXmlBesideIt()
        ' Makes the converter also write an XML next to the zip, named by changing the zip's
        ' extension to .xml, as checked at the end of this test.
        Conv.ForcedMakeXML = True
        Dim f = NewPlant(0)
        ' Worked example for the legend row below: 10 + 30 gives PMotori 40, and (10 × 0.8 + 30 ×
        ' 0.6) / 40 = 26 / 40 gives KMotori 0.65; the zero third entry adds nothing.
        f.Plant.MotorPowers = {10, 30, 0}
        f.Plant.MotorFactors = {0.8, 0.6, 0}

        Assert.Equal(Converter.ResultConvert.NoError, Convert(f))

        ' The archive holds only the project database; the forced XML is kept outside it.
        Assert.Equal({"PRJGalsarel.mdb"}, ZipFile.OpenRead(ZipPath).Entries.Select(Function(e) e.Name).ToArray())
        Assert.Equal({"1|1"}, Query("SELECT (SELECT COUNT(*) FROM TIS_CONFIG_PROJECT), (SELECT COUNT(*) FROM ANA_PROJECT)"))
        ' Earthing 0 gives TN-S, and the voltages are the TisPlant defaults 400 and 230.
        Assert.Equal({"TN-S|400|230"}, Query("SELECT EARTHING_SYSTEM, VOLTAGE_3F, VOLTAGE_1F FROM TIS_CONFIG_PROJECT"))
        Assert.Equal({"1|Main", "2|Floor"}, Query("SELECT ID_PANEL, Descri FROM TIS_CONFIG_PANELS ORDER BY ID_PANEL"))
        ' The motors' total power and their power-weighted factor.
        Assert.Equal({"1|1|630|40|0.65"}, Query("SELECT PRODUCT_ID, TRF_ID, An, PMotori, KMotori FROM TIS_TRF_LEGEND_DATI"))
        ' The cabin's transformer and output take Incoming and Main breaker; Feeder gets a block of its own.
        Assert.Equal({"1|TRF|1|Incoming|A100", "2|OUT_CAB|1|Main breaker|A160", "3|DEVICE|2|Feeder|U040"},
                     Query("SELECT b.Id_Blocco, b.Block_Type, b.PANEL_ID, p.Description, p.ARTICLE FROM ANA_BLOCCO b JOIN TIS_PRODUCT_LEGEND_DATI p ON p.PRODUCT_ID = b.Id_Blocco ORDER BY b.Id_Blocco"))
        Assert.Equal({"L2N|7.5|MCB 40 A|40|2"}, Query("SELECT LINE_PHASES, POWER, DESCRI_ART, RATED_CURRENT, [GROUP] FROM TIS_PRODUCT_LEGEND_DATI WHERE PRODUCT_ID = 3"))
        ' The links follow the feeding chain: block 1 feeds block 2, and block 2 feeds block 3.
        Assert.Equal({"1|2", "2|3"}, Query("SELECT ID_BLOCCO_OUT, ID_BLOCCO_IN FROM ANA_LINK ORDER BY ID_LINK"))
        Assert.Equal({"3|57|314", "3|61|342"}, Query("SELECT ID_BLOCCO, ID_Label_Modalita_1, ID_Valore_Modalita_1 FROM MODALITA_ACCESSORI ORDER BY ID_Label_Modalita_1"))
        Assert.Equal({"AUX034.WMF"}, Query("SELECT WMF_ACCESSORI FROM ANA_BLOCCO WHERE Id_Blocco = 3"))
        ' The first Interruttore in the XML is the root device, Incoming.
        Assert.Equal("Incoming", XDocument.Load(Path.ChangeExtension(ZipPath, ".xml")).Root.Element("Interruttore").Element("Description").Value)
    End Sub

    ''' <summary>
    ''' A TT plant walks the metering cabin instead: its output takes the root device, and the
    ''' devices below it hang from its block. Its project row carries the motors' totals.
    ''' </summary>
    <Fact>
    Public Sub ConvertFile_OfTTPlant_WritesTheMeteringCabin()
        ' Earthing 1 takes the TT path, which replaces the transformer legend with the metering
        ' one.
        Dim f = NewPlant(1)
        f.Plant.MotorPowers = {10, 30, 0}
        f.Plant.MotorFactors = {0.8, 0.6, 0}
        f.Plant.Project = "Plant A" : f.Plant.Drawing = "DIS-042" : f.Plant.Executor = "M. Rossi"

        Assert.Equal(Converter.ResultConvert.NoError, Convert(f))

        ' The same motors as in the first test give the same totals, 40 and 0.65, stored here on
        ' the project row.
        Assert.Equal({"TT|400|CDTIB|10000|40|0.65"}, Query("SELECT EARTHING_SYSTEM, VOLTAGE_3F, NAME_SF_PROTECTION, PSC_SC_FAULTcc, Pmotori, pQmotori FROM TIS_CONFIG_PROJECT"))
        Assert.Equal({"Plant A|DIS-042|M. Rossi"}, Query("SELECT NOME, DISEGNO, ESECUTORE FROM ANA_PROJECT"))
        ' The metering legend takes product 1, so Incoming moves to product 2 and every device
        ' below it shifts by one compared with the TN-S case.
        Assert.Equal({"1"}, Query("SELECT PRODUCT_ID FROM TIS_WH_LEGEND_DATI"))
        Assert.Empty(Query("SELECT * FROM TIS_TRF_LEGEND_DATI"))
        Assert.Equal({"2|OUT_CAB_TT|Incoming", "3|DEVICE|Main breaker", "4|DEVICE|Feeder"},
                     Query("SELECT b.Id_Blocco, b.Block_Type, p.Description FROM ANA_BLOCCO b JOIN TIS_PRODUCT_LEGEND_DATI p ON p.PRODUCT_ID = b.Id_Blocco ORDER BY b.Id_Blocco"))
        ' The chain grows by one link because the metering block 1 now feeds the output block 2.
        Assert.Equal({"1|2", "2|3", "3|4"}, Query("SELECT ID_BLOCCO_OUT, ID_BLOCCO_IN FROM ANA_LINK ORDER BY ID_LINK"))
    End Sub

    ''' <summary>
    ''' Two transformers with a changeover (stored cabin code 4, configuration 5): each TRF block takes
    ''' a root device, the CNG block the old symbol 11 (converted to 36), the output a root's child.
    ''' </summary>
    <Fact>
    Public Sub CabinWithTwoTransformers_PlacesRootsChangeoverAndOutput()
        Dim f As New TisFileWriter
        f.Plant.Earthing = 0
        ' 4 is the stored code; the summary's configuration 5 is what the converter turns it into.
        f.Plant.CabinConfiguration = 4
        f.Panels.Add(New TisPanel With {.Description = "Main"})
        Dim first As New TisDevice With {.Description = "Transformer 1"}
        ' Symbol 11 is the old changeover symbol. The expected rows show it stored as 36, while
        ' the other devices keep the default 21.
        first.Children.Add(New TisDevice With {.Description = "Changeover", .IdSymbol = 11})
        first.Children.Add(New TisDevice With {.Description = "Main breaker"})
        f.Devices.Add(first)
        f.Devices.Add(New TisDevice With {.Description = "Transformer 2"})

        Assert.Equal(Converter.ResultConvert.NoError, Convert(f))

        ' Each transformer legend row numbers its transformer after its product: products 1 and 2
        ' carry TRF_ID 1 and 2.
        Assert.Equal({"1|1", "2|2"}, Query("SELECT PRODUCT_ID, TRF_ID FROM TIS_TRF_LEGEND_DATI ORDER BY PRODUCT_ID"))
        Assert.Equal({"TRF|Transformer 1|21", "TRF|Transformer 2|21", "CNG|Changeover|36", "OUT_CAB|Main breaker|21"},
                     Query("SELECT b.Block_Type, p.Description, p.ID_SYMBOL FROM ANA_BLOCCO b JOIN TIS_PRODUCT_LEGEND_DATI p ON p.PRODUCT_ID = b.Id_Blocco ORDER BY b.Id_Blocco"))
    End Sub

    ''' <summary>
    ''' An old article is renamed through Tabellacorrispondenze_51_70; articles that TIS_SEARCH lacks
    ''' are found in TIS_Search_Light and then in the user table.
    ''' </summary>
    <Fact>
    Public Sub Articles_AreFoundThroughCorrespondenceLightAndUserTables()
        Dim f = NewPlant(0)
        ' This is the Main breaker, whose first child is the Feeder.
        Dim main = f.Devices(0).Children(0)
        ' Gives the feeder the old article name. The expected rows show it renamed to A100, with
        ' that article's description and current.
        main.Children(0).Article = "A100X"
        ' Lights is found in the light table and User in the user table. Both are added after
        ' Feeder under the same parent, so they become products 4 and 5.
        main.Children.Add(New TisDevice With {.Description = "Lights", .Article = "L016", .IdSymbol = 31})
        main.Children.Add(New TisDevice With {.Description = "User", .Article = "USR25"})

        Assert.Equal(Converter.ResultConvert.NoError, Convert(f))

        Assert.Equal({"Feeder|A100|MCCB 100 A|100", "Lights|L016|Light MCB 16 A|16", "User|USR25|User MCB 25 A|25"},
                     Query("SELECT Description, ARTICLE, DESCRI_ART, RATED_CURRENT FROM TIS_PRODUCT_LEGEND_DATI WHERE PRODUCT_ID > 2 ORDER BY PRODUCT_ID"))
    End Sub

    ''' <summary>A device of symbol 102 takes the first phase of the product that feeds it, with N.</summary>
    <Fact>
    Public Sub Symbol102_TakesItsPhaseFromTheProductAbove()
        Dim f = NewPlant(0)
        Dim feeder = f.Devices(0).Children(0).Children(0)
        feeder.Tag = "L2L3N"
        ' The socket's own tag L1L2L3 is not used. From the feeder's L2L3N it takes the first
        ' phase, L2, and adds N, giving L2N.
        feeder.Children.Add(New TisDevice With {.Description = "Socket", .IdSymbol = 102, .Tag = "L1L2L3", .Panel = 1})

        Assert.Equal(Converter.ResultConvert.NoError, Convert(f))

        Assert.Equal({"L2N"}, Query("SELECT LINE_PHASES FROM TIS_PRODUCT_LEGEND_DATI WHERE Description = 'Socket'"))
    End Sub

    ''' <summary>One contact of each kind takes masters 57 and 58 and the block of both slots, 32 + 64.</summary>
    <Fact>
    Public Sub OneContactOfEachKind_PicksTheBlockOfBothSlots()
        Dim f = NewPlant(0)
        Dim feeder = f.Devices(0).Children(0).Children(0)
        ' QtaCont 1 from NewPlant plus QtaScat 1 here gives one contact of each kind. Zeroing
        ' Access1 leaves out the shunt trip, so only the two contact slots count.
        feeder.QtaScat = 1 : feeder.Access1 = 0

        Assert.Equal(Converter.ResultConvert.NoError, Convert(f))

        ' The picture name carries 096, the sum 32 + 64 of both slots.
        Assert.Equal({"AUX096.WMF"}, Query("SELECT WMF_ACCESSORI FROM ANA_BLOCCO WHERE Id_Blocco = 3"))
    End Sub

    <Fact>
    Public Sub UnknownArticle_IsListedInItemNotFound()
        Dim f = NewPlant(0)
        f.Devices(0).Children(0).Children(0).Article = "NOPE"
        ' The warning text joins the article and the Diff field with a plus sign, giving NOPE+30.
        f.Devices(0).Children(0).Children(0).Diff = "30"

        Assert.Equal(Converter.ResultConvert.NoErrorWithWarning, Convert(f))
        Assert.Equal(Converter.enWarningType.ItemNotFound, Conv.WarningType)
        Assert.Equal("NOPE+30", Conv.ItemNotFound)
    End Sub

    <Fact>
    Public Sub UnknownBusbarKey_IsListedInBlindoNotFound()
        Dim f = NewPlant(0)
        ' Cable 4/1/1 makes each of these devices a busbar; MR999 has no match, while MR160 does.
        f.Devices(0).Children(0).Children.Add(New TisDevice With {.Description = "Busbar", .Cable = {4, 1, 1}, .BusbarKey = "MR999"})
        f.Devices(0).Children(0).Children.Add(New TisDevice With {.Description = "Busbar ok", .Cable = {4, 1, 1}, .BusbarKey = "MR160"})

        Assert.Equal(Converter.ResultConvert.NoErrorWithWarning, Convert(f))
        Assert.Equal(Converter.enWarningType.BlindoNotFound, Conv.WarningType)
        ' 4 is the unknown busbar's place in depth-first order: Incoming 1, Main breaker 2, Feeder
        ' 3, Busbar 4.
        Assert.Equal("4", Conv.BlindoNotFound)
        ' KEY_BLINDO keeps the key as read, while BLINDO_KEY is filled only for the key that was
        ' found. The unmatched row therefore has an empty second column.
        Assert.Equal({"MR999|", "MR160|MR160"}, Query("SELECT KEY_BLINDO, BLINDO_KEY FROM TIS_PRODUCT_LEGEND_DATI WHERE KEY_BLINDO IS NOT NULL ORDER BY PRODUCT_ID"))
    End Sub

    ''' <summary>Only the first generator is converted, and its legend comes from DATI_GE.</summary>
    <Fact>
    Public Sub SecondGenerator_IsLeftOutWithGeDeleted()
        Dim f = NewPlant(0)
        f.Devices(0).Children(0).Children.Add(New TisDevice With {.Description = "Generator 1", .GE = 1})
        ' A second device with GE set is what raises GeDeleted; only the first one is kept as a
        ' generator product.
        f.Devices(0).Children(0).Children.Add(New TisDevice With {.Description = "Generator 2", .GE = 1})

        Assert.Equal(Converter.ResultConvert.NoErrorWithWarning, Convert(f))
        Assert.Equal(Converter.enWarningType.GeDeleted, Conv.WarningType)
        Assert.Equal({"Generator 1"}, Query("SELECT Description FROM TIS_PRODUCT_LEGEND_DATI WHERE GE = 1"))
        ' COS_PHI 0.8 differs from the device's default CosPhi of 0.9, which shows the row does
        ' not come from the device's own fields.
        Assert.Equal({"L1L2L3|100|0.8"}, Query("SELECT g.LINE_PHASES, g.Sng_NOMINALE, g.COS_PHI FROM TIS_GE_LEGEND_DATI g JOIN TIS_PRODUCT_LEGEND_DATI p ON p.PRODUCT_ID = g.PRODUCT_ID WHERE p.Description = 'Generator 1'"))
    End Sub

    <Fact>
    Public Sub Events_ComeInTheOrderOfTheConversionAndOncePerDevice()
        Dim operations As New List(Of String)
        Dim devices As New List(Of String)
        ' Only the sub-operation is recorded, so the list shows the order of the steps whatever
        ' the main operation is.
        AddHandler Conv.Operation_InAction, Sub(operation, subOperation) operations.Add(subOperation.ToString())
        AddHandler Conv.ImportDevice, Sub(n, total) devices.Add(n & "/" & total)

        Convert(NewPlant(0))

        ' The three import steps come before any conversion step, and ConvertFileDeviceData
        ' appears once for each of the three devices.
        Assert.Equal({"ImportFilePlant", "ImportFilePanel", "ImportFileDevice", "ConvertFileInit", "ConvertFileLoadStaticData",
                      "ConvertFilePlantData", "ConvertFileCabinData", "ConvertFilePanelData", "ConvertFileDeviceData",
                      "ConvertFileDeviceData", "ConvertFileDeviceData"}, operations)
        ' ImportDevice reports a one-based counter against the total device count, children
        ' included.
        Assert.Equal({"1/3", "2/3", "3/3"}, devices)
    End Sub

    <Fact>
    Public Sub Logging_WritesTheStepsToTheDaysLog()
        Conv.Logging = True
        ' The log is written into the test folder and named by the current date as ddMMyyyy with a
        ' .log extension.
        Conv.PathLogging = Folder

        Convert(NewPlant(0))

        Dim log = File.ReadAllText(Path.Combine(Folder, Format(Now, "ddMMyyyy") & ".log"))
        ' Log lines are tab-separated, with the procedure name between tabs. These three checks
        ' cover the start of the conversion, the product legend insert and the zip step.
        Assert.Contains(vbTab & "Converter.ConvertFile" & vbTab & "============== Start procedure ==============", log)
        Assert.Contains(vbTab & "Converter.Insert2TIS_PRODUCT_LEGEND_DATI" & vbTab & "End procedure", log)
        Assert.Contains(vbTab & "Converter.ZipFIle" & vbTab & "End procedure", log)
    End Sub

    <Fact>
    Public Sub MissingProjectTemplate_GivesErrorWriteDB()
        ' Points the project template at a file that does not exist, so writing the database
        ' fails.
        Conv.DBPrjPath = Path.Combine(Folder, "missing.mdb")

        Assert.Equal(Converter.ResultConvert.ErrorWriteDB, Convert(NewPlant(0)))
    End Sub

    <Fact>
    Public Sub ZipThatCannotBeWritten_GivesErrorMakeZip()
        Dim tis = Path.Combine(Folder, "plant.tis")
        NewPlant(0).Save(tis)

        ' The missing subfolder is never created, so the zip file cannot be written at that path.
        Assert.Equal(Converter.ResultConvert.ErrorMakeZip, Conv.ConvertFile(tis, Path.Combine(Folder, "missing", "plant.zip")))
    End Sub
End Class
