''' <summary>
''' Echoes each integer argument with its name in five enums.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each a In args
            Dim n = CInt(a)
            ' Values with no matching member print as digits, e.g. 2 as enumLanguage.
            Console.WriteLine($"{n}: {CType(n, enumLanguage)} {CType(n, enumLicensDownloadStatus)} {CType(n, enumLicensStatus)} {CType(n, enumLinjeTjocklek)} {CType(n, enumVersionValidity)}")
        Next
    End Sub
End Module
