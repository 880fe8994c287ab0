' Writes five in-memory tables back to a Jet database and assigns each device record a panel input
' number and a fixed block number. SaveDataTable fills a fresh DataSet from each target table,
' copies the rows of the matching lc...DataTable into it, and lets a command builder generate the
' SQL that Update runs. EvalDevice walks lcDicDevices in array order to derive PANEL_INPUT from
' parent links, marks cabin devices from the plant's CabinConfiguration, then sorts by panel and
' input to number blocks into FIXED_BLOCK_MF. Both log start, end and exceptions through Ins2Log
' and return False instead of throwing.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports dznet
Imports GartaLia.LogBox
Imports System.Data.OleDb
Imports System.Diagnostics.StackFrame

Partial Public Class Converter
    'add 201902_26
    'add 201902_12

    'add 201811_13
    ' SaveDataTable
    Private Function SaveDataTable()
        ' Has no As clause, so under Option Strict Off it returns Object holding True or False.
        ' The five tables are saved in a fixed order and the method stops at the first failure, so
        ' tables written before it stay written and later ones are not attempted.
        Try
            Ins2Log("Converter.SaveDataTable", "Start procedure")

            Dim ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & lcDBProjectPathWorking
            Dim oleConnection As OleDbConnection
            oleConnection = New OleDbConnection(ConnString)
            oleConnection.Open()

            Dim oleDataAdapter As New OleDbDataAdapter
            Dim sqlQuery As String
            Dim oleCommandBuilder As OleDbCommandBuilder
            Dim olaDataSet As DataSet

            Try
                sqlQuery = "SELECT * FROM ANA_BLOCCO"
                oleDataAdapter.SelectCommand = New OleDbCommand(sqlQuery, oleConnection)

                ' The command builder derives INSERT, UPDATE and DELETE commands from the SELECT;
                ' update and delete need a primary key or unique column in the table.
                oleCommandBuilder = New OleDbCommandBuilder(oleDataAdapter)

                olaDataSet = New DataSet

                ' The DataSet is new, so it holds only this table and Tables(0) below is the one
                ' just filled.
                oleDataAdapter.Fill(olaDataSet, "ANA_BLOCCO")

                ' ImportRow keeps each row's RowState, so Update inserts Added rows, applies
                ' Modified ones and writes nothing for Unchanged rows; an empty source table
                ' leaves Update with nothing to do, and a source table that is Nothing throws and
                ' returns False.
                If Not lcANA_BLOCCODataTable.Rows.Count = 0 Then
                    For Each Row As DataRow In lcANA_BLOCCODataTable.Rows
                        olaDataSet.Tables(0).ImportRow(Row)
                    Next
                End If

                oleDataAdapter.Update(olaDataSet, "ANA_BLOCCO")
            Catch ex As Exception
                ' Any failure for this table logs message and stack trace and returns False.
                oleConnection.Close()
                Ins2Log("Converter.SaveDataTable", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
                Return False
            End Try

            ' Fill and Update open a closed connection themselves and close it afterwards, so the
            ' blocks after this Close still work.
            oleConnection.Close()

            Try
                ' Same sequence for ANA_PACK, reusing the adapter with a new SelectCommand and
                ' builder.
                sqlQuery = "SELECT * FROM ANA_PACK"
                oleDataAdapter.SelectCommand = New OleDbCommand(sqlQuery, oleConnection)

                oleCommandBuilder = New OleDbCommandBuilder(oleDataAdapter)

                olaDataSet = New DataSet

                oleDataAdapter.Fill(olaDataSet, "ANA_PACK")

                If Not lcANA_PACKDataTable.Rows.Count = 0 Then
                    For Each Row As DataRow In lcANA_PACKDataTable.Rows
                        olaDataSet.Tables(0).ImportRow(Row)
                    Next
                End If

                oleDataAdapter.Update(olaDataSet, "ANA_PACK")
            Catch ex As Exception
                oleConnection.Close()
                Ins2Log("Converter.SaveDataTable", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
                Return False
            End Try

            oleConnection.Close()

            Try
                ' Same sequence for ANA_IO.
                sqlQuery = "SELECT * FROM ANA_IO"
                oleDataAdapter.SelectCommand = New OleDbCommand(sqlQuery, oleConnection)

                oleCommandBuilder = New OleDbCommandBuilder(oleDataAdapter)

                olaDataSet = New DataSet

                oleDataAdapter.Fill(olaDataSet, "ANA_IO")

                If Not lcANA_IODataTable.Rows.Count = 0 Then
                    For Each Row As DataRow In lcANA_IODataTable.Rows
                        olaDataSet.Tables(0).ImportRow(Row)
                    Next
                End If

                oleDataAdapter.Update(olaDataSet, "ANA_IO")
            Catch ex As Exception
                oleConnection.Close()
                Ins2Log("Converter.SaveDataTable", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
                Return False
            End Try

            oleConnection.Close()

            Try
                ' Same sequence for ANA_LINK.
                sqlQuery = "SELECT * FROM ANA_LINK"
                oleDataAdapter.SelectCommand = New OleDbCommand(sqlQuery, oleConnection)

                oleCommandBuilder = New OleDbCommandBuilder(oleDataAdapter)

                olaDataSet = New DataSet

                oleDataAdapter.Fill(olaDataSet, "ANA_LINK")

                If Not lcANA_LINKDataTable.Rows.Count = 0 Then
                    For Each Row As DataRow In lcANA_LINKDataTable.Rows
                        olaDataSet.Tables(0).ImportRow(Row)
                    Next
                End If

                oleDataAdapter.Update(olaDataSet, "ANA_LINK")
            Catch ex As Exception
                oleConnection.Close()
                Ins2Log("Converter.SaveDataTable", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
                Return False
            End Try

            oleConnection.Close()

            Try
                ' Same sequence for MODALITA_ACCESSORI.
                sqlQuery = "SELECT * FROM MODALITA_ACCESSORI"
                oleDataAdapter.SelectCommand = New OleDbCommand(sqlQuery, oleConnection)

                oleCommandBuilder = New OleDbCommandBuilder(oleDataAdapter)

                olaDataSet = New DataSet

                oleDataAdapter.Fill(olaDataSet, "MODALITA_ACCESSORI")

                If Not lcMODALITA_ACCESSORIDataTable.Rows.Count = 0 Then
                    For Each Row As DataRow In lcMODALITA_ACCESSORIDataTable.Rows
                        olaDataSet.Tables(0).ImportRow(Row)
                    Next
                End If

                oleDataAdapter.Update(olaDataSet, "MODALITA_ACCESSORI")
            Catch ex As Exception
                oleConnection.Close()
                Ins2Log("Converter.SaveDataTable", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
                Return False
            End Try

            oleConnection.Close()
            oleConnection = Nothing

            Ins2Log("Converter.SaveDataTable", "End procedure")
            ' Reached only when all five blocks ran without an exception.
            Return True
        Catch ex As Exception
            ' Catches failures outside the table blocks, such as opening the connection.
            Ins2Log("Converter.SaveDataTable", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())

            Return False
        End Try
    End Function

    ' EvalDevice
    Private Function EvalDevice() As Boolean
        ' Expects the record for device ID n at lcDicDevices(n - 1), IDs up to lcNDevice and
        ' PANEL_IDs up to lcNPanel; an index outside these arrays throws and the method returns
        ' False.
        Try
            Dim lcList As New List(Of Device4MF)

            ' Per device ID, the panel it sits on; per panel, the inputs opened so far; per device
            ' ID, the PANEL_INPUT it received so children can inherit it.
            Dim PanelLastInput(0 To lcNDevice) As Integer
            Dim PanelInputArray(0 To lcNPanel) As Integer
            Dim PanelLastOutput(0 To lcNDevice) As Integer

            Ins2Log("Converter.EvalDevice", "Start procedure")
            ' A missing or non-numeric CabinConfiguration throws and returns False.
            Dim lcCABIN_CONFIGURATION As Integer = CInt(lcDicPlant("CabinConfiguration"))
            ' An empty lcDicDevices has upper bound -1, so nothing runs and True is returned.
            If lcDicDevices.GetUpperBound(0) >= 0 Then
                For lcInd As Integer = 0 To lcDicDevices.GetUpperBound(0)
                    PanelLastInput(lcDicDevices(lcInd)("ID")) = CInt(lcDicDevices(lcInd)("PANEL_ID"))
                    Dim panelID As Integer = CInt(lcDicDevices(lcInd)("PANEL_ID"))
                    ' The parent's panel is read from PanelLastInput, so the comparison is only
                    ' meaningful when the parent comes earlier in the array; otherwise the slot
                    ' still holds 0. CHANGE_PANEL is only set to True here, so a True already in
                    ' the record stays.
                    If lcDicDevices(lcInd)("Padre") > 0 Then
                        If panelID <> PanelLastInput(lcDicDevices(lcInd)("Padre")) Then
                            lcDicDevices(lcInd)("CHANGE_PANEL") = True
                        End If
                    End If
                    Dim objectDevice4MF As Device4MF
                    objectDevice4MF = New Device4MF
                    objectDevice4MF.ID = lcDicDevices(lcInd)("ID")
                    objectDevice4MF.PANEL_ID = lcDicDevices(lcInd)("PANEL_ID")
                    ' A panel change takes the next input number on its panel (first change on
                    ' panel 3 gives 1, the second 2); otherwise the device inherits its parent's
                    ' input, and a root without a change reads PanelLastOutput(0).
                    If lcDicDevices(lcInd)("CHANGE_PANEL") = True Then
                        PanelInputArray(CInt(lcDicDevices(lcInd)("PANEL_ID"))) += 1
                        objectDevice4MF.PANEL_INPUT = PanelInputArray((lcDicDevices(lcInd)("PANEL_ID")))
                    Else
                        objectDevice4MF.PANEL_INPUT = PanelLastOutput(lcDicDevices(lcInd)("Padre"))
                    End If
                    lcList.Add(objectDevice4MF)
                    PanelLastOutput(lcDicDevices(lcInd)("ID")) = objectDevice4MF.PANEL_INPUT
                    ' With CabinConfiguration 0 nothing is marked as cabin; the input bookkeeping
                    ' above has already run.
                    If lcCABIN_CONFIGURATION = 0 Then Continue For
                    Select Case lcDicDevices(lcInd)("ID_SYMBOL")
                        Case 1, 11
                            objectDevice4MF.IS_CABIN = True
                            Continue For
                    End Select
                    ' Otherwise a device is cabin when it has no parent or when its parent, found
                    ' at index Padre - 1, has none, that is the first two levels of each tree.
                    If lcDicDevices(lcInd)("Padre") = 0 Then
                        objectDevice4MF.IS_CABIN = True
                        Continue For
                    End If
                    If lcDicDevices(lcDicDevices(lcInd)("Padre") - 1)("Padre") = 0 Then
                        objectDevice4MF.IS_CABIN = True
                    End If

                Next
                ' Sorting by panel, input and ID keeps each input chain together so block numbers
                ' grow along it.
                Dim ListByPanel = From lcDevice In lcList Order By lcDevice.PANEL_ID, lcDevice.PANEL_INPUT, lcDevice.ID Select lcDevice
                ' GeCounter spans all panels and is never reset; lastConfirmedCabin makes the
                ' panel 1 offset apply once per call.
                Dim lastBlock As Long = 0
                Dim GeCounter As Integer = 0
                Dim lastPanel As Integer
                Dim lastConfirmedCabin As Boolean
                For Each objectDevice4MF In ListByPanel
                    ' Each new panel restarts the count at 0.
                    If lastPanel <> objectDevice4MF.PANEL_ID Then lastBlock = 0
                    Dim thisPanel As Integer = CInt(lcDicDevices(objectDevice4MF.ID - 1)("PANEL_ID"))
                    ' The first device met on panel 1 sets the starting block from
                    ' CabinConfiguration (1 gives 1, 2 or 3 give 2, 4 to 6 give 3, 7 gives 5);
                    ' other values leave lastBlock as it is.
                    Select Case thisPanel
                        Case 1
                            If Not lastConfirmedCabin Then
                                Select Case lcCABIN_CONFIGURATION
                                    Case 1
                                        lastBlock = 1
                                    Case 2
                                        lastBlock = 2
                                    Case 3
                                        lastBlock = 2
                                    Case 4
                                        lastBlock = 3
                                    Case 5
                                        lastBlock = 3
                                    Case 6
                                        lastBlock = 3
                                    Case 7
                                        lastBlock = 5
                                    Case 0
                                        lastBlock = 0
                                End Select
                                lastConfirmedCabin = True
                            End If
                    End Select
                    ' Example, configuration 2, panel 1 in sorted order: A non-cabin, B cabin, C
                    ' and D non-cabin with GE 1, no earlier GE. A gets 2 (count 3), B gets 2, C
                    ' gets 3 (count 5), D gets 5 (count 6).
                    If Not objectDevice4MF.IS_CABIN Then
                        lcDicDevices(objectDevice4MF.ID - 1)("FIXED_BLOCK_MF") = lastBlock
                        ' The first GE device overall advances the count by 2, every other
                        ' non-cabin device by 1.
                        If lcDicDevices(objectDevice4MF.ID - 1)("GE") = 1 Then
                            GeCounter += 1
                            If GeCounter > 1 Then
                                lastBlock += 1
                            Else
                                lastBlock += 2
                            End If
                        Else
                            lastBlock += 1
                        End If
                    Else
                        ' A cabin device takes lastBlock - 1 without advancing, which gives -1 at
                        ' the start of any panel but 1; only the first GE device overall moves the
                        ' count on, by 1.
                        lcDicDevices((objectDevice4MF.ID) - 1)("FIXED_BLOCK_MF") = lastBlock - 1
                        If lcDicDevices(objectDevice4MF.ID - 1)("GE") = 1 Then
                            GeCounter += 1
                            If GeCounter = 1 Then
                                lastBlock += 1
                            End If
                        End If
                    End If
                    lastPanel = objectDevice4MF.PANEL_ID
                    ' Debug.Print writes only in debug builds.
                    Debug.Print(String.Format("PANEL_ID:{0} PANEL_INPUT:{1} ID:{2} BLOCK_MF:{3}", objectDevice4MF.PANEL_ID, objectDevice4MF.PANEL_INPUT, objectDevice4MF.ID, lcDicDevices(objectDevice4MF.ID - 1)("FIXED_BLOCK_MF")))
                Next
            End If
            Ins2Log("Converter.EvalDevice", "End procedure")
            Return True
        Catch ex As Exception
            ' FIXED_BLOCK_MF and CHANGE_PANEL values written before the exception stay in
            ' lcDicDevices.
            Ins2Log("Converter.EvalDevice", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try
    End Function
End Class
