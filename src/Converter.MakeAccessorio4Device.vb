' Turns one device block's group code, two quantity counts and two accessory selectors into
' accessory rows on lcMODALITA_ACCESSORIDataTable, then looks up a file name keyed by the
' accumulated configuration value. MakeAccessorio4Device first folds the quantities down for
' certain groups. A single Select Case on GROUP then picks which quantity and accessory branches
' apply. Each branch that fires sets a master/slave pair, adds one row tagged with ID_BLOCCO and
' adds a fixed weight to a running total. That total is matched against Num_Blocco_AUX in
' lcdtTIS_BLOCCHI_AUSILIARI_SRC to fill the ByRef NOME_FILE, and the Boolean result reports only
' whether an exception was caught.
Imports System
Imports System.Data
Imports dzNet


Partial Public Class Converter

    ''' <summary>
    ''' Returns True when the whole pass completes and False when an exception is caught and logged,
    ''' so False does not mean that no rows were added. NOME_FILE is output only, and its incoming
    ''' value is discarded. QtaCont and QtaScat are ByVal, so the folding below changes local copies
    ''' and never the caller's values. A GROUP matched by no Case adds nothing and leaves the total
    ''' at 0, so the method returns True with an empty NOME_FILE.
    ''' </summary>
    Private Function MakeAccessorio4Device(ByVal GROUP As Integer, ByVal QtaCont As Integer, ByVal QtaScat As Integer, ByVal Access1 As Integer, ByVal Access2 As Integer, ByVal ID_BLOCCO As Integer, ByRef NOME_FILE As String) As Boolean
        Try
            ' Every branch shares the current master and slave id, and each
            ' AddMODALITA_ACCESSORIRow call reads whatever was assigned just before it, so a fresh
            ' pair must be set before each add.
            Dim c_master As Integer
            Dim c_slave_id As Integer
            ' c_rs1 and c_rs2 are never reassigned after being set to 0, so every row written here
            ' carries zero in both of its last two columns.
            Dim c_rs1 As Integer
            Dim c_rs2 As Integer

            ' Accumulates one weight per accessory chosen. The weights used are 2, 4, 8, 16, 32,
            ' 64, 512, 1024, 2048, 4096 and 8192, and they are added rather than combined bitwise.
            ' The final sum becomes the lookup key for NOME_FILE.
            Dim Configurazione As Integer

            Me.Ins2Log("Converter.MakeAccessorio4Device", "Start procedure")

            c_master = 0
            c_slave_id = 0
            c_rs1 = 0
            c_rs2 = 0

            Configurazione = 0

            ' Cleared up front so the caller sees an empty string when the total stays 0, when no
            ' auxiliary row matches, or when an exception is thrown before the lookup assigns a
            ' value.
            NOME_FILE = ""


            ' Caps the quantities at two units for the listed groups while keeping their mix. A
            ' QtaCont-only pair becomes QtaCont 2, a QtaScat-only pair becomes QtaScat 2, and any
            ' mix becomes one of each. For example, QtaCont 2 and QtaScat 3 sum to 5 and neither
            ' is 0, so both become 1. Sums of 2 or less pass through untouched.
            Select Case GROUP

                ' Group 916 is folded here even though its rows come from its own Case further
                ' down. Groups outside this list are not folded, so their sum-based Cases below
                ' simply match nothing when the total exceeds their highest Case.
                Case 2, 4, 12, 14, 16, 22, 26, 28, 30, 32, 42, 902, 914, 916
                    If QtaCont + QtaScat >= 3 Then
                        If QtaCont = 0 Then
                            QtaScat = 2
                        ElseIf QtaScat = 0 Then
                            QtaCont = 2
                        Else
                            QtaCont = 1
                            QtaScat = 1
                        End If
                    End If

            End Select


            ' Main dispatch: only one Case runs for a given GROUP. Within it, the quantity Select
            ' runs before the Access1 and Access2 Selects, which fixes the order in which rows are
            ' appended to the table.
            Select Case GROUP

                ' Same list as the folding step minus 916. Each quantity unit is written as its
                ' own row, so after folding there are at most two quantity rows. For example,
                ' GROUP 2 with QtaCont 2 and QtaScat 1 folds to 1 and 1. That gives (57,314) +32
                ' and (58,312) +64. Access1 2 then adds (61,344) +4 and Access2 1 adds (68,406)
                ' +16, so the key is 116.
                Case 2, 4, 12, 14, 16, 22, 26, 28, 30, 32, 42, 902, 914
                    If QtaCont > 0 Then
                        ' The loop index, not the count, picks the pair: the first QtaCont unit
                        ' uses master 57 and the second uses master 58.
                        For i As Integer = 1 To QtaCont
                            Select Case i
                                Case 1
                                    c_master = 57
                                    c_slave_id = 314
                                    ' With one of each kind, the two rows add 32 + 64 = 96, the
                                    ' same total as two of a single kind.
                                    Configurazione = Configurazione + 32
                                Case 2
                                    c_master = 58
                                    c_slave_id = 314
                                    Configurazione = Configurazione + 64
                            End Select
                            ' Called once per loop pass, outside the inner Select, so each unit
                            ' adds a row with the pair just assigned.
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Next
                    End If

                    If QtaScat > 0 Then
                        ' QtaScat runs in the reverse order of QtaCont: its first unit is master
                        ' 58 (+64) and its second is master 57 (+32). A single QtaScat unit
                        ' therefore yields 64 while a single QtaCont unit yields 32, which lets
                        ' the lookup key tell them apart.
                        For i As Integer = 1 To QtaScat
                            Select Case i
                                Case 1
                                    c_master = 58
                                    c_slave_id = 312
                                    Configurazione = Configurazione + 64
                                Case 2
                                    c_master = 57
                                    c_slave_id = 312
                                    Configurazione = Configurazione + 32
                            End Select
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Next
                    End If

                    ' Access1 values 1, 2 and 3 each add one row with master 61 and a distinct
                    ' weight (2, 4 and 8). A value of 4 is accepted but adds nothing, the same as
                    ' any unlisted value.
                    Select Case Access1
                        Case 1
                            c_master = 61
                            c_slave_id = 342
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 61
                            c_slave_id = 344
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 61
                            c_slave_id = 347
                            Configurazione = Configurazione + 8
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                    End Select

                    ' Only Access2 = 1 contributes in these groups, through master 68 and weight
                    ' 16; values 2 and 3 are explicit no-ops.
                    Select Case Access2
                        Case 1
                            c_master = 68
                            c_slave_id = 406
                            Configurazione = Configurazione + 16
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                        Case 3
                    End Select

                ' These groups use the combined quantity as a single selector instead of writing a
                ' row per unit. A total of 1 writes slave 302 and a total of 2 writes slave 303,
                ' both with master 56 and the same +32, so the key cannot tell one unit from two.
                ' Because this list is not folded, a total of 3 or more adds no quantity row and
                ' no weight. Access2 is not read here at all.
                Case 102, 104, 106, 108, 112, 114, 116, 122, 124, 126
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    ' Master 60 serves every Access1 option in this family of groups. Option 1
                    ' adds 2 while options 2, 3 and 4 all add 4, so those three produce the same
                    ' key and differ only in the slave id written: 328 for option 2 and 332 for
                    ' options 3 and 4.
                    Select Case Access1
                        Case 1
                            c_master = 60
                            c_slave_id = 323
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 60
                            c_slave_id = 328
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                ' Quantity and Access1 handling match the previous group list; the only difference
                ' is the Access2 block below.
                Case 202, 204, 206, 208, 212, 214, 216, 222, 224, 226
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access1
                        Case 1
                            c_master = 60
                            c_slave_id = 323
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 60
                            c_slave_id = 328
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    ' Access2 = 1 is listed but does nothing in these groups, unlike the later
                    ' lists where it adds (55,282) and +16. Options 2 and 3 add master 55 with
                    ' slaves 286 and 287, and both add 8192.
                    Select Case Access2
                        Case 1
                        Case 2
                            c_master = 55
                            c_slave_id = 286
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 55
                            c_slave_id = 287
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                ' Quantity totals up to 3 are accepted here, with a total of 3 writing slave 304.
                ' For example, GROUP 142 with a total of 3, Access1 4 and Access2 3 adds (56,304)
                ' +32, (60,332) +4 and (55,287) +8192, giving a key of 8228.
                Case 132, 134, 142, 144, 146, 342, 344, 346
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 56
                            c_slave_id = 304
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access1
                        Case 1
                            c_master = 60
                            c_slave_id = 323
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 60
                            c_slave_id = 328
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    ' Here all three Access2 options write a row. Option 1 gives slave 282 and
                    ' +16, while options 2 and 3 give slaves 286 and 287 with +8192 each.
                    Select Case Access2
                        Case 1
                            c_master = 55
                            c_slave_id = 282
                            Configurazione = Configurazione + 16
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 55
                            c_slave_id = 286
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 55
                            c_slave_id = 287
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                ' Same as the previous list with one extra quantity step: a total of 4 writes
                ' slave 305, and any higher total adds nothing for quantities.
                Case 152, 154, 156, 162, 164, 166, 352, 354, 356, 362, 364, 366, 552, 554, 556, 562, 564, 566
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 56
                            c_slave_id = 304
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 56
                            c_slave_id = 305
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access1
                        Case 1
                            c_master = 60
                            c_slave_id = 323
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 60
                            c_slave_id = 328
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access2
                        Case 1
                            c_master = 55
                            c_slave_id = 282
                            Configurazione = Configurazione + 16
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 55
                            c_slave_id = 286
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 55
                            c_slave_id = 287
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                ' Handling for this list is the same as the one before it, including totals 1 to
                ' 4, the Access1 mapping and all three Access2 options; groups 910 and 912 are
                ' routed here.
                Case 172, 174, 176, 182, 184, 186, 192, 194, 196, 372, 374, 382, 384, 392, 394, 402, 404, 572, 574, 582, 584, 592, 594, 602, 604, 910, 912
                    Select Case QtaCont + QtaScat

                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 56
                            c_slave_id = 304
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 56
                            c_slave_id = 305
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access1
                        Case 1
                            c_master = 60
                            c_slave_id = 323
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 60
                            c_slave_id = 328
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 4
                            c_master = 60
                            c_slave_id = 332
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access2
                        Case 1
                            c_master = 55
                            c_slave_id = 282
                            Configurazione = Configurazione + 16
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 55
                            c_slave_id = 286
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 55
                            c_slave_id = 287
                            Configurazione = Configurazione + 8192
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                ' These groups ignore QtaCont and QtaScat entirely and use their own masters and
                ' larger weights. For example, Access1 1 with Access2 1 adds (62,1052) +512, then
                ' (63,1062) +1024 and (66,1082) +4096, for a key of 5632.
                Case 712, 714, 716, 718, 720
                    Select Case Access1
                        Case 1
                            c_master = 62
                            c_slave_id = 1052
                            Configurazione = Configurazione + 512
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 64
                            c_slave_id = 1072
                            Configurazione = Configurazione + 2048
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                        Case 4
                    End Select
                    ' Access2 = 1 is the only case in this method that writes two rows. c_master
                    ' and c_slave_id are reassigned between the two adds, so setting the second
                    ' pair before the first add would lose the (63,1062) row and write (66,1082)
                    ' twice.
                    Select Case Access2
                        Case 1
                            c_master = 63
                            c_slave_id = 1062
                            Configurazione = Configurazione + 1024
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                            c_master = 66
                            c_slave_id = 1082
                            Configurazione = Configurazione + 4096
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                        Case 3
                    End Select

                Case 904 'ESPANSIONE TANK
                    ' Only the quantity total counts here: a total of 1 or 2 gives slave 302 or
                    ' 303 with +32. Neither accessory selector is read, so the key is either 32 or
                    ' 0.
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                Case 906 'ESPANSIONE TANK PLUS
                    ' Handled exactly like 904: a total of 1 or 2 gives a single master-56 row and
                    ' +32, while larger totals and both accessory selectors are ignored.
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                Case 908
                    ' Totals 1 to 3 map to slaves 302, 303 and 304. Access1 honours only options 1
                    ' and 2, options 3 and 4 do nothing, and Access2 is not read.
                    Select Case QtaCont + QtaScat
                        Case 1
                            c_master = 56
                            c_slave_id = 302
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 56
                            c_slave_id = 303
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                            c_master = 56
                            c_slave_id = 304
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select
                    Select Case Access1
                        Case 1
                            c_master = 60
                            c_slave_id = 323
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 60
                            c_slave_id = 328
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                        Case 4
                    End Select

                Case 916 'GENIUS_TREND
                    ' Unlike the other groups, 916 picks one row from the folded pair of counts
                    ' rather than from their sum. QtaScat 1 alone gives slave 1101 and QtaCont 1
                    ' alone gives 1102. Any two units (2+0, 1+1 or 0+2) give 1104, and every
                    ' branch uses master 57 and +32. For example, QtaCont 0 with QtaScat 4 folds
                    ' to 0 and 2, which reaches slave 1104.
                    Select Case QtaCont
                        Case 0
                            Select Case QtaScat
                                Case 1
                                    c_master = 57
                                    c_slave_id = 1101
                                    Configurazione = Configurazione + 32
                                    Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                                Case 2
                                    c_master = 57
                                    c_slave_id = 1104
                                    Configurazione = Configurazione + 32
                                    Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                            End Select
                        Case 1
                            Select Case QtaScat
                                Case 0
                                    c_master = 57
                                    c_slave_id = 1102
                                    Configurazione = Configurazione + 32
                                    Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                                Case 1
                                    c_master = 57
                                    c_slave_id = 1104
                                    Configurazione = Configurazione + 32
                                    Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                            End Select
                        Case 2
                            c_master = 57
                            c_slave_id = 1104
                            Configurazione = Configurazione + 32
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                    End Select

                    ' Access1 options 1 and 2 use master 61 with slaves 612 and 615 (+2 and +4).
                    ' Options 3 and 4 are no-ops, and Access2 is not read for this group.
                    Select Case Access1
                        Case 1
                            c_master = 61
                            c_slave_id = 612
                            Configurazione = Configurazione + 2
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 2
                            c_master = 61
                            c_slave_id = 615
                            Configurazione = Configurazione + 4
                            Me.lcMODALITA_ACCESSORIDataTable.AddMODALITA_ACCESSORIRow(ID_BLOCCO, c_master, c_slave_id, c_rs1, c_rs2)
                        Case 3
                        Case 4
                    End Select

            End Select

            ' A total of 0 means nothing was selected, so the lookup is skipped and NOME_FILE
            ' stays empty.
            If Configurazione > 0 Then
                ' Filters the source table to rows whose Num_Blocco_AUX equals the computed key.
                ' Like any LINQ query it is deferred, so it runs only when the For Each below
                ' enumerates it.
                Dim BLOCCHI_AUS As EnumerableRowCollection(Of DataRow) = From Row In lcdtTIS_BLOCCHI_AUSILIARI_SRC Where Row("Num_Blocco_AUX") = Configurazione Select Row
                ' Each match overwrites NOME_FILE, so when several rows match, the last one
                ' enumerated wins. When none match, NOME_FILE keeps its empty value.
                For Each r As DataRow In BLOCCHI_AUS
                    NOME_FILE = r("Nome_File")
                Next
            End If

            Me.Ins2Log("Converter.MakeAccessorio4Device", "End procedure")
            ' True means the pass finished, which includes the cases where no rows were added or
            ' no file name was found.
            Return True
        Catch ex As Exception
            ' Any exception from adding rows or from the lookup is logged with its message and
            ' stack trace and turned into False. Rows already appended stay in the table, and
            ' NOME_FILE keeps whatever was assigned before the failure.
            Me.Ins2Log("Converter.MakeAccessorio4Device", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString)
            Return False
        End Try
    End Function

End Class
