' Looks up electrical data for a circuit-breaker article and its variant in class-level data
' tables, derives cable temperature and grouping factors, zips a single file, and writes a
' timestamped log. GetDatabyART_DIFF tries the main search table first, then its technical,
' magnetic-adjusting and interrupting-capacity tables, and falls back to a light table and then a
' user table. GetK_TEMP_GROUPING turns the cable layout into table keys and reads its two factors
' from them. Every method reports its start, end and any exception through Ins2Log, which writes
' only when logging is switched on.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Data.OleDb

Partial Public Class Converter

#Region "Declaration Area"


#End Region


#Region "Function"

    ''' <summary>
    ''' Returns NoError, ArtNotFound or DataError and passes the article data back through the ByRef
    ''' parameters. PANEL_NORMA and PANEL_ICU_UCS are ByVal, so changes made to them here never
    ''' reach the caller. An empty ARTICLE skips every lookup and returns NoError with only the
    ''' defaults set.
    ''' </summary>
    Private Function GetDatabyART_DIFF(ByVal ARTICLE As String, _
                                       ByVal DIFF As String, _
                                       ByRef ArticleDefined As Boolean, _
                                       ByRef ID_ELETTRONIC As Integer, _
                                       ByRef ID_POLES As Integer, _
                                       ByRef Descri_ART As String, _
                                       ByRef ID_ADJUSTING_PHASE_CALIBRATION As Integer, _
                                       ByRef RATED_CURRENT As Double, _
                                       ByRef RATED_CURRENT_N As Double, _
                                       ByRef ID_ADJUSTING_MAGNETIC As Integer, _
                                       ByRef ID_RESIDUAL_CURRENT As Integer, _
                                       ByRef BACK_UP_SELE As String, _
                                       ByRef GROUP As Integer, _
                                       ByRef PROTEZIONE_NEUTRO As Integer, _
                                       ByVal PANEL_NORMA As String, _
                                       ByVal PANEL_ICU_UCS As String, _
                                       ByRef PI As Single) As enGetDatabyART_DIFF


        ' Any failure inside, such as a missing column or a DBNull that can't be converted to an
        ' output type, ends in the Catch and returns DataError.
        Try

            Ins2Log("Converter.GetDatabyART_DIFF", "Start procedure")
            Ins2Log("Converter.GetDatabyART_DIFF", String.Format("Enter with ARTICLE:{0} DIFF{1}", ARTICLE, DIFF))

            ' Defaults the caller gets when no technical row is found; the default pole code 1100
            ' falls into the single-phase group below.
            ID_ELETTRONIC = 1
            ID_POLES = 1100
            Descri_ART = ""
            ID_ADJUSTING_PHASE_CALIBRATION = 1
            RATED_CURRENT = 0
            RATED_CURRENT_N = 0
            ID_ADJUSTING_MAGNETIC = 0
            ID_RESIDUAL_CURRENT = 0
            BACK_UP_SELE = ""
            GROUP = 0
            PROTEZIONE_NEUTRO = 0

            If ARTICLE <> "" Then


                ' The query is deferred, so it only runs at the For Each; when DIFF is empty it is
                ' replaced before use, so an empty variant matches rows whose variant is "00".
                Dim rows = From myframe In lcdtANA_TIS_SEARCH_SRC _
                           Where myframe("CODE_ART").ToString = ARTICLE And myframe("CODE_ART_DIFF").ToString = DIFF _
                           Select myframe

                If DIFF = "" Then
                    rows = From myframe In lcdtANA_TIS_SEARCH_SRC _
                          Where myframe("CODE_ART").ToString = ARTICLE And myframe("CODE_ART_DIFF").ToString = "00" _
                          Select myframe
                End If

                Dim ID_SEARCH As Integer = 0

                ' If several rows match, the last one read sets ID_SEARCH and the description; no
                ' match leaves ID_SEARCH at 0 and sends the method to the fallback tables.
                For Each fram In rows
                    ID_SEARCH = fram("ID_SEARCH")
                    Descri_ART = fram("SELECTION_GROUP")
                Next

                Ins2Log("Converter.GetDatabyART_DIFF", "Found ID_SEARCH:" & ID_SEARCH)

                If ID_SEARCH > 0 Then

                    ArticleDefined = True

                    ' As with the search row, the last matching technical row wins, and no match
                    ' keeps the defaults set above.
                    Dim rowsT = From myframe In lcdtANA_TIS_Technical_Dati_SRC _
                                Where myframe("ID_SEARCH") = ID_SEARCH _
                                Select myframe

                    For Each fram In rowsT
                        ID_ELETTRONIC = fram("ID_ELECTRONIC")
                        ID_POLES = fram("ID_POLES")
                        ID_ADJUSTING_PHASE_CALIBRATION = fram("ID_ADJUSTING_PHASE_CALIBRATION")
                        RATED_CURRENT = fram("PHASE_CALIBRATION")
                        RATED_CURRENT_N = fram("CALIBRATION_NEUTRAL")
                        ID_ADJUSTING_MAGNETIC = fram("ID_ADJUSTING_MAGNETIC")
                        ID_RESIDUAL_CURRENT = fram("ID_RESIDUAL_CURRENT")
                        BACK_UP_SELE = fram("BACK_UP_SELE")
                        GROUP = fram("Group")
                    Next

                    ' Copied to a local because Visual Basic does not allow a ByRef parameter
                    ' inside a query expression.
                    Dim lcID_ADJUSTING_MAGNETIC As Integer = ID_ADJUSTING_MAGNETIC

                    Dim rowsADJUSTING_MAGNETIC = From myframe In lcdtTIS_Adjusting_Magnetic_SRC _
                                                 Where myframe("ID_ADJUSTING_MAGNETIC") = lcID_ADJUSTING_MAGNETIC _
                                                 Order By CInt(myframe("ID_ADJUSTING_MAGNETIC")) Descending _
                                                 Select myframe

                    ' Only the first matching row is read; with no match PROTEZIONE_NEUTRO stays
                    ' 0.
                    For Each fram In rowsADJUSTING_MAGNETIC
                        PROTEZIONE_NEUTRO = fram("NEUTRAL_PROTECTION")
                        Exit For
                    Next


                    Dim lcPOLES As String
                    Dim lcVoltage As Integer

                    ' Pole codes 1000, 1100, 1110 and 2000 count as single-phase ("1F") and use
                    ' the plant's single-phase voltage; every other code is treated as
                    ' three-phase.
                    Select Case ID_POLES
                        Case 1000, 1100, 1110, 2000
                            lcPOLES = "1F"
                            lcVoltage = lcDicPlant("Voltage_1F")
                        Case Else
                            lcPOLES = "3F"
                            lcVoltage = lcDicPlant("Voltage_3F")
                    End Select

                    ' A rated current above 125 forces standard "947" for the capacity lookup; 160
                    ' becomes "947" here, while 125 keeps the caller's standard.
                    If RATED_CURRENT > 125 Then PANEL_NORMA = "947"

                    ' Bounds are inclusive: with a voltage of 400, a row whose range is 230 to 400
                    ' matches.
                    Dim rowsPI = From myframe In lcdtTIS_Technical_Dati_PI_SRC _
                                 Where myframe("POLES") = lcPOLES And _
                                       myframe("MIN_INTERRUPTING") <= lcVoltage And _
                                       myframe("MAX_INTERRUPTING") >= lcVoltage And _
                                       myframe("TYPE_STATION") = "AC5" And _
                                       myframe("NORME") = PANEL_NORMA _
                                 Select myframe

                    ' PANEL_ICU_UCS picks the ICU or ICS column; any other value leaves PI
                    ' unchanged, and with several matching rows the last one wins.
                    For Each fram In rowsPI
                        Select Case PANEL_ICU_UCS
                            Case "ICU"
                                PI = fram("ICU")
                            Case "ICS"
                                PI = fram("ICS")
                        End Select
                    Next

                    ' When PI is still zero, the lookup is repeated with standard "947" as a
                    ' second choice.
                    If PI = 0 Then

                        PANEL_NORMA = "947"

                        rowsPI = From myframe In lcdtTIS_Technical_Dati_PI_SRC _
                                            Where myframe("POLES") = lcPOLES And _
                                                  myframe("MIN_INTERRUPTING") <= lcVoltage And _
                                                  myframe("MAX_INTERRUPTING") >= lcVoltage And _
                                                  myframe("TYPE_STATION") = "AC5" And _
                                                  myframe("NORME") = PANEL_NORMA _
                                            Select myframe

                        For Each fram In rowsPI
                            Select Case PANEL_ICU_UCS
                                Case "ICU"
                                    PI = fram("ICU")
                                Case "ICS"
                                    PI = fram("ICS")
                            End Select
                        Next

                    End If
                Else

                    ' Unlike the main table, an empty DIFF here matches the article under any
                    ' variant, not only "00".
                    If DIFF = "" Then
                        rows = From myframe In lcdtANA_TIS_SEARCH_LIGHT_SRC _
                              Where myframe("CODE_ART").ToString = ARTICLE _
                              Select myframe

                    Else
                        rows = From myframe In lcdtANA_TIS_SEARCH_LIGHT_SRC _
                              Where myframe("CODE_ART").ToString = ARTICLE And myframe("CODE_ART_DIFF").ToString = DIFF _
                              Select myframe

                    End If

                    ' Light articles have no technical detail, so only poles, description and
                    ' rated current are read and everything else is zeroed; the last matching row
                    ' wins.
                    If rows.Count > 0 Then
                        For Each fram In rows

                            ArticleDefined = True
                            ID_ELETTRONIC = 0
                            ID_POLES = fram("ID_POLES")
                            Descri_ART = fram("SELECTION_GROUP")
                            ID_ADJUSTING_PHASE_CALIBRATION = 0
                            RATED_CURRENT = fram("PHASE_CALIBRATION")
                            RATED_CURRENT_N = 0
                            ID_ADJUSTING_MAGNETIC = 0
                            ID_RESIDUAL_CURRENT = 0
                            BACK_UP_SELE = ""
                            GROUP = 0
                            PROTEZIONE_NEUTRO = 0
                            PANEL_NORMA = ""
                            PANEL_ICU_UCS = ""
                            PI = 0

                        Next
                    Else

                        ' User-defined articles are the final fallback and follow the same rules
                        ' as the light table.
                        If DIFF = "" Then
                            rows = From myframe In lcdtANA_TIS_SEARCH_USER_SRC _
                                  Where myframe("CODE_ART").ToString = ARTICLE _
                                  Select myframe

                        Else
                            rows = From myframe In lcdtANA_TIS_SEARCH_USER_SRC _
                                  Where myframe("CODE_ART").ToString = ARTICLE And myframe("CODE_ART_DIFF").ToString = DIFF _
                                  Select myframe

                        End If


                        If rows.Count > 0 Then
                            For Each fram In rows

                                ArticleDefined = True
                                ID_ELETTRONIC = 0
                                ID_POLES = fram("ID_POLES")
                                Descri_ART = fram("SELECTION_GROUP")
                                ID_ADJUSTING_PHASE_CALIBRATION = 0
                                RATED_CURRENT = fram("PHASE_CALIBRATION")
                                RATED_CURRENT_N = 0
                                ID_ADJUSTING_MAGNETIC = 0
                                ID_RESIDUAL_CURRENT = 0
                                BACK_UP_SELE = ""
                                GROUP = 0
                                PROTEZIONE_NEUTRO = 0
                                PANEL_NORMA = ""
                                PANEL_ICU_UCS = ""
                                PI = 0

                            Next

                        Else
                            ' Reached only when all three tables miss the article.
                            ArticleDefined = False
                        End If
                    End If


                End If
            Else
                ArticleDefined = False
            End If

            ' An undefined article with a non-empty code returns ArtNotFound and logs it as
            ' article+variant, so "A1" with variant "01" is logged as "A1+01".
            If Not ArticleDefined Then
                Dim lcItemName As String = ARTICLE

                If ARTICLE <> "" Then
                    lcItemName = ARTICLE
                    If DIFF <> "" Then
                        lcItemName &= "+" & DIFF
                    End If

                    Ins2Log("Converter.GetDatabyART_DIFF", String.Format("Item Not Found:{0}", lcItemName))
                    Ins2Log("Converter.GetDatabyART_DIFF", "End procedure")
                    Return enGetDatabyART_DIFF.ArtNotFound

                End If
            End If

            Ins2Log("Converter.GetDatabyART_DIFF", "End procedure")
            Return enGetDatabyART_DIFF.NoError

        Catch ex As Exception
            ' The message and stack trace go to the log; the caller only sees DataError.
            Ins2Log("Converter.GetDatabyART_DIFF", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return enGetDatabyART_DIFF.DataError
        End Try

    End Function

    ''' <summary>
    ''' Returns True unless an exception occurs. K_TEMP stays 0 when no temperature row matches and
    ''' K_GROUPING stays 1 when no grouping row matches; UseN_PASS and UseDist tell the caller which
    ''' extra input constrained the grouping lookup.
    ''' </summary>
    Private Function GetK_TEMP_GROUPING(ByVal Standard As Integer, _
                                     ByVal ID_CABLES_TYPE As String, _
                                     ByVal ID_INSTALLATION_GROUP As Integer, _
                                     ByVal ID_INSTALLATION_TYPE As Integer, _
                                     ByVal INSULATOR As String, _
                                     ByVal MATERIAL As String, _
                                     ByVal TEMPERATURE As Integer, _
                                     ByVal GROUPED_CIRCUITS As Integer, _
                                     ByVal N_PASS As Integer, _
                                     ByVal DISTANCE As Integer, _
                                     ByVal ID_POLES As Integer, _
                                     ByRef K_TEMP As Double, _
                                     ByRef K_GROUPING As Integer, _
                                     ByRef UseN_PASS As Boolean, _
                                     ByRef UseDist As Boolean) As Boolean
        Try

            Ins2Log("Converter.GetK_TEMP_GROUPING", "Start procedure")
            Ins2Log("Converter.GetK_TEMP_GROUPING", String.Format("Enter with Standard:{0} ID_CABLES_TYPE:{1} ID_INSTALLATION_GROUP:{2} ID_INSTALLATION_TYPE:{3} INSULATOR:{4} MATERIAL:{5}", Standard, ID_CABLES_TYPE, ID_INSTALLATION_GROUP, ID_INSTALLATION_TYPE, INSULATOR, MATERIAL))

            Dim KEY_POLES As Integer
            Dim KEY_TEMPERATURE As Integer
            Dim KEY_GROUPING As Integer
            Dim KEY_N_PASS_FLAG As Boolean
            Dim KEY_DISTANCE_FLAG As Boolean

            K_TEMP = 0
            K_GROUPING = 1

            ' Pole codes 3000, 3300 and 4000 count as three cables and all others as two; this is
            ' matched against N_CABLES below.
            Select Case ID_POLES
                Case 3000, 3300, 4000
                    KEY_POLES = 3
                Case Else
                    KEY_POLES = 2
            End Select

            ' The last matching cable row supplies both keys; with no match both stay 0, so K_TEMP
            ' keeps its 0 default and the grouping lookup runs on key 0 with neither flag set.
            Dim rows = From myframe In lcdtTIS_CABLES_SRC _
                        Where myframe("STANDARD") = Standard And myframe("ID_CABLE_TYPE") = ID_CABLES_TYPE And myframe("ID_INSTALLATION_TYPE") = ID_INSTALLATION_TYPE And myframe("INSULATOR") = INSULATOR And myframe("N_CABLES") = KEY_POLES _
                        Select myframe

            For Each fram In rows
                KEY_TEMPERATURE = fram("KEY_TEMPERATURE")
                KEY_GROUPING = fram("KEY_GROUPING")
            Next

            ' TEMPERATURE must equal a tabulated value exactly; there is no interpolation between
            ' rows.
            Dim rowsK_TEMP = From myframe In lcdtTIS_K_Temp_SRC _
                       Where myframe("KEY_TEMPERATURE") = KEY_TEMPERATURE And myframe("MATERIAL") = MATERIAL And myframe("VALORE_TEMPERATURE") = TEMPERATURE _
                       Select myframe

            For Each fram In rowsK_TEMP
                K_TEMP = fram("K_TEMPERATURE")
            Next

            KEY_DISTANCE_FLAG = False
            KEY_N_PASS_FLAG = False

            ' Grouping keys 50–70, 150–170, 260–270 and 360–370 also filter on the number of
            ' passes, key 80 on distance, and all other keys only on the number of circuits.
            Select Case KEY_GROUPING
                Case 10
                    KEY_N_PASS_FLAG = False
                    KEY_DISTANCE_FLAG = False
                Case 20
                    KEY_N_PASS_FLAG = False
                    KEY_DISTANCE_FLAG = False
                Case 30
                    KEY_N_PASS_FLAG = False
                    KEY_DISTANCE_FLAG = False
                Case 40
                    KEY_N_PASS_FLAG = False
                    KEY_DISTANCE_FLAG = False
                Case 50
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 60
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 70
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 150
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 160
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 170
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 260
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 270
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 360
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 370
                    KEY_N_PASS_FLAG = True
                    KEY_DISTANCE_FLAG = False
                Case 80
                    KEY_N_PASS_FLAG = False
                    KEY_DISTANCE_FLAG = True
            End Select

            ' Declared with an explicit type so that each of the three branches can assign a query
            ' to the same variable.
            Dim rowsK_GROUPING As EnumerableRowCollection(Of DataRow)

            If KEY_N_PASS_FLAG Then
                rowsK_GROUPING = From myframe In lcdtTIS_KEY_GROUP_SRC _
                                         Where myframe("KEY_GROUPING") = KEY_GROUPING And myframe("N_PASS") = N_PASS And myframe("N_CIRCUITS") = GROUPED_CIRCUITS _
                                         Select myframe
            Else

                If KEY_DISTANCE_FLAG Then
                    rowsK_GROUPING = From myframe In lcdtTIS_KEY_GROUP_SRC _
                                         Where myframe("KEY_GROUPING") = KEY_GROUPING And myframe("DISTANCE") = DISTANCE And myframe("N_CIRCUITS") = GROUPED_CIRCUITS _
                                         Select myframe

                Else
                    rowsK_GROUPING = From myframe In lcdtTIS_KEY_GROUP_SRC _
                                         Where myframe("KEY_GROUPING") = KEY_GROUPING And myframe("N_CIRCUITS") = GROUPED_CIRCUITS _
                                         Select myframe

                End If

            End If


            ' Only the first matching row is read.
            For Each fram In rowsK_GROUPING
                K_GROUPING = fram("K_GROUPING")
                Exit For
            Next

            UseN_PASS = KEY_N_PASS_FLAG
            UseDist = KEY_DISTANCE_FLAG


            Ins2Log("Converter.GetK_TEMP_GROUPING", String.Format("Exit with K_TEMP:{0} K_GROUPING:{1}", K_TEMP, K_GROUPING))

            Ins2Log("Converter.GetK_TEMP_GROUPING", "End procedure")
            Return True

        Catch ex As Exception
            Ins2Log("Converter.GetK_TEMP_GROUPING", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try

    End Function

#End Region


#Region "New Procedure"

    ''' <summary>
    ''' Deletes any existing output, queues FileIn as the single item and adds it without folder
    ''' names; returns False and logs the error if the library reports anything but success.
    ''' </summary>
    Private Function ZipFIle(ByVal FileIn As String, ByVal FileOut As String) As Boolean
        Try

            Ins2Log("Converter.ZipFIle", "Start procedure")

            Dim MyZip As New CDZipNET.CDZipNET

            ' File.Exists returns a Boolean stored in an Integer, so True becomes -1; the
            ' comparison still holds because True also converts to -1.
            Dim lcIsFileExist As Integer
            lcIsFileExist = File.Exists(FileOut)

            If lcIsFileExist = True Then
                System.IO.File.Delete(FileOut)
            End If

            MyZip.ZIPFile = FileOut
            ' The quotes keep a path containing spaces as one item, and the trailing space
            ' separates it from any further item.
            MyZip.ItemList = MyZip.ItemList + Chr(34) + FileIn + Chr(34) + " "

            MyZip.EncryptFlag = False
            MyZip.NoDirectoryNamesFlag = True
            MyZip.NoDirectoryEntriesFlag = True

            MyZip.AllQuiet = True
            MyZip.QuietFlag = True
            ' The action is set only after every option, and ErrorCode is read right after it.
            MyZip.ActionDZ = CDZipNET.DZACTION.ADD_FILES

            ' A failure code is turned into an exception so that the Catch logs it and returns
            ' False.
            If MyZip.ErrorCode <> CDZipNET.ZIPRESPONSE.ZIP_SUCCESS Then
                Throw New Exception("ERR:" & MyZip.ErrorCode.ToString)
            End If

            Ins2Log("Converter.ZipFIle", "End procedure")
            Return True

        Catch ex As Exception
            Ins2Log("Converter.ZipFIle", "============== EXEPTION  ==============" & ex.Message & vbCr & ex.StackTrace.ToString())
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Appends one tab-separated line (time, procedure, text) to a log file named after the current
    ''' day, month and four-digit year in lcPathLogging. Any error is swallowed, so a log failure
    ''' never stops the calling method.
    ''' </summary>
    Private Sub Ins2Log(ByVal Procedure As String, ByVal String2Log As String)
        Try
            If lcLogging Then
                Dim lcFileLog As String = lcPathLogging & "\" & Format(Now, "ddMMyyyy") & ".log"
                ' Opened in append mode, which creates the day's file on its first entry; the file
                ' is reopened for every line.
                Dim lcFileStream As New StreamWriter(lcFileLog, True)
                ' "HH" is the 24-hour clock, so a morning entry and an afternoon entry never
                ' show the same time.
                Dim lcRow As String = Format(Now, "HH:mm:ss:fff") & vbTab & Procedure & vbTab & String2Log

                lcFileStream.WriteLine(lcRow)
                ' Closing after each line flushes it, so entries written before a crash are kept.
                lcFileStream.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
