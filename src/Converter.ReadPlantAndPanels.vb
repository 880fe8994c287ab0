' Decodes the plant header and cabinet records of a binary project stream, held in a byte array,
' into key/value dictionaries, moving a shared ByRef cursor IndexB forward field by field. The
' stream has no field tags, so every read must happen in exactly this order. The integer Version,
' compared against fixed thresholds, decides which fields exist and how many bytes are skipped.
' ReadPlant fills lcDicPlant and then walks two or three graph blocks through ReadGraph;
' ReadCabinet fills the caller's panel dictionary and GroupDisables, then walks count-prefixed
' record lists through ReadCabinetData, ReadAuxCircuit and ReadLegenda and finally two more graph
' blocks. Each reader catches its own exceptions and reports failure as False, which its caller
' passes straight up, leaving IndexB wherever the failure occurred.
Partial Public Class Converter

#Region "Function Private"
#Region "Function Read PLANT"

    ''' <summary>
    ''' Reads the plant header starting at IndexB and leaves IndexB just past the last graph block.
    ''' Strings are an Int16 byte count followed by that many ASCII bytes; a count of zero or below
    ''' stores "" and consumes only the two count bytes. Fields absent from older Versions get
    ''' default values, so the same plant keys are filled whatever the version.
    ''' </summary>
    Private Function ReadPlant(ByVal BF() As Byte, ByRef IndexB As Integer, ByVal Version As Integer) As Boolean
        Dim ByteH As Short
        Dim SingleH As Double
        Dim StrH As String
        Try
            Ins2Log("Converter.ReadPlant", "Start procedure")
            ' Leading bytes are skipped unread: 4 from &H330000, then 8 always, then 4 more from
            ' &H510000, so for Version &H510000 the company names start 16 bytes past the entry
            ' position.
            If Version >= &H330000 Then
                IndexB += 4
            End If
            IndexB += 8

            If Version >= &H510000 Then
                IndexB += 4
            End If

            ' The two company name strings exist only from &H510000; older streams get empty
            ' values and consume nothing here.
            If Version >= &H510000 Then 'nome azienda e nome azienda 2
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
                If ByteH > 0 Then
                    ' Under ASCII decoding, any byte above 127 comes out as '?'.
                    StrH = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                    IndexB += ByteH
                    lcDicPlant.Add("Nome_Azienda", StrH)
                Else
                    lcDicPlant.Add("Nome_Azienda", "")
                End If
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
                If ByteH > 0 Then
                    StrH = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                    IndexB += ByteH
                    lcDicPlant.Add("Nome_Azienda2", StrH)
                Else
                    lcDicPlant.Add("Nome_Azienda2", "")
                End If
            Else
                lcDicPlant.Add("Nome_Azienda", "")
                lcDicPlant.Add("Nome_Azienda2", "")
            End If


            ' The project name string is present in every version.
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    'progetto
            If ByteH > 0 Then
                StrH = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                IndexB += ByteH
                lcDicPlant.Add("Progetto", StrH)
            Else
                lcDicPlant.Add("Progetto", "")
            End If
            ' From &H330000 three more length-prefixed strings follow the project name; older
            ' streams store empty values and consume nothing.
            If Version >= &H330000 Then 'a un certo punto non ci sono più queste variabili di quadro

                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    'esecutore
                If ByteH > 0 Then
                    StrH = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                    IndexB += ByteH
                    lcDicPlant.Add("Esecutore", StrH)
                Else
                    lcDicPlant.Add("Esecutore", "")
                End If
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    'coordinatore
                If ByteH > 0 Then
                    StrH = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                    IndexB += ByteH
                    lcDicPlant.Add("Coordinatore", StrH)
                Else
                    lcDicPlant.Add("Coordinatore", "")
                End If
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    'disegno
                If ByteH > 0 Then
                    StrH = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                    IndexB += ByteH
                    lcDicPlant.Add("Disegno", StrH)
                Else
                    lcDicPlant.Add("Disegno", "")
                End If

            Else
                lcDicPlant.Add("Esecutore", "")
                lcDicPlant.Add("Coordinatore", "")
                lcDicPlant.Add("Disegno", "")
            End If

            ' From here each advance comes before its read, and the read does not move IndexB, so
            ' the next advance is what steps over the value just read; this first advance skips 2
            ' unread bytes. Moving a read across an advance shifts every later field.
            IndexB += 2   'tensione di default tris-
            ByteH = BitConverter.ToInt16(BF, IndexB)
            ' 380 and 415 are stored as 400; any other value is kept as read.
            Select Case ByteH
                Case 380, 415
                    ByteH = 400
            End Select
            lcDicPlant.Add("Voltage_3F", ByteH)

            IndexB += 2   'tensione di default monofase
            ByteH = BitConverter.ToInt16(BF, IndexB)
            ' 220 and 230 fall through unchanged, 127 becomes 132, and any other value is kept.
            Select Case ByteH
                Case 220, 230
                Case 127
                    ByteH = 132
            End Select
            lcDicPlant.Add("Voltage_1F", ByteH)
            ' These two advances step over the single-phase voltage just read plus 4 more bytes,
            ' so the earthing flag sits 6 bytes after the start of that voltage.
            IndexB += 2   'classe di default
            IndexB += 4   'formula di verifica termica

            ByteH = BitConverter.ToInt16(BF, IndexB)
            IndexB += 2
            ' 0 means TT-S; any other value, negatives included, means TT.
            If ByteH = 0 Then
                lcDicPlant.Add("Earthing_System", "TT-S")
            Else
                lcDicPlant.Add("Earthing_System", "TT")
            End If

            ByteH = BitConverter.ToInt16(BF, IndexB)
            IndexB += 2
            ' The raw value is shifted by one and remapped: raw 2 hits Case 3 and stores 6, raw 6
            ' and 7 both store 7, and raw -1 stores 0. A raw value outside -1..7 adds no
            ' CabinConfiguration key at all.
            Select Case ByteH + 1
                Case 1 : lcDicPlant.Add("CabinConfiguration", 1)
                Case 2 : lcDicPlant.Add("CabinConfiguration", 3)
                Case 3 : lcDicPlant.Add("CabinConfiguration", 6)
                Case 4 : lcDicPlant.Add("CabinConfiguration", 2)
                Case 5 : lcDicPlant.Add("CabinConfiguration", 5)
                Case 6 : lcDicPlant.Add("CabinConfiguration", 4)
                Case 7 : lcDicPlant.Add("CabinConfiguration", 7)
                Case 8 : lcDicPlant.Add("CabinConfiguration", 7)
                Case 0 : lcDicPlant.Add("CabinConfiguration", 0)
            End Select

            ' The configuration value was already consumed, so this skips 2 more unread bytes and
            ' Icc3F starts 4 bytes after the configuration field's start.
            IndexB += 2   'Icc 3F
            SingleH = System.BitConverter.ToDouble(BF, IndexB)
            lcDicPlant.Add("Icc3F", SingleH)
            IndexB += 8

            SingleH = System.BitConverter.ToDouble(BF, IndexB)
            lcDicPlant.Add("IccFN", SingleH)
            IndexB += 8


            ' Acc, An, Ucc and Pcu are each read before the advance that steps over them.
            ByteH = BitConverter.ToInt16(BF, IndexB)
            lcDicPlant.Add("Acc", ByteH)

            IndexB += 2   'Cos Fi
            ByteH = System.BitConverter.ToInt16(BF, IndexB)
            lcDicPlant.Add("An", ByteH)

            IndexB += 2   'Ucc
            SingleH = System.BitConverter.ToDouble(BF, IndexB)
            lcDicPlant.Add("Ucc", SingleH)

            IndexB += 8   'Pcu
            ' CShort rounds to the nearest whole number with ties to even (12.5 gives 12) and
            ' throws an OverflowException outside -32768..32767, which ends the read with False.
            ByteH = CShort(BitConverter.ToDouble(BF, IndexB))
            lcDicPlant.Add("Pcu", ByteH)

            ' Next come three motor codes (Int16), then three P values and three K values
            ' (doubles), each advancing as it is read: 6 + 24 + 24 = 54 bytes stored as
            ' Motore1..3, PMotore1..3 and KMotore1..3.
            IndexB += 8    'Pcu
            For i As Integer = 1 To 3
                ByteH = BitConverter.ToInt16(BF, IndexB)
                lcDicPlant.Add("Motore" & i, ByteH)
                IndexB += 2
            Next i
            For i As Integer = 1 To 3
                SingleH = BitConverter.ToDouble(BF, IndexB)
                lcDicPlant.Add("PMotore" & i, SingleH)
                IndexB += 8
            Next i
            For i As Integer = 1 To 3
                SingleH = BitConverter.ToDouble(BF, IndexB)
                lcDicPlant.Add("KMotore" & i, SingleH)
                IndexB += 8
            Next i

            ' A block of unread bytes: 202 from &H320000, 12 before.
            If Version >= &H320000 Then
                IndexB += 202
            Else
                IndexB += 12
            End If

            ' From &H330000 a 32-byte block is skipped before the double stored as
            ' DROP_VOLTAGE_PLANT; older streams default it to 3.
            If Version >= &H330000 Then 'Aggiunto per il DROP_VOLTAGE_PLANT
                IndexB += 32 'DMotore(3) come double
                SingleH = BitConverter.ToDouble(BF, IndexB)
                lcDicPlant.Add("DROP_VOLTAGE_PLANT", SingleH)
                IndexB += 8
            Else
                lcDicPlant.Add("DROP_VOLTAGE_PLANT", 3)
            End If

            ' READ NUMBER OF GRAPH
            If ReadGraph(BF, IndexB, Version) = False Then Return (False)


            'creo il doppio delle partenze, poi se necessario sovrascrivo
            If ReadGraph(BF, IndexB, Version) = False Then Return (False)

            ' Two graph blocks follow the plant header in every version and a third from &H320000;
            ' nothing from them is kept, but each must be walked to find where the following data
            ' begins.
            If Version >= &H320000 Then
                'creo il doppio delle partenze, poi se necessario sovrascrivo
                If ReadGraph(BF, IndexB, Version) = False Then Return (False)
            End If
            Ins2Log("Converter.ReadPlant", "End procedure")
            Return True
        Catch ex As Exception
            ' Any exception, such as a read past the end of BF, is logged and turns into False;
            ' IndexB keeps whatever it was advanced to before the failure.
            Ins2Log("Converter.ReadPlant", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
        End Try
        Return False
    End Function


#End Region
#Region "Function Read GRAPH"

    ''' <summary>
    ''' Walks one count-prefixed block of graphic entities without storing anything, only to move
    ''' IndexB past it. Each entity is an Int16 type and a fixed 16 bytes, plus a tail that depends
    ''' on the type; types other than 6, 11, 16, 21 and 26 have no tail. A count of zero or below
    ''' consumes only the 2 count bytes.
    ''' </summary>
    Private Function ReadGraph(ByVal BF() As Byte, ByRef IndexB As Integer, ByVal Version As Integer) As Boolean
        Dim ByteH As Short
        Dim Qta As Short
        Dim TRep As Integer
        Dim OV As Integer
        Try
            Ins2Log("Converter.ReadGraph", "Start procedure")
            Qta = BitConverter.ToInt16(BF, IndexB) : IndexB += 2 ' leggi il numero di entità della rete grafica.

            If Qta > 0 Then 'ogni entità
                For i As Integer = 1 To Qta
                    ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2 'leggi il Tipo di entità
                    TRep = ByteH  'tipo elemento

                    'ogni entità contine 2punti alta/bassa 
                    IndexB += 16   'riposiziono 'indice dopo la x/y ,class e colori vari, colori x/y di testo
                    ' Example: a type 21 entity with a 5-byte joint name and a 3-byte IEC class
                    ' string spans 2 + 16 + 8 + 2 + 5 + 18 + 2 + 3 = 56 bytes, and a type 26
                    ' polygon with 3 points spans 2 + 16 + 6 + 2 + 12 = 38 bytes.
                    Select Case TRep
                        Case 1  'se entità è testo, fine.
                        Case 6, 11 'se entità è click button o pulsante
                            '1 bit selezionato, collego con giunto, giunto numerico
                            IndexB += 6
                        Case 16 'se entità è Morsetto passante
                            '1 bit selezionato, collego con giunto, serie del morsetto, num settore
                            IndexB += 8
                        Case 21 'se entità è linea
                            '1bit selezionato,  num settore
                            IndexB += 8
                            ' Both strings inside a line entity are skipped using their Int16
                            ' length prefix, so their contents are never decoded.
                            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2 'leggi la lunghezza del nome giunto
                            IndexB += ByteH 'riposiziono 'indice dopo il nome del giunto (se collegata)
                            IndexB += 18 'riposiziono 'indice dopo 1 bit selezionato, corrente, giunto numerico e stringa "nullo", 4 byte di codice apparecchio
                            'sub serie, index nome morsetto serie, serie morsetto
                            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2 'leggi la lunghezza della in classe IEC
                            IndexB += ByteH 'riposiziono 'indice dopo  in classe IEC

                        Case 26 'se entità è poligono
                            IndexB += 6 'wid,pr,pol,des,1bit selezionato,  num settore
                            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2 'leggi la lunghezza della matrice numerica
                            OV = ByteH
                            ' Each point takes 4 bytes; a point count of zero or below skips none.
                            For K As Integer = 1 To OV
                                IndexB += 4   'Punto toplogico
                            Next K
                    End Select

                Next i
            End If
            'fine ciclo di lettura delle entità della rete grafica
            Ins2Log("Converter.ReadGraph", "End procedure")
            Return True 'esco senza errori
        Catch ex As Exception
            Ins2Log("Converter.ReadGraph", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
        End Try
        Return False

    End Function


#End Region
#Region "Function Read Cabinet Generic"
    ''' <summary>
    ''' Reads one cabinet record into DicPanel and adds each disabled group number to
    ''' Group4Panel.Group, leaving IndexB past the cabinet's trailing graph blocks. DicPanel is a
    ''' Dictionary, whose Add throws if the key is already present, so filling the same dictionary
    ''' twice ends at the first repeated key with False. Two coded fields are indexes into the local
    ''' tables below; an index outside its table also throws and gives False.
    ''' </summary>
    Private Function ReadCabinet(ByVal BF() As Byte, ByRef IndexB As Integer, ByVal Version As Integer, ByVal DicPanel As Dictionary(Of String, Object), ByVal Group4Panel As GroupDisables) As Boolean
        ' Lookup tables indexed by raw codes from the stream: In_min holds 19 entries (0..18) and
        ' Formulario_sez holds 44 (0..43).
        Dim In_min() As Double = {1.5, 2.5, 4, 6, 10, 16, 25, 35, 50, 70, 95, 120, 150, 185, 240, 300, 400, 500, 630}
        Dim Formulario_sez() As Double = {0.16, 0.25, 0.4, 0.5, 0.63, 1, 1.6, 2, 2.5, 3, 4, 6, 6.3, 8, 10, 13, 14, 16, 18, 20, 23, 25, 32, 40, 50, 63, 80, 100, 125, 160, 200, 250, 320, 400, 500, 630, 800, 1000, 1250, 1600, 2000, 2500, 3200, 4000}
        Dim Info As String
        Dim Serie As Boolean
        Dim TotM As Integer
        Dim HRow As Integer
        Dim Dif1, Dif2 As Boolean
        Dim ByteH As Short
        Dim Ho, Ho2 As Integer

        Dim Temp1 As Integer
        Dim ByteL As Byte
        Dim IndBit As Integer
        Dim IndByte As Integer
        Dim i1 As Short
        Dim idx As Short
        Dim Selected As Boolean
        Try
            Ins2Log("Converter.ReadCabinet", "Start procedure")
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
            If ByteH > 0 Then
                Info = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                IndexB += ByteH
                DicPanel.Add("Descri", Info)
            Else
                DicPanel.Add("Descri", "")
            End If

            ' The Note string exists only from &H320000; older streams store "".
            If Version >= &H320000 Then 'Aggiunto per la sovrascrittura della colonna in_min
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
                If ByteH > 0 Then
                    Info = System.Text.Encoding.ASCII.GetString(BF, IndexB, ByteH)
                    IndexB += ByteH
                    DicPanel.Add("Note", Info)
                Else
                    DicPanel.Add("Note", "")
                End If
            Else
                DicPanel.Add("Note", "")
            End If
            ' BACKUP and the next code are each read before their advance; the code picks Sez_min
            ' from In_min, so raw 3 stores 6.
            ByteH = BitConverter.ToInt16(BF, IndexB)
            DicPanel.Add("BACKUP", ByteH)
            IndexB += 2   'back up
            ByteH = BitConverter.ToInt16(BF, IndexB)
            DicPanel.Add("Sez_min", In_min(ByteH))
            IndexB += 2   'tipo di serie

            ' Section_PE and Section_N always get the same value: 1 when the flag is 0, otherwise
            ' 3.
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
            If ByteH = 0 Then
                DicPanel.Add("Section_PE", 1)
                DicPanel.Add("Section_N", 1)
            Else
                DicPanel.Add("Section_PE", 3)
                DicPanel.Add("Section_N", 3)
            End If

            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
            If ByteH = 0 Then
                DicPanel.Add("INtoIB", 1)
            Else
                DicPanel.Add("INtoIB", 2)
            End If

            ' Morsetti is read, then 4 bytes are advanced before NR and 4 more before the value
            ' kept as Ho2, so the three reads sit 4 bytes apart.
            ByteH = BitConverter.ToInt16(BF, IndexB)
            DicPanel.Add("Morsetti", ByteH)
            IndexB += 2   'tipo morsetto
            IndexB += 2
            ByteH = BitConverter.ToInt16(BF, IndexB)
            DicPanel.Add("NR", ByteH)
            Ho = ByteH
            IndexB += 2   'n ripetizioni
            IndexB += 2   'morsetto 1 o 2
            ByteH = BitConverter.ToInt16(BF, IndexB)
            Ho2 = ByteH
            IndexB += 2   ' grandezza elettrica
            ' GE is 1 only when Ho2 is 1 and NR is not 1: NR 2 with Ho2 1 gives 1, NR 1 with Ho2 1
            ' gives 0.
            If Ho2 = 1 And Not (Ho = 1) Then
                DicPanel.Add("GE", 1)
            Else
                DicPanel.Add("GE", 0)
            End If

            ' The sector bitmap is decoded at IndexB without advancing; the 548-byte advance below
            ' skips it afterwards. Sector i1 (1..91) and sub-series idx (1..6) use bit i1 * 6 +
            ' idx counted from bit 0 of byte 0: sector 1, sub-series 2 is bit 8, byte 1, mask 1;
            ' sector 91, sub-series 6 is bit 552, byte 69, mask 1. A cleared bit stores its Serie
            ' key as False and marks the sector Selected.
            Info = ""
            HRow = -1
            ' Each sector's counter starts at 21 = 1 + 2 + ... + 6 and loses idx for every cleared
            ' bit, so it reaches 0 only when all six sub-series of a sector up to 27 are cleared.
            Dim Temp8(91) As Integer
            For i1 = 1 To 91
                Temp8(i1) = 21
                Dif1 = False
                Dif2 = False
                Selected = False
                For idx = 1 To 6 ' 6 per settore
                    IndBit = ((i1 * 6) + idx)
                    IndByte = IndBit \ 8
                    IndBit = IndBit Mod 8
                    ByteL = 1
                    ByteL = ByteL << (IndBit And &H7)
                    Serie = ((BF(IndByte + IndexB) And ByteL) <> 0)
                    If Not Serie Then
                        Selected = True
                        DicPanel.Add("Serie_" & i1 & "_Sottoserie_" & idx, Serie)
                        Temp1 = 0
                        If i1 <= 27 Then
                            Temp8(i1) -= idx
                            ' Clearing all six bits in one of the listed sectors disables a whole
                            ' group: sector 8 gives group 2 and sector 27 gives group 42; other
                            ' sectors up to 27 add no group here.
                            If Temp8(i1) <= 0 Then
                                Temp1 = 0
                                Select Case i1
                                    Case 8 'SpaziatoreRettifilare
                                        Temp1 = 2
                                    Case 12 'SpaziatoreArticolato
                                        Temp1 = 4
                                    Case 14 'SpaziatoreReverse
                                        Temp1 = 12
                                    Case 16
                                        Temp1 = 14
                                    Case 18
                                        Temp1 = 16
                                    Case 20
                                        Temp1 = 22
                                    Case 22
                                        Temp1 = 26
                                    Case 21
                                        Temp1 = 28
                                    Case 23
                                        Temp1 = 30
                                    Case 26
                                        Temp1 = 32
                                    Case 27
                                        Temp1 = 42
                                End Select
                                If Temp1 > 0 Then
                                    DicPanel.Add("DisableGroup_" & Temp1, Serie)
                                    Group4Panel.Group.Add(Temp1)
                                End If

                            End If
                            ' Dif1 and Dif2 record that sub-series 2 and 3 of this sector were
                            ' cleared; they feed the Modules choice below and are set only for
                            ' sectors up to 27.
                            Select Case idx
                                Case 2 : Dif1 = True
                                Case 3 : Dif2 = True
                            End Select
                        Else
                            Temp1 = 0
                            ' Above sector 27, every cleared bit disables a group of its own.
                            Temp1 = GetGroup60_Magg_27(i1, idx)
                            If Temp1 > 0 Then
                                DicPanel.Add("DisableGroup_" & Temp1, Serie)
                                Group4Panel.Group.Add(Temp1)
                            End If
                        End If
                    End If
                Next idx
                ' Modules is decided by the first sector up to 27 that has some, but not all six,
                ' bits cleared; once HRow leaves -1, later sectors are ignored. Sub-series 2
                ' cleared without 3 gives 2, both gives 0, anything else gives 1. When no sector
                ' decides, Modules is 1.
                If HRow = -1 And Selected Then
                    If i1 <= 27 And Temp8(i1) > 0 Then
                        If Dif1 And Not Dif2 Then
                            DicPanel.Add("Modules", 2)
                            HRow = 2
                        ElseIf Dif1 And Dif2 Then
                            DicPanel.Add("Modules", 0)
                            HRow = 0
                        Else
                            DicPanel.Add("Modules", 1)
                            HRow = 2
                        End If
                    End If
                End If
            Next i1
            If HRow = -1 Then DicPanel.Add("Modules", 1)

            ' The last of the 548 bitmap bytes, at offset 547, holds three enable flags, and a
            ' cleared flag marks that differential type disabled. A byte of 5 (binary 101) stores
            ' "5-" as AbilDiff, leaves S and AC enabled and disables A.
            ByteH = BF(IndexB + 547)
            DicPanel.Add("AbilDiff", String.Format("{0:X}-", ByteH))
            If (ByteH And &H4) = 0 Then
                DicPanel.Add("Diff_S_DISABLED", True)
            Else
                DicPanel.Add("Diff_S_DISABLED", False)
            End If
            If (ByteH And &H2) = 0 Then
                DicPanel.Add("Diff_A_DISABLED", True)
            Else
                DicPanel.Add("Diff_A_DISABLED", False)
            End If
            If (ByteH And &H1) = 0 Then
                DicPanel.Add("Diff_AC_DISABLED", True)
            Else
                DicPanel.Add("Diff_AC_DISABLED", False)
            End If
            ' Only now does IndexB move past the whole 548-byte block, which is why the reads
            ' above are all relative to the unchanged IndexB.
            IndexB += 548
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
            If ByteH = 0 Then
                DicPanel.Add("Standard_947_898", 898)
            Else
                DicPanel.Add("Standard_947_898", 947)
            End If
            ' The code is shifted for older streams before it indexes Formulario_sez: by 4 below
            ' &H310000, by 6 below &H320000, and not at all otherwise. Raw 2 from a stream older
            ' than &H310000 becomes index 6 and stores 1.6.
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
            If Version < &H310000 Then 'prima delle modifiche fatte per aggiungere uno standard 
                ByteH += 4
            ElseIf Version < &H320000 Then 'quando è stato aggiunto lo standard 870-2-2
                ByteH += 6
            End If
            DicPanel.Add("In_min", Formulario_sez(ByteH))

            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
            If ByteH = 0 Then
                DicPanel.Add("I_ICU_ICS", "ICU")
            Else
                DicPanel.Add("I_ICU_ICS", "ICS")
            End If
            ' 14 unread bytes, then from &H320000 a fixed block of 3429 unread bytes (38 + 4 x 255
            ' + 4 + 512 + 6 + 255 + 8 + 255 + 56 + 255 + 1020).
            IndexB += 14
            If Version >= &H320000 Then 'Aggiunta globale
                IndexB += 38
                IndexB += (255)
                IndexB += (255)
                IndexB += (255)
                IndexB += (255)
                IndexB += 4
                IndexB += 512
                IndexB += 6
                IndexB += 255
                IndexB += 8
                IndexB += (255)
                IndexB += 56
                IndexB += (255)
                IndexB += 1020
            End If
            If Version >= &H330000 Then
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2
                DicPanel.Add("Max_Serie", ByteH)
            Else
                DicPanel.Add("Max_Serie", 0)
            End If

            ' Each list below is an Int16 count followed by that many records; a count of zero or
            ' below reads no records, and the first failing record stops the cabinet with False.
            TotM = 0
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    ' Qta Mms
            TotM = ByteH
            If TotM > 0 Then
                For T_M As Integer = 1 To TotM
                    If Not ReadCabinetData(BF, IndexB, Version) Then
                        Ins2Log("Converter.ReadCabinet", "============== EXITING by MAGS  ==============")
                        Return False
                    End If
                Next T_M
            End If
            'AUX CIRCUIT
            TotM = 0
            ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    ' Qta Mms AuxCircuit
            TotM = ByteH
            If TotM > 0 Then
                For T_M As Integer = 1 To TotM
                    If Not ReadAuxCircuit(BF, IndexB, Version) Then
                        Ins2Log("Converter.ReadCabinet", "============== EXITING by AuxCircuit  ==============")
                        Return False
                    End If
                Next T_M
            End If


            ' From &H330000 two legend lists follow, and at these versions ReadLegenda treats each
            ' record as 459 bytes.
            If Version >= &H330000 Then
                TotM = 0
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    ' Qta legenda 52 righe
                TotM = ByteH
                If TotM > 0 Then
                    For T_M As Integer = 1 To TotM
                        If Not ReadLegenda(BF, IndexB, Version) Then
                            Ins2Log("Converter.ReadCabinet", "============== EXITING by Legenda  ==============")
                            Return False
                        End If
                    Next T_M
                End If

                TotM = 0
                ByteH = BitConverter.ToInt16(BF, IndexB) : IndexB += 2    ' Qta legenda 4 righe
                TotM = ByteH
                If TotM > 0 Then
                    For T_M As Integer = 1 To TotM
                        If Not ReadLegenda(BF, IndexB, Version) Then
                            Ins2Log("Converter.ReadCabinet", "============== EXITING by Legenda  ==============")
                            Return False
                        End If
                    Next T_M
                End If
            End If

            ' Two graph blocks close the cabinet, so IndexB ends at whatever follows it.
            If ReadGraph(BF, IndexB, Version) = False Then Return (False)
            If ReadGraph(BF, IndexB, Version) = False Then Return (False)

            Ins2Log("Converter.ReadCabinet", "End procedure")
            Return True 'esco senza errori
        Catch ex As Exception
            ' This also catches table index errors and repeated DicPanel keys, both of which end
            ' the cabinet with False.
            Ins2Log("Converter.ReadCabinet", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Skips one legend record without storing anything. The parameters are Object, so the
    ''' additions and comparisons are late-bound, and the ByRef IndexB is copied back into the
    ''' caller's Integer on return. For Version at or above &amp;H330000, the case in which
    ''' ReadCabinet calls it, the record is 32 + 51 + 74 + 2 + 50 x 6 = 459 bytes.
    ''' </summary>
    Private Function ReadLegenda(ByVal BF As Object, ByRef IndexB As Object, ByVal Version As Object) As Boolean
        Try
            Ins2Log("Converter.ReadLegenda", "Start procedure")
            IndexB += 32 'leggi le prime tre stringhe multilingua per la definizione delle colonne della selezione

            If Version >= &H320000 Then 'la versione 3.15 non ha 4 lingue ma solo 3
                IndexB += 51 'quindi aggiungendo il quarto campo avrà lo stesso index della versione 3.16
            End If

            IndexB += 74 'leggi le prime tre stringhe di LEGENDA (Normativa, Standard, Schema) multilingua e zoom rapporto per la definizione delle colonne della selezione

            If Version >= &H330000 Then 'a partire dalla 3.49 ttutto ok, numpe solo per 3.48
                IndexB += 2
            End If


            ' The record ends with fifty fixed 6-byte entries, 300 bytes in all.
            For i As Integer = 1 To 50
                IndexB += 6  'la prima multilingua, la seconda vuota
            Next i
            Ins2Log("Converter.ReadLegenda", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.ReadLegenda", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Moves IndexB past one 32-byte cabinet data record ("Qta Mms"); nothing is kept. It returns
    ''' True unless an exception occurs.
    ''' </summary>
    Private Function ReadCabinetData(ByVal BF() As Byte, ByRef IndexB As Integer, ByVal Version As Integer) As Boolean
        Try
            Ins2Log("Converter.ReadCabinetData", "Start procedure")
            IndexB += 32
            Ins2Log("Converter.ReadCabinetData", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.ReadCabinetData", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Moves IndexB past one 16-byte auxiliary circuit record ("Qta Mms AuxCircuit"); nothing is
    ''' kept. It returns True unless an exception occurs.
    ''' </summary>
    Private Function ReadAuxCircuit(ByVal BF() As Byte, ByRef IndexB As Integer, ByVal Version As Integer) As Boolean
        Try
            Ins2Log("Converter.ReadAuxCircuit", "Start procedure")
            IndexB += 16
            Ins2Log("Converter.ReadAuxCircuit", "End procedure")
            Return True
        Catch ex As Exception
            Ins2Log("Converter.ReadAuxCircuit", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Gives the disabled group of a cleared sub-series bit in a sector above 27, numbered sector x
    ''' 10 + 2 x sub-series (sector 34, sub-series 1 gives 342), and 0 for sectors up to 27.
    ''' </summary>
    Private Function GetGroup60_Magg_27(ByVal i1 As Short, ByVal idx As Short) As Integer
        ' Sector 28 yields groups 282..292 and sector 91 yields 912..922.
        If i1 > 27 Then
            Return i1 * 10 + 2 * idx
        End If
        Return 0
    End Function
#End Region
#End Region
End Class
