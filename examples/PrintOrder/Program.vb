' Plays the part of the host program that loads this library: prints one internal purchase order.
' Arguments: series number date(yyyy-MM-dd) store-code mode pending(true/false) output-path
Module Program

    Sub Main(ByVal args As String())
        Dim print As IPOPrint = New BRINELOR
        print.TransactionSeries = args(0)
        print.TransactionNumber = CInt(args(1))
        print.TransactionDate = Date.ParseExact(args(2), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        print.StoreCode = CInt(args(3))
        print.Mode = args(4)
        print.IsPending = CBool(args(5))
        Dim result As Object = print.CreatePrint
        If TypeOf result Is XtraReport Then
            CType(result, XtraReport).ExportToText(args(6))
        Else
            Console.WriteLine(result)
        End If
    End Sub

End Module
