' Parses one device record from a TIS binary buffer into a string-keyed dictionary, appends it to
' the shared lcDicDevices array, and then parses the device's children from the same buffer by
' calling itself. The buffer is read strictly in order through the ByRef cursor IndexB, using
' fixed-size numbers, Int16 length-prefixed ASCII strings, fixed-width text fields and skipped
' blocks. Some fields are present only when Version reaches given thresholds. Raw codes are mapped
' through small lookup tables and a nested Select into cable, installation-group and
' installation-type IDs. Measures, legends and graph data are handed to ReadMesure, ReadLegenda
' and ReadGraph at the current offset, and shared panel state in lcPanelNInt, lcDicPanels and
' lcDicPlant is read or updated. An unmapped code, an unsupported version, a failing helper or any
' exception makes the call return False.
Partial Public Class Converter

    '####################################################'
    '####################################################'
    '############### CONVERT TIS FILE MULTI   ###########'
    '####################################################'
    '####################################################'

    'Dictionary per tutti i dati

    ''' <summary>
    ''' Legge tutti i dati 
    ''' </summary>
    ''' <param name="BF"></param>
    ''' <param name="IndexB"></param>
    ''' <param name="Version"></param>
    ''' <param name="NDevice">Numero progressivo del dispositivo nell'impianto</param>
    ''' <param name="NParent">Numero constante nel file TIS per il dispositivo padre</param>
    ''' <returns></returns>
    Private Function ReadDevice(ByVal BF() As Byte, ByRef IndexB As Integer _
        , ByVal Version As Integer, ByVal NDevice As Integer, ByVal NParent As Long) As Boolean
        ' Every read below indexes BF directly, so a record cut short raises an exception when a
        ' read goes past the end of the buffer, and so does a code outside a lookup table. The
        ' Catch logs that exception and turns it into a False result instead of letting it reach
        ' the caller.
        Try
            Ins2Log("Converter.ReadDevice", "Start procedure")
            Dim lcDic As Dictionary(Of String, Object)

            'DESCRIZIONE SEZIONE
            If lcDicDevices Is Nothing Then
                ' The dictionary is created and stored before any field is parsed, so a device
                ' always sits in lcDicDevices ahead of the children it reads later by recursion.
                ' If parsing fails further down, the partly filled dictionary stays in the array.
                ReDim lcDicDevices(0)
                lcDicDevices(0) = New Dictionary(Of String, Object)
                lcDic = lcDicDevices(0)
            Else
                ' ReDim Preserve grows the array by exactly one slot and keeps the existing
                ' entries. For example, with three devices already stored (upper bound 2), the
                ' array grows to upper bound 3 and the new dictionary goes into slot 3.
                Dim lcUBoud As Integer = lcDicDevices.GetUpperBound(0)
                ReDim Preserve lcDicDevices(lcUBoud + 1)
                lcDicDevices(lcUBoud + 1) = New Dictionary(Of String, Object)
                lcDic = lcDicDevices(lcUBoud + 1)
            End If

            'DA TUTTOR.INI 
            'AVS_OCCUPATO= - 5 linee libere
            lcDic.Add("ID_BLOCCO", -1)
            ' Dictionary.Add throws on a duplicate key, so each key in this method is added
            ' exactly once on every path. These defaults are set here because the binary record
            ' does not supply them.
            lcDic.Add("BLOCK_Z", -1)
            lcDic.Add("BLOCK_MF", -1)
            lcDic.Add("BLOCK_L", -1)
            lcDic.Add("N_TRF", 0)
            lcDic.Add("Block_Type", "")
            lcDic.Add("CHANGE_PANEL", 0)
            lcDic.Add("FIXED_BLOCK_MF", 0)
            ' NDevice is supplied by the caller, not read from the buffer, so the ID only reflects
            ' the order in which this converter numbers devices.
            lcDic.Add("ID", NDevice) 'Assegno l'ID che nel file TIS non si ritrova

            ' The three tables translate Int16 indexes read from the file into stored values. For
            ' example, pole index 2 gives 3000, temperature index 2 gives 20, and section index 3
            ' gives 6. An index outside a table's bounds throws, and the Catch turns that into
            ' False.
            Dim lcNPolesArray() As Integer = New Integer() {4000, 3300, 3000, 2000, 1100, 1000}
            Dim lcInstallTemperatureArray() As Integer = {10, 15, 20, 25, 30, 35, 40, 45, 50, 55, 60}
            Dim lcLNXSectionArray() As Double = {1.5, 2.5, 4, 6, 10, 16, 25, 35, 50, 70, 95, 120, 150, 185, 240, 300, 400, 500, 630}

            Dim IXTMP As Int16
            Dim StrTmp As String

            ' Two leading bytes of the record are skipped before the description's length prefix.
            IndexB += 2
            'DESCRIZIONE SEZIONE
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' Strings in this format are an Int16 byte count followed by that many ASCII bytes. A
            ' count of 5 moves the cursor 2 + 5 = 7 bytes in total.
            IndexB += 2
            ' A count of zero or less adds an empty description and reads no text bytes, so the
            ' cursor moves only past the two-byte prefix.
            If IXTMP > 0 Then
                StrTmp = System.Text.Encoding.ASCII.GetString(BF, IndexB, IXTMP)
                IndexB += IXTMP
                lcDic.Add("Description", CastString(StrTmp))
            Else
                lcDic.Add("Description", "")
            End If

            'NOTE
            If Version >= 3276800 Then
                ' NOTE has the same length-prefixed layout but exists only when Version is at
                ' least 3276800. Older files get an empty note without the cursor moving.
                IXTMP = BitConverter.ToInt16(BF, IndexB)
                IndexB += 2
                If IXTMP > 0 Then
                    StrTmp = System.Text.Encoding.ASCII.GetString(BF, IndexB, IXTMP)
                    IndexB += IXTMP
                    lcDic.Add("NOTE", CastString(StrTmp))
                Else
                    lcDic.Add("NOTE", "")
                End If
            Else
                lcDic.Add("NOTE", "")
            End If

            'ABAG.RM
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' This length-prefixed block is skipped without decoding: the cursor moves past its
            ' two-byte count and then past that many bytes.
            IndexB += 2
            IndexB += IXTMP
            'TAG
            IXTMP = 30
            ' The field is a fixed 30-byte ASCII block with no length prefix. IXTMP is set to 30
            ' just above, so the Else branch is never taken.
            If IXTMP > 0 Then
                StrTmp = System.Text.Encoding.ASCII.GetString(BF, IndexB, IXTMP)
                IndexB += IXTMP
                lcDic.Add("LINE_PHASES", CastString(StrTmp))
            Else
                lcDic.Add("LINE_PHASES", "")
            End If
            'NBOB.NPOLI
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The Int16 is used as a zero-based index into lcNPolesArray: 0 gives 4000 and 5 gives
            ' 1000. Any other value throws and ends the parse with False.
            lcDic.Add("ID_POLES", lcNPolesArray(IXTMP))
            IndexB += 2
            'POT.KW
            Dim lcTmpV As Double = BitConverter.ToDouble(BF, IndexB)
            ' POWER, KC and KU are three consecutive 8-byte doubles, and the cursor advances 8
            ' after each read.
            lcDic.Add("POWER", lcTmpV)
            IndexB += 8
            'KC
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("KC", lcTmpV)
            IndexB += 8
            'KU
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("KU", lcTmpV)
            IndexB += 8
            'NBOB.NKVAR
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            IndexB += 2
            ' Only a stored 0 selects KW; every other value, negative ones included, gives KVAR.
            If IXTMP = 0 Then
                lcDic.Add("UNITA", "KW")
            Else
                lcDic.Add("UNITA", "KVAR")
            End If
            'COS_PHI_MEDIO
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            ' After this double, a 32-byte block is skipped before the current value is read.
            lcDic.Add("COS_PHI_MEDIO", lcTmpV)
            IndexB += 8

            'COEFFICENTI_UTILIZZO
            IndexB += 32

            'CORR.BLOC.A
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            ' The following 104 bytes are skipped unread before the upstream length.
            lcDic.Add("CURRENT", lcTmpV)
            IndexB += 8
            'BLINDO.SBAR
            IndexB += 104

            'LUNG.TRAT
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            ' The upstream length, downstream length and maximum voltage drop are read as three
            ' back-to-back doubles.
            lcDic.Add("LINK_TO_UPSTREAM", lcTmpV)
            IndexB += 8
            'LUNG_TRATTO_VALLE_[m]
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("LINK_TO_DOWNSTREAM", lcTmpV)
            IndexB += 8
            'DELTAV.MAX
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("DROP_VOLTAGE_MAX_LINE", lcTmpV)
            IndexB += 8

            '#########################################################################
            '############## ID_CABLE_TYPE                               ###############
            '############## ID_INSTALLATION_GROUP                       ###############
            '############## ID_INSTALLATION_TYPE                        ###############
            '#########################################################################
            Dim lcIT1, lcIT2, lcIT3 As Integer
            ' Every branch of the Select below either assigns all three IDs or returns, so they
            ' are always set when the code reaches the Add calls after it.
            Dim lcIdCableType, lcIdInstallGroup, lcIdInstallType As Integer

            ' Three consecutive Int16 codes form a key. The first picks the outer branch, the
            ' second the middle branch and the third the inner branch.
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcIT1 = IXTMP '0-valore di partenza in TIS
            IndexB += 2
            IXTMP = BitConverter.ToInt16(BF, IndexB) 'Materiale
            lcIT2 = IXTMP
            IndexB += 2
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcIT3 = IXTMP
            IndexB += 2

            ' The triple is mapped case by case to the cable type, installation group and
            ' installation type. For example, codes 2, 1, 5 give 3, 32, 450, and codes 3, 2, 10
            ' give 5, 52, 1000. Several inner codes can share one result: 1, 1, 1 and 1, 1, 2 both
            ' give 1, 11, 100.
            Select Case lcIT1
                Case Is = 1
                    Select Case lcIT2
                        Case Is = 1
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 11
                                    lcIdInstallType = 100

                                Case Is = 2
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 11
                                    lcIdInstallType = 100

                                Case Is = 3
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 14
                                    lcIdInstallType = 140

                                Case Is = 4
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 11
                                    lcIdInstallType = 110

                                Case Is = 5
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 11
                                    lcIdInstallType = 120

                                Case Else
                                    ' A combination that is not listed stops the parse here with
                                    ' False. The cursor has already passed the three codes, but
                                    ' the rest of this record and its children are left unread.
                                    Return False
                            End Select

                        ' Under outer code 1, middle code 2 accepts inner codes 1 to 14. All of
                        ' them give group 13 except 14, which gives group 15.
                        Case Is = 2
                            'VALIDATE
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 150

                                Case Is = 2
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 150

                                Case Is = 3
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 160

                                Case Is = 4
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 170

                                Case Is = 5
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 230

                                Case Is = 6
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 240

                                Case Is = 7
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 250

                                Case Is = 8
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 180

                                Case Is = 9
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 190

                                Case Is = 10
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 260

                                Case Is = 11
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 200

                                Case Is = 12
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 270

                                Case Is = 13
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 13
                                    lcIdInstallType = 280

                                Case Is = 14
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 15
                                    lcIdInstallType = 210
                                Case Else
                                    Return False

                            End Select
                        Case Is = 3
                            'PVC_ALLUMINIO
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 12
                                    lcIdInstallType = 130

                                Case Is = 2
                                    lcIdCableType = 1
                                    lcIdInstallGroup = 12
                                    lcIdInstallType = 130
                                Case Else
                                    Return False

                            End Select
                        Case Else
                            Return False
                    End Select
                ' Outer code 2 always yields cable type 3. Only the group and installation type
                ' vary with the middle and inner codes.
                Case Is = 2
                    Select Case lcIT2
                        Case Is = 1
                            'PVC_RAME
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 650

                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 37
                                    lcIdInstallType = 630

                                Case Is = 3
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 37
                                    lcIdInstallType = 640

                                Case Is = 4
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 650

                                    'TRAY
                                Case Is = 5
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 450
                                Case Is = 6
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 490
                                Case Is = 7
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 530
                                Case Is = 8
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 33
                                    lcIdInstallType = 610
                                Case Is = 9
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 33
                                    lcIdInstallType = 620
                                Case Else
                                    Return False

                            End Select
                        Case Is = 2
                            'MGC-MIC
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 660
                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 660
                                Case Is = 3
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 670
                                Case Is = 4
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 700
                                Case Is = 5
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 720
                                Case Is = 6
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 740
                                Case Is = 7
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 760
                                Case Else
                                    Return False

                            End Select
                        Case Is = 3
                            'MGC-TOT
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 680
                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 680
                                Case Is = 3
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 710
                                Case Is = 4
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 730
                                Case Else
                                    Return False
                            End Select
                        Case Is = 4
                            'MICC-MIC
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 690
                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 690
                                Case Is = 3
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 34
                                    lcIdInstallType = 750
                                Case Else
                                    Return False
                            End Select
                        Case Is = 5
                            'XLPE
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 31
                                    lcIdInstallType = 340
                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 31
                                    lcIdInstallType = 340
                                Case Is = 3
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 31
                                    lcIdInstallType = 340
                                Case Is = 4
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 31
                                    lcIdInstallType = 350
                                Case Else
                                    Return False
                            End Select
                        Case Is = 6
                            'MULTICAVO_RAME
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 400
                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 400
                                Case Is = 3
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 410
                                Case Is = 4
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 420
                                Case Is = 5
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 460
                                Case Is = 6
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 480
                                Case Is = 7
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 32
                                    lcIdInstallType = 400
                                Case Else
                                    Return False
                            End Select
                        Case Is = 7
                            'SBARRE_CANALI
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 35
                                    lcIdInstallType = 770
                                Case Is = 2
                                    lcIdCableType = 3
                                    lcIdInstallGroup = 35
                                    lcIdInstallType = 770
                                Case Else
                                    Return False
                            End Select
                        Case Else
                            Return False
                    End Select
                ' Outer code 3 always yields cable type 5. Under middle code 4, the group changes
                ' with the inner code (57, 53 or 54), not only the installation type.
                Case Is = 3
                    Select Case lcIT2
                        Case Is = 1
                            'FG7OH1
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 51
                                    lcIdInstallType = 800
                                Case Is = 2
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 51
                                    lcIdInstallType = 800
                                Case Is = 3
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 51
                                    lcIdInstallType = 810
                                Case Is = 4
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 51
                                    lcIdInstallType = 820
                                Case Is = 5
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 51
                                    lcIdInstallType = 830
                                Case Else
                                    Return False

                            End Select
                        Case Is = 2
                            'N07G_N7_OH_OR7H_R
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 840
                                Case Is = 2
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 840
                                Case Is = 3
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 850
                                Case Is = 4
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 920
                                Case Is = 5
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 960
                                Case Is = 6
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 870
                                Case Is = 7
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 880
                                Case Is = 8
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 980
                                Case Is = 9
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 890
                                Case Is = 10
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 1000
                                Case Is = 11
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 860
                                Case Is = 12
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 930
                                Case Is = 13
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 52
                                    lcIdInstallType = 950
                                Case Else
                                    Return False

                            End Select
                        Case Is = 3
                            'FG16OM16
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1120
                                Case Is = 2
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1120
                                Case Is = 3
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1140
                                Case Is = 4
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1130
                                Case Is = 5
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1150
                                Case Is = 6
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1160
                                Case Is = 7
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1170
                                Case Is = 8
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1180
                                Case Is = 9
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1190
                                Case Is = 10
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1200
                                Case Is = 11
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1210
                                Case Is = 12
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1220
                                Case Else
                                    Return False

                            End Select
                        Case Is = 4
                            'N07GD
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 57
                                    lcIdInstallType = 1090
                                Case Is = 2
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 57
                                    lcIdInstallType = 1090
                                Case Is = 3
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 57
                                    lcIdInstallType = 1100
                                Case Is = 4
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 53
                                    lcIdInstallType = 1070
                                Case Is = 5
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 53
                                    lcIdInstallType = 1080
                                Case Is = 6
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 54
                                    lcIdInstallType = 1110
                                Case Else
                                    Return False

                            End Select
                        Case Is = 5
                            'PLUTO_600V
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 5
                                    lcIdInstallGroup = 55
                                    lcIdInstallType = 1230
                                Case Else
                                    Return False

                            End Select
                        Case Else
                            Return False
                    End Select
                ' Outer code 4 accepts only the single triple 4, 1, 1, which gives 7, 70, 7000.
                ' This is the one combination tested again below for KEYBLIND.
                Case Is = 4
                    Select Case lcIT2
                        Case Is = 1
                            'FEP105_OH
                            Select Case lcIT3
                                Case Is = 1
                                    lcIdCableType = 7
                                    lcIdInstallGroup = 70
                                    lcIdInstallType = 7000
                                Case Else
                                    Return False

                            End Select
                        Case Else
                            Return False
                    End Select
                Case Else
                    Return False
            End Select

            '############## FINE CONVERSIONE CAVO- POSA_CAVI - TIPO INSTALLAZIONE
            'LINK_CABLE_TYPE          
            lcDic.Add("ID_CABLE_TYPE", lcIdCableType)
            'LINK_INSTALLATION_GROUP
            lcDic.Add("ID_INSTALLATION_GROUP", lcIdInstallGroup)
            'LINK_INSTALLATION_TYPE
            lcDic.Add("ID_INSTALLATION_TYPE", lcIdInstallType)

            ' The 14-byte field is stored as KEYBLIND only for the 7, 70, 7000 result, so this key
            ' is absent from every other device's dictionary.
            If lcIdCableType = 7 And lcIdInstallGroup = 70 And lcIdInstallType = 7000 Then
                StrTmp = ""
                StrTmp = System.Text.Encoding.ASCII.GetString(BF, IndexB, 14)
                lcDic.Add("KEYBLIND", CastString(StrTmp))
            End If

            ' These 14 bytes are consumed for every device, whether or not KEYBLIND was read from
            ' them, so later offsets stay aligned.
            IndexB += 14 '14 Byte di blindo

            'ISOLANTI.CAVO
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            IndexB += 2
            ' A stored 0 means PVC and any other value means EPR. The two bytes skipped right
            ' after are not read.
            If IXTMP = 0 Then
                lcDic.Add("LINK_TO_INSULATOR", "PVC")
            Else
                lcDic.Add("LINK_TO_INSULATOR", "EPR")
            End If
            IndexB += 2
            Dim lcTTemp As Int16 = BitConverter.ToInt16(BF, IndexB)
            ' The stored code is replaced by a distance value: 1 gives 25, 2 gives 50 and 3 gives
            ' 100. Zero and any unknown code both give 0.
            Select Case lcTTemp
                Case Is = 0
                    lcTTemp = 0
                Case Is = 1
                    lcTTemp = 25 '25
                Case Is = 2
                    lcTTemp = 50 '50
                Case Is = 3
                    lcTTemp = 100 '100
                Case Else
                    lcTTemp = 0
            End Select
            lcDic.Add("Dist", lcTTemp)
            IndexB += 2

            'TEMPERATURE.POSA
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The Int16 indexes lcInstallTemperatureArray, which is valid from 0 to 10. For
            ' example, 0 gives 10 and 10 gives 60.
            lcDic.Add("Temperature", lcInstallTemperatureArray(IXTMP))
            IndexB += 2
            'NPASS
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' NPASS and GROUPED_CIRCUITS are stored exactly as read, with no range check.
            lcDic.Add("NPASS", IXTMP)
            IndexB += 2
            'CIRCUITI.RAGGR.
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("GROUPED_CIRCUITS", IXTMP)
            'NON SI HA CORRISPONDENZA IN QUANTO ALLA RICHIESTA WEB VERRA DECISO CON KC O KU 
            IndexB += 2
            'K.UTENTE
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            ' The user coefficient is a raw double, stored without conversion.
            lcDic.Add("K_USER", (lcTmpV))
            IndexB += 8
            'SEZ.FASI
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The phase, neutral and earth section codes all index lcLNXSectionArray, which is
            ' valid from 0 to 18. For example, index 0 gives 1.5 and index 18 gives 630.
            lcDic.Add("LINK_SECTION_F", lcLNXSectionArray(IXTMP))
            IndexB += 2
            'SEZ.NEUTRO
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("LINK_SECTION_N", lcLNXSectionArray(IXTMP))
            IndexB += 2
            'SEZ.TERRA
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("LINK_SECTION_PE", lcLNXSectionArray(IXTMP))
            IndexB += 2
            'N.COND.FASE/CORDA
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The three conductor counts are stored as raw Int16 values in phase, neutral, earth
            ' order.
            lcDic.Add("LINK_NUMBER_OF_F", IXTMP)
            IndexB += 2
            'N.COND.NEUTRO
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("LINK_NUMBER_OF_N", IXTMP)
            IndexB += 2
            'N.COND.TERRA
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("LINK_NUMBER_OF_PE", IXTMP)
            ' After the earth conductor count, 176 bytes are skipped before the protection
            ' parameters.
            IndexB += 2
            '176 BYTES
            '#########################################################################
            IndexB += 176

            'PARAMETRI PROTEZIONI TIPO MAG
            'Ol= ICRSYS (Taratura Magnetica)
            Dim ICRSYS As Double = BitConverter.ToDouble(BF, IndexB)
            ' ICRSYS is the divisor for two ratios below. It is read first but stored nowhere
            ' itself.
            IndexB += 8

            '.NR.REL.POT.CORR.DISPERSIONE
            Dim lcTempV As Double = BitConverter.ToDouble(BF, IndexB)
            ' The next double is not stored directly; it is divided by ICRSYS to get a ratio.
            IndexB += 8
            '.AJUSTING.PHASE.CALIBRATION
            If ICRSYS <> 0 Then
                ' For example, 300 over an ICRSYS of 100 gives 3. A zero ICRSYS stores 0 instead
                ' of dividing by zero.
                lcDic.Add("VALUE_ADJUSTING_PHASE_CALIBRATION", lcTempV / ICRSYS)
            Else
                lcDic.Add("VALUE_ADJUSTING_PHASE_CALIBRATION", 0)
            End If
            '.VALUE.RESIDUAL..CURRENT
            IndexB += 8
            '.Ajusting magnetic 
            Dim lcTempI As Double = BitConverter.ToDouble(BF, IndexB)
            ' This double is read after 8 skipped bytes and is stored as it is.
            lcDic.Add("VALUE_RESIDUAL_CURRENT", lcTempI)
            IndexB += 8

            '13.CORRENTE.CRIT.TER
            Dim lcIcr As Double = BitConverter.ToDouble(BF, IndexB)
            ' Both values are read before either ratio is built, because the neutral ratio uses
            ' lcIcr as its divisor.
            IndexB += 8
            '14.PROTEZ_NEUTRO
            Dim lcIcrN As Double = BitConverter.ToDouble(BF, IndexB)
            IndexB += 8
            'TARATURA_MAGNETICA
            If ICRSYS <> 0 Then
                ' For example, lcIcr 1000 with ICRSYS 100 gives 10. Zero ICRSYS stores 0.
                lcDic.Add("ADJUSTING_MAGNETIC", lcIcr / ICRSYS)
            Else
                lcDic.Add("ADJUSTING_MAGNETIC", 0)
            End If
            'PROTEZ_NEUTRO
            If lcIcr <> 0 Then
                ' For example, lcIcrN 500 over lcIcr 1000 gives 0.5. A zero lcIcr stores 0 instead
                ' of dividing.
                lcDic.Add("PROTEZIONE_NEUTRO", lcIcrN / lcIcr)
            Else
                lcDic.Add("PROTEZIONE_NEUTRO", 0)
            End If

            'DELAY.RES.CURR
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            ' The three delay and time values are consecutive raw doubles.
            lcDic.Add("DELAY_RESIDUAL_CURRENT", lcTmpV)
            IndexB += 8
            'RITARDO.MAGNETICO
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("MAGNETIC_DELAY", lcTmpV)
            IndexB += 8
            'TEMPO.TERMICO
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("TEMPO_TERMICO", lcTmpV)
            IndexB += 8
            'ENERGIA.COSTANTE
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' ENERGIA_COSTANTE is a raw Int16 flag or code, not a double.
            lcDic.Add("ENERGIA_COSTANTE", IXTMP)
            IndexB += 2
            '###########################  Alcune memorie di CORRENTE DI FASE  ###########################
            IndexB += 20
            ' After a fixed 20-byte skip, files with Version at least 3342336 carry 2 extra bytes
            ' here.
            If Version >= 3342336 Then IndexB += 2

            ' The two blocking flags exist only when Version is at least 5312512. Only a stored 1
            ' counts as blocked, and older files default both flags to 0.
            If Version >= 5312512 Then
                'BLOC.ART. - 1 Se bloccato
                IXTMP = BitConverter.ToInt16(BF, IndexB)
                IndexB += 2
                If IXTMP = 1 Then
                    lcDic.Add("ARTICLE_BLOCKED", 1)
                Else
                    lcDic.Add("ARTICLE_BLOCKED", 0)
                End If
                'BLOC.SEZ - 1 Se bloccata
                IXTMP = BitConverter.ToInt16(BF, IndexB)
                IndexB += 2
                If IXTMP = 1 Then
                    lcDic.Add("SECTION_BLOCKED", 1)
                Else
                    lcDic.Add("SECTION_BLOCKED", 0)
                End If

            Else
                lcDic.Add("ARTICLE_BLOCKED", 0)
                lcDic.Add("SECTION_BLOCKED", 0)
            End If

            '######################### Parte Symb, Code, Version, Line  ####################################

            'DISEGNO.SIMB
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The symbol number is followed by 2 bytes that are skipped unread.
            lcDic.Add("ID_SYMBOL", IXTMP)
            IndexB += 2
            'STATO.FIBRATO
            IndexB += 2
            ' ARTICLE and DIFF are two fixed 20-byte ASCII fields placed back to back. Each If is
            ' always true because IXTMP is set to 20 just before it.
            IXTMP = 20
            If IXTMP > 0 Then
                StrTmp = System.Text.Encoding.ASCII.GetString(BF, IndexB, IXTMP)
                IndexB += IXTMP
                lcDic.Add("ARTICLE", CastString(StrTmp))
            Else
                lcDic.Add("ARTICLE", "")
            End If
            IXTMP = 20
            If IXTMP > 0 Then
                StrTmp = System.Text.Encoding.ASCII.GetString(BF, IndexB, IXTMP)
                IndexB += IXTMP
                lcDic.Add("DIFF", CastString(StrTmp))
            Else
                lcDic.Add("DIFF", "")
            End If
            'PREFERITO.
            IndexB += 28
            'GE.MOS
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' After a 28-byte skip, GE and TERMINALS are two consecutive raw Int16 values.
            lcDic.Add("GE", IXTMP)
            IndexB += 2
            'MORSE.UTIL
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("TERMINALS", IXTMP)
            IndexB += 2

            'Counter_Lenght_Link_Internal
            IndexB += 16

            ' After 16 skipped bytes, this double is the internal link length. Another 64 bytes
            ' are skipped after it.
            lcTmpV = BitConverter.ToDouble(BF, IndexB)
            lcDic.Add("LINK_INTERNAL", lcTmpV)
            IndexB += 8

            '#############################################################################################
            '#############################################################################################
            IndexB += 64
            '#############################################################################################
            '#############################################################################################

            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The four Int16 counters come in a fixed order and are stored as read.
            lcDic.Add("QtaCont", IXTMP)
            IndexB += 2
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("QtaScat", IXTMP)
            IndexB += 2
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("Access1", IXTMP)
            IndexB += 2
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            lcDic.Add("Access2", IXTMP)
            IndexB += 2
            ' Newer files, with Version at least 3342336, have 2 unused bytes here.
            If Version >= 3342336 Then IndexB += 2 'Not Used
            Dim lcI As Integer
            ' Records from files with Version below 3211264 are not parsed past this point, and
            ' the call returns False.
            If Version >= 3211264 Then 'N.Q.Q.
                'N.Q.D. 
                IXTMP = BitConverter.ToInt16(BF, IndexB)
                ' The file stores the panel number counting from 0, and the dictionary keeps it
                ' counting from 1. So a stored 0 becomes PANEL_ID 1, and lookups further down
                ' subtract 1 again for lcDicPanels.
                lcDic.Add("PANEL_ID", IXTMP + 1)
                IndexB += 2
                'N.MISURE
                IXTMP = BitConverter.ToInt16(BF, IndexB)
                Dim lcNMisure As Integer = IXTMP
                IndexB += 2
                'MISURE
                If lcNMisure > 0 Then
                    ' The loop variable only counts iterations; each call parses one measure
                    ' starting at the current IndexB. Parsing continues from IndexB after these
                    ' calls, so the layout depends on where they leave the cursor.
                    For lcM As Integer = 1 To lcNMisure
                        lcI = ReadMesure(BF, IndexB, Version)
                        ' A zero result from any helper is treated as failure. It skips the final
                        ' log and the True assignment by jumping to the label, so the call returns
                        ' False.
                        If lcI = 0 Then
                            ReadDevice = False
                            GoTo lb_Creturn
                        End If
                    Next
                End If

                'LEGENDA
                Dim lcNLegenda As Integer
                ' The legend count uses the same pattern as the measures: an Int16 count, then one
                ' helper call per entry. A count of zero or less reads no entries.
                IXTMP = BitConverter.ToInt16(BF, IndexB)
                lcNLegenda = IXTMP
                IndexB += 2
                If lcNLegenda > 0 Then
                    For lcL As Integer = 1 To lcNLegenda
                        lcI = ReadLegenda(BF, IndexB, Version)
                        If lcI = 0 Then
                            ReadDevice = False
                            GoTo lb_Creturn
                        End If
                    Next
                End If

                ' Exactly one graph block follows the legends, whatever the counts were.
                lcI = ReadGraph(BF, IndexB, Version)
                If lcI = 0 Then
                    ReadDevice = False
                    GoTo lb_Creturn
                End If

            Else
                ReadDevice = False
                GoTo lb_Creturn
            End If

            ' These fixed trailing bytes (16, plus 4 for Version at least 3342336, plus 6) sit
            ' between the graph block and the child count. They must be skipped for the count to
            ' be read at the right offset.
            IndexB += 16
            If Version >= 3342336 Then IndexB += 4
            IndexB += 6

            ' NParent is the ID of the calling device, and the top-level call passes 0, so Padre
            ' is 0 only for a device with no parent.
            lcDic.Add("Padre", NParent)
            ' Devices that have a parent always add one to their panel's counter in lcPanelNInt.
            ' lcPanelNInt is indexed by the one-based PANEL_ID, unlike lcDicPanels.
            If lcDic("Padre") <> 0 Then
                lcPanelNInt(lcDic("PANEL_ID")) = lcPanelNInt(lcDic("PANEL_ID")) + 1
            Else
                ' A device without a parent adds to the counter only when the shared plant
                ' dictionary's Earthing_System is "TT".
                If lcDicPlant("Earthing_System") = "TT" Then lcPanelNInt(lcDic("PANEL_ID")) = lcPanelNInt(lcDic("PANEL_ID")) + 1
            End If
            'PER IL QUADRO
            Dim sn As Integer = lcDicPanels(lcDic("PANEL_ID") - 1)("NR")
            lcDic.Add("NR", sn)

            'Inizializzazione dati
            IXTMP = BitConverter.ToInt16(BF, IndexB)
            ' The child count comes last in the record, so the children's bytes follow right after
            ' it in the buffer.
            lcDic.Add("Num_Figli", IXTMP)
            Dim lcMaxI As Integer = IXTMP
            IndexB += 2
            If lcMaxI > 0 Then
                For lcF As Integer = 1 To lcMaxI
                    ' lcNDevice is a counter shared across the whole recursion and is increased
                    ' before each child is read. This gives every device a unique, increasing ID
                    ' in depth-first order. Each child gets its number as NDevice and this
                    ' device's NDevice as NParent.
                    lcNDevice += 1
                    ' The recursive call consumes a child's full subtree before the next sibling's
                    ' bytes are read. Converting the Boolean result to Integer gives -1 for True
                    ' and 0 for False.
                    lcI = ReadDevice(BF, IndexB, Version, lcNDevice, NDevice)
                    ' The first failing child stops the loop. Its remaining siblings are not read,
                    ' and the failure reaches the top-level caller.
                    If lcI = 0 Then
                        ReadDevice = False
                        GoTo lb_Creturn
                    End If
                Next
            End If

            Ins2Log("Converter.ReadDevice", "End procedure")
            ' This point is reached only when every field, helper and child was read without a
            ' failure jump or exception. IndexB then sits just past this device's whole subtree.
            ReadDevice = True
' All failure jumps land here with ReadDevice already set to False, and they skip the End
' procedure log entry.
lb_Creturn:
        Catch ex As Exception
            ' The log line joins the exception message and the stack trace before the method
            ' returns False, so the caller sees only a failed result.
            Ins2Log("Converter.ReadDevice", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            ReadDevice = False
        End Try
    End Function

End Class
