Imports System.Text

''' <summary>
''' Writes a plant file in the layout that Converter reads for version words from &amp;H520000 on
''' (every version branch of the readers taken). Only the version word can be changed; the layout
''' stays the newest one. Bytes that the readers skip are written as zeros.
''' </summary>
Public Class TisFileWriter
    ''' <summary>
    ''' Written as a 32-bit word straight after the 32-byte header. Changing it only changes which
    ''' reader branches the converter takes; the layout written stays the same.
    ''' </summary>
    Public Version As Integer = &H520000
    Public Plant As New TisPlant
    Public Panels As New List(Of TisPanel)
    Public Devices As New List(Of TisDevice) ' root devices; each carries its children

    Public Sub Save(path As String)
        ' Writes the whole image at once, replacing any existing file.
        File.WriteAllBytes(path, ToBytes())
    End Sub

    ''' <summary>
    ''' Layout in order: a 32-byte NUL-padded title, the version word, the plant block, an Int16
    ''' panel count with the panels, then an Int16 count of root devices with each device tree.
    ''' BinaryWriter writes every number little-endian.
    ''' </summary>
    Public Function ToBytes() As Byte()
        Using ms As New MemoryStream, w As New BinaryWriter(ms)
            Fixed(w, "TIS test plant", 32)
            w.Write(Version)
            WritePlant(w, Plant)
            w.Write(CShort(Panels.Count))
            For Each p In Panels : WritePanel(w, p) : Next
            ' Counts only the roots; children are counted inside each device record.
            w.Write(CShort(Devices.Count))
            For Each d In Devices : WriteDevice(w, d) : Next
            ' Pushes the writer's buffered bytes into the stream before its contents are copied
            ' out.
            w.Flush()
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Sub WritePlant(w As BinaryWriter, p As TisPlant)
        ' With all six strings empty, the plant block is 382 bytes: 16 skipped, six 2-byte
        ' lengths, then the fixed fields and skips down to the graph blocks.
        Skip(w, 16)
        For Each s In {p.Company, p.Company2, p.Project, p.Executor, p.Coordinator, p.Drawing} : Str(w, s) : Next
        Skip(w, 2)
        w.Write(p.Voltage3F) : w.Write(p.Voltage1F)
        Skip(w, 4)
        w.Write(p.Earthing) : w.Write(p.CabinConfiguration)
        Skip(w, 2)
        w.Write(p.Icc3F) : w.Write(p.IccFN)
        w.Write(p.Acc) : w.Write(p.An)
        w.Write(p.Ucc) : w.Write(p.Pcu)
        ' Each array is written in full, so the three motor arrays must keep three entries each to
        ' keep the offsets the reader expects.
        For Each v In p.MotorCodes : w.Write(v) : Next
        For Each v In p.MotorPowers : w.Write(v) : Next
        For Each v In p.MotorFactors : w.Write(v) : Next
        Skip(w, 202 + 32)
        w.Write(p.DropVoltage)
        Skip(w, 3 * 2) ' three empty graph blocks
    End Sub

    Private Shared Sub WritePanel(w As BinaryWriter, p As TisPanel)
        Str(w, p.Description) : Str(w, p.Note)
        For Each v In {p.Backup, p.SectionMinIndex, p.PEandN, p.INtoIB, p.Terminals} : w.Write(v) : Next
        Skip(w, 2)
        w.Write(p.NR) : Skip(w, 2) : w.Write(p.ElectricalQuantity)
        ' The block has 548 bytes, indexes 0 to 547. The first 547 bytes hold one bit per (sector,
        ' sub-series) pair, all set to start with, and the last byte holds DiffFlags.
        Dim block(547) As Byte
        For i = 0 To 546 : block(i) = &HFF : Next
        For Each c In p.ClearedBits
            ' There are six sub-series per sector: the pair (34, 1) gives bit 205, which is bit 5
            ' of byte 25.
            Dim bit = c.Sector * 6 + c.SubSeries
            ' Clears just that bit by ANDing the byte with the complement of its mask. The pair
            ' must fall inside the first 547 bytes, or it would touch DiffFlags or run past the
            ' block.
            block(bit \ 8) = block(bit \ 8) And Not CByte(1 << (bit Mod 8))
        Next
        block(547) = p.DiffFlags
        w.Write(block)
        w.Write(p.Standard) : w.Write(p.InMinIndex) : w.Write(p.IcuIcs)
        Skip(w, 14 + 3429)
        w.Write(p.MaxSerie)
        ' Each count is followed by that many zero-filled records of the size the reader skips:
        ' 32, 16, 459 and 459 bytes. A nonzero count therefore tests that the reader skips exactly
        ' that much.
        w.Write(p.CabinetDataCount) : Skip(w, 32 * p.CabinetDataCount)
        w.Write(p.AuxCircuitCount) : Skip(w, 16 * p.AuxCircuitCount)
        w.Write(p.Legend52Count) : Skip(w, 459 * p.Legend52Count)
        w.Write(p.Legend4Count) : Skip(w, 459 * p.Legend4Count)
        Skip(w, 2 * 2) ' two empty graph blocks
    End Sub

    Private Shared Sub WriteDevice(w As BinaryWriter, d As TisDevice)
        Skip(w, 2)
        Str(w, d.Description) : Str(w, d.Note) : Str(w, "") ' the last is the skipped ABAG.RM string
        ' Tag takes 30 bytes; longer text makes Fixed throw.
        Fixed(w, d.Tag, 30)
        w.Write(d.PolesIndex)
        w.Write(d.Power) : w.Write(d.KC) : w.Write(d.KU)
        w.Write(d.Kvar)
        w.Write(d.CosPhi)
        Skip(w, 32)
        w.Write(d.Current)
        Skip(w, 104)
        w.Write(d.LengthUpstream) : w.Write(d.LengthDownstream) : w.Write(d.MaxDrop)
        ' The cable triple adds three Int16 values, which is why Cable must keep three entries.
        For Each v In d.Cable : w.Write(v) : Next
        Fixed(w, d.BusbarKey, 14)
        w.Write(d.Insulator)
        Skip(w, 2)
        For Each v In {d.DistanceCode, d.TemperatureIndex, d.NPass, d.GroupedCircuits} : w.Write(v) : Next
        w.Write(d.KUser)
        For Each v In {d.SectionF, d.SectionN, d.SectionPE, d.ConductorsF, d.ConductorsN, d.ConductorsPE} : w.Write(v) : Next
        Skip(w, 176)
        w.Write(d.Icrsys) : w.Write(d.PhaseCalibration)
        Skip(w, 8)
        For Each v In {d.ResidualCurrent, d.MagneticCurrent, d.NeutralCurrent, d.ResidualDelay, d.MagneticDelay, d.ThermalTime} : w.Write(v) : Next
        w.Write(d.EnergiaCostante)
        Skip(w, 20 + 2)
        w.Write(d.ArticleLocked) : w.Write(d.SectionLocked)
        w.Write(d.IdSymbol)
        Skip(w, 2)
        Fixed(w, d.Article, 20) : Fixed(w, d.Diff, 20)
        Skip(w, 28)
        w.Write(d.GE) : w.Write(d.Terminals)
        Skip(w, 16)
        w.Write(d.LinkInternal)
        Skip(w, 64)
        For Each v In {d.QtaCont, d.QtaScat, d.Access1, d.Access2} : w.Write(v) : Next
        Skip(w, 2)
        ' The zero-based index of the device's panel.
        w.Write(d.Panel)
        ' Measures and legend entries follow their counts as zero-filled records of 8 and 459
        ' bytes.
        w.Write(d.MeasureCount) : Skip(w, 8 * d.MeasureCount)
        w.Write(d.LegendCount) : Skip(w, 459 * d.LegendCount)
        Skip(w, 2) ' empty graph block
        Skip(w, 16 + 4 + 6)
        ' Children follow the device's own record, each written by this same method after the
        ' count. The file thus holds the tree in depth-first pre-order: a device, then its whole
        ' subtree, then its next sibling.
        w.Write(CShort(d.Children.Count))
        For Each c In d.Children : WriteDevice(w, c) : Next
    End Sub

    ''' <summary>Int16 length, then the ASCII text.</summary>
    Private Shared Sub Str(w As BinaryWriter, s As String)
        ' ASCII maps each character to one byte, so the Int16 length taken from the character
        ' count matches the bytes that follow. Characters outside ASCII are written as '?'.
        w.Write(CShort(s.Length)) : w.Write(Encoding.ASCII.GetBytes(s))
    End Sub

    ''' <summary>The ASCII text NUL-padded to a fixed width.</summary>
    Private Shared Sub Fixed(w As BinaryWriter, s As String, width As Integer)
        ' A zeroed buffer of the given width: shorter text leaves NUL padding, while longer text
        ' makes GetBytes throw because the buffer is too small.
        Dim b(width - 1) As Byte
        Encoding.ASCII.GetBytes(s, 0, s.Length, b, 0)
        w.Write(b)
    End Sub

    Private Shared Sub Skip(w As BinaryWriter, n As Integer)
        ' Zero is allowed and writes nothing, as happens with a zero record count.
        w.Write(New Byte(n - 1) {})
    End Sub
