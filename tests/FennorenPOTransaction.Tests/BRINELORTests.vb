''' <summary>
''' Prints the orders of TestData.sql through BRINELOR as the host does.
''' </summary>
Public Class BRINELORTests

    ''' <summary>
    ''' The host's part: the order's keys through IPOPrint, then CreatePrint.
    ''' </summary>
    Private Shared Function CreatePrint(ByVal number As Integer, ByVal store As Integer, Optional ByVal isPending As Boolean = False) As Object
        ' The order's keys are set only through the interface, as the host does, before
        ' CreatePrint. Series, date and mode are the same for every test, so the cases differ only
        ' in number, store and pending flag.
        Dim print As IPOPrint = New BRINELOR
        print.TransactionSeries = "IP"
        print.TransactionNumber = number
        print.TransactionDate = New Date(2026, 12, 1)
        print.StoreCode = store
        print.Mode = "1"
        print.IsPending = isPending
        Return print.CreatePrint
    End Function

    Private Shared Function PrintedText(ByVal number As Integer, ByVal store As Integer, Optional ByVal isPending As Boolean = False) As String
        ' GetTempFileName creates an empty file, which ExportToText overwrites. The Finally
        ' deletes it even when the cast or the export throws.
        Dim path As String = IO.Path.GetTempFileName
        Try
            ' The cast throws InvalidCastException when CreatePrint answers with a string instead
            ' of a report.
            CType(CreatePrint(number, store, isPending), RIPO4BRINELOR).ExportToText(path)
            Return IO.File.ReadAllText(path)
        Finally
            IO.File.Delete(path)
        End Try
    End Function

    <Fact>
    Public Sub PostedOrderPrintsItsBlocksDatesTotalsAndLines()
        Dim text As String = PrintedText(42, 1)
        Assert.Contains("PO Number IP42", text)
        Assert.Contains("PO Date 01/12/2026 ( Tuesday )", text)
        Assert.Contains("PO Status Approved", text)
        ' These blocks must print as consecutive lines of the exported text.
        Assert.Contains("Brinelor Foods," & vbCrLf & "12 Mill Road," & vbCrLf & "Harbour Side,", text)
        Assert.Contains("VAT and LST TIN-S1", text)
        Assert.Contains("Greenfield Traders, " & vbCrLf & "9 Depot Lane," & vbCrLf, text)
        Assert.Contains("Supplier ID SUP-7", text)
        Assert.Contains("Delivery Date 04/12/2026 ( Friday )", text)
        Assert.Contains("PO Valid 03/01/2027", text)
        ' A table row prints its non-empty cells joined by single spaces; 5 × 12.50 gives 62.50,
        ' and 5% of that, 3.125, shows as 3.13.
        Assert.Contains("1 8901000000011 P100 Basmati Rice 5kg 5 BAG 12.50 VAT 5% 3.13 62.50", text)
        Assert.Contains("2 8901000000028 P200 Sunflower Oil 1L 10 BTL 2.50 VAT 5% 1.25 25.00", text)
        ' These are the sums of the two lines: 5 + 10 = 15, 62.50 + 25.00 = 87.50, and 3.13 + 1.25
        ' = 4.38.
        Assert.Contains("Total 15 87.50 No of Items 2 Total VAT 4.38", text)
        Assert.Contains("Remarks Deliver before noon", text)
        Assert.Contains("Invoice to be raised on Brinelor Foods", text)
    End Sub

    <Fact>
    Public Sub UnknownOrderGivesNoRecords()
        ' A string comes back in place of a report, so it is compared as Object rather than cast.
        Assert.Equal(Of Object)("No Records", CreatePrint(99, 1))
    End Sub

    <Fact>
    Public Sub PendingOrderPrintsInPlaceOfThePostedOne()
        Dim text As String = PrintedText(42, 1, True)
        Assert.Contains("PO Status Pending", text)
        Assert.Contains("1 8901000000035 P300 Green Tea 100g 3 BOX 4.00 VAT 5% 0.60 12.00", text)
        ' The pending lines replace the posted ones instead of being added to them.
        Assert.DoesNotContain("Basmati Rice", text)
    End Sub

    <Theory>
    <InlineData(42, 1, "APPROVED")>
    <InlineData(43, 1, Nothing)>
    <InlineData(44, 2, Nothing)>
    <InlineData(45, 3, Nothing)>
    Public Sub WatermarkNeedsAValidOrderOption118AndText(ByVal number As Integer, ByVal store As Integer, ByVal watermark As String)
        ' Watermark.Text defaults to Nothing, so the Nothing cases expect no watermark text to
        ' have been set at all.
        Assert.Equal(watermark, CType(CreatePrint(number, store), RIPO4BRINELOR).Watermark.Text)
    End Sub

    <Fact>
    Public Sub StoreWithoutBrandNameIsInvoicedToTheClient()
        Assert.Contains("Invoice to be raised on Fennoren Retail", PrintedText(44, 2))
    End Sub

    <Theory>
    <InlineData(47, 0, "Fennoren Retail")>
    <InlineData(48, 1, "Brinelor Foods")>
    Public Sub OrderWithoutStoreCodeOrWarehouseCodeStillPrints(ByVal number As Integer, ByVal store As Integer, ByVal invoicedTo As String)
        Dim text As String = PrintedText(number, store)
        Assert.Contains("PO Number IP" & number, text)
        Assert.Contains("Invoice to be raised on " & invoicedTo, text)
    End Sub

    <Fact>
    Public Sub StoreProcedureOtherAnswerRaisesItWithTheProcedureName()
        Dim ex = Assert.Throws(Of ApplicationException)(Function() CreatePrint(46, 9))
        ' The message must match exactly, including the leading space and dash before the
        ' procedure name.
        Assert.Equal(" - ssp_GetStoreDetails4PrintOut", ex.Message)
    End Sub

End Class
