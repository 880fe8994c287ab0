' Stand-in for the outside CDZipNET zip component: only the members that Converter.ZipFIle sets and
' reads, packing for real with System.IO.Compression.

Public Enum DZACTION
    ADD_FILES
End Enum

Public Enum ZIPRESPONSE
    ZIP_SUCCESS = 0
    ZIP_ERROR = 1
End Enum

Public Class CDZipNET

    Private lcAction As DZACTION

    Public Property ZIPFile As String
    Public Property ItemList As String = ""
    Public Property EncryptFlag As Boolean
    Public Property NoDirectoryNamesFlag As Boolean
    Public Property NoDirectoryEntriesFlag As Boolean
    Public Property AllQuiet As Boolean
    Public Property QuietFlag As Boolean
    Public Property ErrorCode As ZIPRESPONSE

    ''' <summary>
    ''' Setting the action runs it: ADD_FILES adds every quoted path of ItemList to ZIPFile, creating
    ''' the archive when it does not exist. ErrorCode then tells whether it worked.
    ''' </summary>
    Public Property ActionDZ As DZACTION
        Get
            Return lcAction
        End Get
        Set(ByVal value As DZACTION)
            lcAction = value
            Try
                Using Archive As ZipArchive = Compression.ZipFile.Open(ZIPFile, ZipArchiveMode.Update)
                    For Each Item As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(ItemList, """([^""]+)""")
                        Dim FileIn As String = Item.Groups(1).Value
                        Dim EntryName As String = If(NoDirectoryNamesFlag, Path.GetFileName(FileIn), FileIn.Substring(Path.GetPathRoot(FileIn).Length))
                        Archive.CreateEntryFromFile(FileIn, EntryName)
                    Next
                End Using
                ErrorCode = ZIPRESPONSE.ZIP_SUCCESS
            Catch ex As Exception
                ErrorCode = ZIPRESPONSE.ZIP_ERROR
            End Try
        End Set
    End Property

End Class