End Class

''' <summary>
''' The defaults give a complete plant, so tests change only the fields they check.
''' </summary>
Public Class TisPlant
    Public Company As String = ""
    Public Company2 As String = ""
    Public Project As String = ""
    Public Executor As String = ""
    Public Coordinator As String = ""
    Public Drawing As String = ""
    Public Voltage3F As Short = 400
    Public Voltage1F As Short = 230
    Public Earthing As Short = 1          ' 0 = TT-S, other = TT
    Public CabinConfiguration As Short = 0 ' stored code -1..7
    Public Icc3F As Double = 10
    Public IccFN As Double = 6
    Public Acc As Short = 10
    Public An As Short = 630
    Public Ucc As Double = 4
    Public Pcu As Double = 6000
    ''' <summary>
    ''' Three entries each, because WritePlant writes every element.
    ''' </summary>
    Public MotorCodes As Short() = {0, 0, 0}
    Public MotorPowers As Double() = {0, 0, 0}
    Public MotorFactors As Double() = {0, 0, 0}
    Public DropVoltage As Double = 4
End Class

Public Class TisPanel
    Public Description As String = ""
    Public Note As String = ""
    Public Backup As Short
    Public SectionMinIndex As Short       ' 0..18
    Public PEandN As Short
    Public INtoIB As Short
    Public Terminals As Short
    Public NR As Short = 1
    Public ElectricalQuantity As Short
    ''' <summary>(sector, sub-series) bits cleared in the 548-byte block; every other bit is set.</summary>
    Public ClearedBits As New List(Of (Sector As Integer, SubSeries As Integer))
    Public DiffFlags As Byte = &HFF       ' byte 547: &H4 S, &H2 A, &H1 AC; a cleared bit disables
    Public Standard As Short = 1          ' 0 = 898, other = 947
    Public InMinIndex As Short            ' 0..43
    Public IcuIcs As Short                ' 0 = ICU, other = ICS
    Public MaxSerie As Short
    Public CabinetDataCount As Short
    Public AuxCircuitCount As Short
    Public Legend52Count As Short
    Public Legend4Count As Short
End Class

''' <summary>
''' The defaults make a valid device record; IdSymbol 21 is the symbol the tests expect to find
''' unchanged in ID_SYMBOL.
''' </summary>
Public Class TisDevice
    Public Description As String = ""
    Public Note As String = ""
    Public Tag As String = "L1L2L3"       ' 30 bytes, read as LINE_PHASES
    Public PolesIndex As Short = 2        ' 0..5: 4000, 3300, 3000, 2000, 1100, 1000
    Public Power As Double = 1
    Public KC As Double = 1
    Public KU As Double = 1
    Public Kvar As Short                  ' 0 = KW
    Public CosPhi As Double = 0.9
    Public Current As Double = 16
    Public LengthUpstream As Double = 10
    Public LengthDownstream As Double
    Public MaxDrop As Double = 4
    Public Cable As Short() = {1, 1, 1}   ' a valid triple; 4/1/1 is the busbar
    Public BusbarKey As String = ""       ' 14 bytes, KEYBLIND for the busbar
    Public Insulator As Short             ' 0 = PVC
    Public DistanceCode As Short
    Public TemperatureIndex As Short = 4  ' 0..10
    Public NPass As Short = 1
    Public GroupedCircuits As Short = 1
    Public KUser As Double = 1
    Public SectionF As Short = 5          ' section indexes 0..18
    Public SectionN As Short = 5
    Public SectionPE As Short = 5
    Public ConductorsF As Short = 1
    Public ConductorsN As Short = 1
    Public ConductorsPE As Short = 1
    Public Icrsys As Double = 1           ' the magnetic calibration
    Public PhaseCalibration As Double     ' VALUE_ADJUSTING_PHASE_CALIBRATION = this / Icrsys
    Public ResidualCurrent As Double
    Public MagneticCurrent As Double      ' ADJUSTING_MAGNETIC = this / Icrsys
    Public NeutralCurrent As Double       ' PROTEZIONE_NEUTRO = this / MagneticCurrent
    Public ResidualDelay As Double
    Public MagneticDelay As Double
    Public ThermalTime As Double
    Public EnergiaCostante As Short
    Public ArticleLocked As Short
    Public SectionLocked As Short
    Public IdSymbol As Short = 21
    Public Article As String = ""         ' 20 bytes
    Public Diff As String = ""            ' 20 bytes
    Public GE As Short
    Public Terminals As Short
    Public LinkInternal As Double
    Public QtaCont As Short
    Public QtaScat As Short
    Public Access1 As Short
    Public Access2 As Short
    Public Panel As Short                 ' zero-based
    Public MeasureCount As Short
    Public LegendCount As Short
    ''' <summary>
    ''' WriteDevice writes these after the device's own record, recursively.
    ''' </summary>
    Public Children As New List(Of TisDevice)
End Class
