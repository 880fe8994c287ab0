''' <summary>
''' The XML export (ConvertFile2XMl) of plant files written with TisFileWriter.
''' </summary>
Public Class XmlExportTests
    Inherits TempFolderTests

    Private ReadOnly XmlPath As String = Path.Combine(Folder, "plant.xml")

    ''' <summary>One panel and one root device, the least a plant needs to be exported.</summary>
    Private Shared Function NewPlant() As TisFileWriter
        Dim f As New TisFileWriter
        f.Panels.Add(New TisPanel With {.Description = "Main"})
        f.Devices.Add(New TisDevice With {.Description = "Incoming"})
        Return f
    End Function

    Private Function Convert(data As Byte(), Optional xmlFile As String = Nothing) As Converter.ResultConvert
        Dim tis = Path.Combine(Folder, "plant.tis")
        File.WriteAllBytes(tis, data)
        Return New Converter().ConvertFile2XMl(tis, If(xmlFile, XmlPath))
    End Function

    Private Function Export(f As TisFileWriter) As XElement
        Assert.Equal(Converter.ResultConvert.NoError, Convert(f.ToBytes()))
        Return XDocument.Load(XmlPath).Root
    End Function

    ''' <summary>The values of the given keys, space-separated; "-" for a missing key.</summary>
    Private Shared Function Values(e As XElement, ParamArray keys As String()) As String
        Return String.Join(" ", keys.Select(Function(k) If(e.Element(k)?.Value, "-")))
    End Function

    <Fact>
    Public Sub ConvertFile2XMl_WritesPlantPanelsAndDevicesUnderTis51()
        Dim f As New TisFileWriter
        f.Plant.Project = "Job"
        f.Plant.DropVoltage = 5
        f.Panels.Add(New TisPanel With {.Description = "Main"})
        Dim incoming As New TisDevice With {.Description = "Incoming"}
        incoming.Children.Add(New TisDevice With {.Description = "Busbar", .Tag = "L1N", .Cable = {4, 1, 1}, .BusbarKey = "BK0001",
                                                   .IdSymbol = 26, .Article = "A063", .Diff = "30"})
        f.Devices.Add(incoming)

        Dim xml = Export(f)

        Assert.Equal("Tis51", xml.Name.LocalName)
        Assert.Equal("Job 5", Values(xml.Elements("Impianto").Single(), "Progetto", "DROP_VOLTAGE_PLANT"))
        Assert.Equal("Main", xml.Elements("Quadro").Single().Element("Descri").Value)
        Dim devices = xml.Elements("Interruttore").ToArray()
        Assert.Equal(2, devices.Length)
        Assert.Equal("Incoming -", Values(devices(0), "Description", "KEYBLIND"))
        Assert.Equal("Busbar L1N BK0001 26 A063 30",
                     Values(devices(1), "Description", "LINE_PHASES", "KEYBLIND", "ID_SYMBOL", "ARTICLE", "DIFF"))
    End Sub

    ''' <summary>
    ''' Voltage 380 and 415 become 400, 127 becomes 132, earthing 0 is TT-S and any other code TT,
    ''' and the cabin configuration code is remapped.
    ''' </summary>
    <Theory>
    <InlineData(380, 127, 0, -1, "400 132 TT-S 0")>
    <InlineData(415, 220, 1, 0, "400 220 TT 1")>
    <InlineData(400, 230, 2, 1, "400 230 TT 3")>
    <InlineData(400, 230, 0, 2, "400 230 TT-S 6")>
    <InlineData(400, 230, 0, 3, "400 230 TT-S 2")>
    <InlineData(400, 230, 0, 4, "400 230 TT-S 5")>
    <InlineData(400, 230, 0, 5, "400 230 TT-S 4")>
    <InlineData(400, 230, 0, 6, "400 230 TT-S 7")>
    <InlineData(400, 230, 0, 7, "400 230 TT-S 7")>
    Public Sub PlantValues_AreConvertedAsRead(voltage3F As Integer, voltage1F As Integer, earthing As Integer, cabin As Integer, expected As String)
        Dim f = NewPlant()
        f.Plant.Voltage3F = CShort(voltage3F)
        f.Plant.Voltage1F = CShort(voltage1F)
        f.Plant.Earthing = CShort(earthing)
        f.Plant.CabinConfiguration = CShort(cabin)

        Dim plant = Export(f).Element("Impianto")

        Assert.Equal(expected, Values(plant, "Voltage_3F", "Voltage_1F", "Earthing_System", "CabinConfiguration"))
    End Sub

    <Fact>
    Public Sub EachPanel_IsOneQuadroWithOneBasedIdAndItsKeys()
        Dim f As New TisFileWriter
        ' The records that the reader skips sit in the first panel, so the second is read only if
        ' they are skipped by their exact sizes.
        f.Panels.Add(New TisPanel With {.Description = "Main", .NR = 1, .Standard = 0, .InMinIndex = 14, .IcuIcs = 0,
                                        .CabinetDataCount = 2, .AuxCircuitCount = 1, .Legend52Count = 1, .Legend4Count = 1})
        Dim floor As New TisPanel With {.Description = "Floor", .NR = 2, .Standard = 1, .InMinIndex = 24, .IcuIcs = 1,
                                        .DiffFlags = &HFD}
        floor.ClearedBits.Add((34, 1))
        f.Panels.Add(floor)
        f.Devices.Add(New TisDevice)

        Dim panels = Export(f).Elements("Quadro").ToArray()

        Dim keys = {"Id", "Descri", "NR", "Standard_947_898", "In_min", "I_ICU_ICS", "DisableGroup_342",
                    "Diff_S_DISABLED", "Diff_A_DISABLED", "Diff_AC_DISABLED"}
        Assert.Equal({"1 Main 1 898 10 ICU - False False False",
                      "2 Floor 2 947 50 ICS False False True False"},
                     panels.Select(Function(p) Values(p, keys)).ToArray())
    End Sub

    <Fact>
    Public Sub EachDevice_IsOneInterruttoreInFileOrderWithParentAndOneBasedPanel()
        Dim f As New TisFileWriter
        f.Panels.Add(New TisPanel With {.NR = 7})
        f.Panels.Add(New TisPanel With {.NR = 9})
        Dim a As New TisDevice With {.Description = "A", .Panel = 0}
        ' B's measures and legend are skipped, so C is read only if they are skipped by their exact sizes.
        Dim b As New TisDevice With {.Description = "B", .Panel = 1, .MeasureCount = 2, .LegendCount = 1}
        b.Children.Add(New TisDevice With {.Description = "C", .Panel = 1})
        a.Children.Add(b)
        a.Children.Add(New TisDevice With {.Description = "D", .Panel = 0})
        f.Devices.Add(a)
        f.Devices.Add(New TisDevice With {.Description = "E", .Panel = 1})

        Dim devices = Export(f).Elements("Interruttore")

        ' Description, the element Id, ID, Padre, PANEL_ID, and NR (the NR of the device's panel).
        Assert.Equal({"A 1 1 0 1 7", "B 2 2 1 2 9", "C 3 3 2 2 9", "D 4 4 1 1 7", "E 5 5 0 2 9"},
                     devices.Select(Function(d) Values(d, "Description", "Id", "ID", "Padre", "PANEL_ID", "NR")).ToArray())
    End Sub

    ''' <summary>The phase and magnetic adjustments are divided by the magnetic calibration; a zero calibration gives 0.</summary>
    <Theory>
    <InlineData(2, "2.5 1.5")>
    <InlineData(0, "0 0")>
    Public Sub Adjustments_AreDividedByTheMagneticCalibration(icrsys As Double, expected As String)
        Dim f = NewPlant()
        f.Devices(0).Icrsys = icrsys
        f.Devices(0).PhaseCalibration = 5
        f.Devices(0).MagneticCurrent = 3

        Dim device = Export(f).Element("Interruttore")

        Assert.Equal(expected, Values(device, "VALUE_ADJUSTING_PHASE_CALIBRATION", "ADJUSTING_MAGNETIC"))
    End Sub

    <Theory>
    <InlineData(&H50FFFF)>
    Public Sub VersionBelow510000_IsNotSupported(version As Integer)
        Dim f = NewPlant()
        f.Version = version

        Assert.Equal(Converter.ResultConvert.ErrorVersionFileNotSupported, Convert(f.ToBytes()))
        Assert.False(File.Exists(XmlPath))
    End Sub

    <Fact>
    Public Sub FileCutInsidePlant_GivesErrorPlantData()
        Dim data = NewPlant().ToBytes()
        Array.Resize(data, 36 + 100) ' header and version word, then 100 of the plant's 382 bytes

        Assert.Equal(Converter.ResultConvert.ErrorPlantData, Convert(data))
    End Sub

    <Fact>
    Public Sub XmlPathInMissingFolder_GivesErrorWriteXML()
        Dim xmlFile = Path.Combine(Folder, "missing", "plant.xml")

        Assert.Equal(Converter.ResultConvert.ErrorWriteXML, Convert(NewPlant().ToBytes(), xmlFile))
    End Sub
End Class
