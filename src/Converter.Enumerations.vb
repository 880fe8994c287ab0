' Defines the codes the converter passes around: the progress delegate reports an operation with
' its sub-step, the import delegate reports a device count against a total, and ResultConvert and
' enWarningType describe how a conversion ended.
Partial Public Class Converter

    ''' <summary>
    ''' A default instance's Group is Nothing until a list is assigned.
    ''' </summary>
    Private Structure GroupDisables
        Public Group As List(Of Integer)
    End Structure

#Region "Enumerations"

    Enum enOperation As Int32
        ImportFile = 1
        ConvertFile = 2
        MakeXML = 3
    End Enum

    ''' <summary>
    ''' Sub-steps are numbered by range: 1-3 import, 100-106 conversion, 206 XML creation.
    ''' </summary>
    Enum enSubOperation As Int32

        ImportFilePlant = 1
        ImportFilePanel = 2
        ImportFileDevice = 3

        ConvertFileInit = 100
        ConvertFileLoadStaticData = 101
        ConvertFilePlantData = 102
        ConvertFileCabinData = 103
        ConvertFilePanelData = 104
        ConvertFileDeviceData = 105
        ConvertFileCleanupData = 106

        MakeXMLData = 206

    End Enum

    Private Enum enGetDatabyART_DIFF
        NoError = 0
        ArtNotFound = -1
        DataError = -2
    End Enum

    Public Enum ResultConvert

        NoError = 0
        ErrorPlantData = 1
        ErrorWriteDB = 2
        ErrorWriteXML = 3
        ErrorGeneric = 4
        ErrorMakeZip = 5
        WarningGeDeleted = 6
        ErrorVersionFileNotSupported = 7
        WarningBlindoNotFound = 8
        NoErrorWithWarning = 9

    End Enum

    ''' <summary>
    ''' Values are distinct powers of two, so combinations stay separable.
    ''' </summary>
    Public Enum enWarningType
        NoWarning = 0
        GeDeleted = 1
        BlindoNotFound = 2
        ItemNotFound = 4
    End Enum

    Public Delegate Sub Operation_InActionEventHandler(ByVal Operation As enOperation, ByVal SubOperation As enSubOperation)
    Public Delegate Sub ImportDeviceEventHandler(ByVal NumDevice As Integer, ByVal TotalDevices As Integer)

#End Region

End Class
