' The COM host's part, as a console program: creates a Converter, prints its events as they come,
' converts the plant file and prints the result and, after a project conversion, the warnings.
Module Program

    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive the converter's events while a conversion
    ''' runs.
    ''' </summary>
    WithEvents Conv As New Converter

    Function Main(ByVal args() As String) As Integer
        ' Exit code 2 means a usage error, 1 a failed conversion and 0 success.
        If args.Length < 2 Then
            Console.WriteLine("Usage: ConvertTis <plant file> <output .zip or .xml> [-xml] [-log <folder>]")
            Return 2
        End If
        ' Options start after the two paths. The folder after "-log" is also visited here, but it
        ' matches no case, so it is passed over, as is any unknown argument.
        For i As Integer = 2 To args.Length - 1
            Select Case args(i)
                Case "-xml"
                    Conv.ForcedMakeXML = True
                Case "-log"
                    Conv.Logging = True
                    Conv.PathLogging = args(i + 1)
            End Select
        Next

        Dim Result As Converter.ResultConvert
        ' An output ending in ".xml", in any case, goes to the XML conversion. Any other name gets
        ' a project conversion and its warnings.
        If args(1).EndsWith(".xml", StringComparison.OrdinalIgnoreCase) Then
            Result = Conv.ConvertFile2XMl(args(0), args(1))
            Console.WriteLine("Result: " & Result.ToString)
        Else
            Result = Conv.ConvertFile(args(0), args(1))
            Console.WriteLine("Result: " & Result.ToString)
            Console.WriteLine("WarningType: " & Conv.WarningType.ToString)
            Console.WriteLine("BlindoNotFound: " & Conv.BlindoNotFound)
            Console.WriteLine("ItemNotFound: " & Conv.ItemNotFound)
        End If
        ' A result with warnings still counts as success and gives exit code 0.
        Return If(Result = Converter.ResultConvert.NoError OrElse Result = Converter.ResultConvert.NoErrorWithWarning, 0, 1)
    End Function

    Sub Conv_Operation_InAction(ByVal Operation As Converter.enOperation, ByVal SubOperation As Converter.enSubOperation) Handles Conv.Operation_InAction
        Console.WriteLine("Operation_InAction: " & Operation.ToString & " " & SubOperation.ToString)
    End Sub

    Sub Conv_ImportDevice(ByVal NumDevice As Integer, ByVal TotalDevices As Integer) Handles Conv.ImportDevice
        ' The converter passes a 1-based position, so the first of five devices prints "1 of 5".
        Console.WriteLine("ImportDevice: " & NumDevice & " of " & TotalDevices)
    End Sub

End Module
