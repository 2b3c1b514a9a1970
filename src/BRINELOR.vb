' Builds a printable internal purchase order report. CreatePrint opens the connection held in a
' class field and reads the order's header and product lines as XML, keyed by date, series,
' number, store and mode. It loads both into DataSets, then fetches store and supplier details as
' XML through stored procedures. It composes their address blocks with StringBuilders, fills the
' report cells, binds the product table to the detail band and returns the report. The properties
' feed the private fields that form the lookup keys, so they are set before the call, and the
' Finally block closes the connection once CreatePrint ends.
Imports Microsoft.VisualBasic.Strings
Imports Fennoren.Shopaid.ExceptionHandler
Imports System.Data.Common
Imports Fennoren.Web.Help
Imports System
Imports System.Xml
Imports System.Data
Imports System.Text
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Web.Util4IPOPrint
Imports Fennoren.Shopaid.Data4Sql

''' <summary>
''' Fills one RIPO4BRINELOR report per CreatePrint call. TransactionSeries, TransactionNumber,
''' TransactionDate, StoreCode, Mode and IsPending must be set before the call, because they make up
''' the lookup keys.
''' </summary>
Public Class BRINELOR
    Implements Fennoren.Shopaid.Interfaces.IPOPrint
    ''' <summary>
    ''' Set by CreatePrint to the yyyy-MM-dd text of the transaction date and sent as the gDate key.
    ''' </summary>
    Private m_date As String
    ''' <summary>
    ''' Series followed by number, set in CreatePrint; series "A" with number 15 gives "A15".
    ''' </summary>
    Private m_IPONo As String

    ''' <summary>
    ''' Returns the filled RIPO4BRINELOR report, or the plain string "No Records" when the header
    ''' lookup finds nothing, so callers must check what kind of object comes back. Any exception is
    ''' thrown again, and the connection is closed in either case.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IPOPrint.CreatePrint
        Dim XmlSup As XmlDocument
        Dim XmlStore As XmlDocument
        Dim XmlNodeStore As XmlNode
        Dim StoreName As String = ""
        Dim Results As String
        Dim DS As DataSet
        Dim ResultData, ResultStore, ResultDetails As String
        Dim DsDetails As DataSet
        Dim SBuilder, SBuilder1 As New StringBuilder
        Dim Hst As Hashtable
        Dim PoValiddate As String
        Dim IpoNumber As String
        Dim XRPurchaseOrder As RIPO4BRINELOR

        Dim SupSBuilder1 As New StringBuilder

        Try
            ' The connection is kept in a class field. It is opened only when not already open,
            ' and the Finally block closes it.
            Con = Web.Help.Helper.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()
            Dim stream As IO.StringReader

            XRPurchaseOrder = New RIPO4BRINELOR

            ' RCode is the Mode text passed through CInt, so Mode must hold a whole number such as
            ' "2"; TransID is always 61 for this report.
            Hst = New Hashtable
            ' The order date is passed as yyyy-MM-dd text.
            m_date = Format(m_IPODate, "yyyy-MM-dd")
            Hst.Add("gDate", m_date)
            Hst.Add("gSeries", m_IPOSeries)
            Hst.Add("gNumber", m_IPONumber)
            Hst.Add("SCode", m_StoreCode)
            Hst.Add("RCode", CInt(m_Mode))
            Hst.Add("TransID", 61)

            ' Returns the header as XML text, or the text "No Record Found" when no order matches
            ' the keys; the pending flag is passed through unchanged.
            ResultData = Web.Util4IPOPrint.IPOPrintHelper.GetInternalPOCopyHeader4Print(Con, Hst, m_isPending)
            ' Printed in both the PO number cell and the number-and-date cell near the end.
            IpoNumber = m_IPOSeries & m_IPONumber
            Hst.Add("gDate", m_date)
            Hst.Add("gSeries", m_IPOSeries)
            Hst.Add("gNumber", m_IPONumber)
            Hst.Add("SCode", m_StoreCode)
            Hst.Add("RCode", CInt(m_Mode))
            ' Product lines come back as XML text built from the same keys as the header.
            ResultDetails = Web.Util4IPOPrint.IPOPrintHelper.GetInternalPOCopyDetail4Print(Con, Hst, m_isPending, 0)

            m_IPONo = m_IPOSeries & m_IPONumber
            Dim sDigit As String = Web.Help.Helper.GetPrecision4XtraReports(Con, False, m_StoreCode, False, Nothing, False, Nothing)
            ' The header answer is checked only after both lookups have run; returning here still
            ' goes through Finally, so the connection is closed.
            If ResultData = "No Record Found" Then Return "No Records"
            stream = New IO.StringReader(ResultData)

            DS = New DataSet
            ' ReadXml infers the tables from the XML. Header fields are later read from row 0 of
            ' the first table, so a header with no rows would fail there.
            DS.ReadXml(stream)

            stream = New IO.StringReader(ResultDetails)

            DsDetails = New DataSet
            DsDetails.ReadXml(stream)
            ' Renamed so that the detail band's DataMember and the "Products." bindings below find
            ' it; the first table of the detail XML must hold the product lines.
            DsDetails.Tables(0).TableName = "Products"


            ' A store code of 0 skips the lookup, so XmlStore stays Nothing and the store block
            ' below is skipped.
            If m_StoreCode <> 0 Then
                ResultStore = POPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(m_StoreCode))
                ' The answer is parsed as XML only when it contains the StoreDetails tag; any
                ' other text is treated as an error message and thrown with the procedure name
                ' added.
                If ResultStore.Contains("<StoreDetails>") Then
                    XmlStore = New XmlDocument
                    XmlStore.LoadXml(ResultStore)
                Else
                    Throw New ApplicationException(ResultStore & " - ssp_GetStoreDetails4PrintOut")
                End If
            End If

            ' Only the first Store node is used. Each attribute read below needs that attribute to
            ' be present, because reading Value from a missing attribute fails. With StoreCode 0 no
            ' store is read, and its address and tax numbers stay empty.
            If XmlStore IsNot Nothing Then XmlNodeStore = XmlStore.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            ' The brand name wins when present; otherwise, including when no store node exists,
            ' the client name read through Setup is used.
            If XmlNodeStore IsNot Nothing AndAlso XmlNodeStore.Attributes("StoreBrandName").Value <> "" Then
                StoreName = XmlNodeStore.Attributes("StoreBrandName").Value
            Else
                StoreName = Setup.GetClientName(Con)
            End If

            ' Two forms of the store address are built side by side: SBuilder puts each part on
            ' its own line for the address cell, and SBuilder1 joins the parts with commas for the
            ' one-line label.
            If XmlNodeStore IsNot Nothing Then
                ' A comma follows the store name only when Address1 is not empty.
                If (StoreName <> "") And (XmlNodeStore.Attributes("Address1").Value <> "") Then
                    SBuilder.Append(StoreName & "," & vbCrLf)

                    SBuilder1.Append(StoreName & ",")
                Else
                    SBuilder.Append(StoreName & vbCrLf)

                    SBuilder1.Append(StoreName)
                End If

                ' A non-empty Address1 is always followed by a comma, whether or not Address2 has
                ' text.
                If (XmlNodeStore.Attributes("Address1").Value <> "") And (XmlNodeStore.Attributes("Address2").Value <> "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address1").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address1").Value & ",")
                ElseIf (XmlNodeStore.Attributes("Address1").Value <> "") And (XmlNodeStore.Attributes("Address2").Value = "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address1").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address1").Value & ",")
                ElseIf (XmlNodeStore.Attributes("Address1").Value = "") And (XmlNodeStore.Attributes("Address2").Value <> "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address1").Value & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address1").Value)
                End If

                ' Address2 follows the same rule as Address1: when it has text, a comma comes
                ' after it whatever Address3 holds.
                If (XmlNodeStore.Attributes("Address2").Value <> "") And (XmlNodeStore.Attributes("Address3").Value <> "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address2").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address2").Value & ",")
                ElseIf (XmlNodeStore.Attributes("Address2").Value <> "") And (XmlNodeStore.Attributes("Address3").Value = "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address2").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address2").Value & ",")
                ElseIf (XmlNodeStore.Attributes("Address2").Value = "") And (XmlNodeStore.Attributes("Address3").Value <> "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address2").Value & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address2").Value)
                End If

                ' Address3 ends with a comma and line break in the multi-line block but stands
                ' without a comma in the one-line label.
                If (XmlNodeStore.Attributes("Address3").Value <> "") Then
                    SBuilder.Append(XmlNodeStore.Attributes("Address3").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Address3").Value)
                End If

                If (XmlNodeStore.Attributes("LandLine").Value <> "") Then
                    SBuilder.Append("Phone : " & XmlNodeStore.Attributes("LandLine").Value)
                End If

                ' A pincode of "0" counts as missing. City "X" with pincode "500" gives "X - 500",
                ' while city "X" with pincode "0" gives "X," and only the city is shown.
                If (XmlNodeStore.Attributes("CityName").Value <> "") And ((XmlNodeStore.Attributes("Pincode").Value <> "") And (XmlNodeStore.Attributes("Pincode").Value <> "0")) Then
                    SBuilder.Append(XmlNodeStore.Attributes("CityName").Value & " - " & XmlNodeStore.Attributes("Pincode").Value & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("CityName").Value & " - " & XmlNodeStore.Attributes("Pincode").Value & vbCrLf)
                ElseIf (XmlNodeStore.Attributes("CityName").Value <> "") And ((XmlNodeStore.Attributes("Pincode").Value = "") Or (XmlNodeStore.Attributes("Pincode").Value = "0")) Then
                    SBuilder.Append(XmlNodeStore.Attributes("CityName").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("CityName").Value & ",")
                ElseIf (XmlNodeStore.Attributes("CityName").Value = "") And ((XmlNodeStore.Attributes("Pincode").Value <> "") And (XmlNodeStore.Attributes("Pincode").Value <> "0")) Then
                    SBuilder.Append(XmlNodeStore.Attributes("Pincode").Value & "," & vbCrLf)

                    SBuilder1.Append(XmlNodeStore.Attributes("Pincode").Value & ",")
                End If
                ' The landline is preferred; the mobile number is printed only when the landline
                ' is empty.
                If XmlNodeStore.Attributes("LandLine").Value <> "" Then
                    SBuilder.Append("Phone No : " & XmlNodeStore.Attributes("LandLine").Value & vbCrLf)

                    SBuilder1.Append("Phone No : " & XmlNodeStore.Attributes("LandLine").Value)
                ElseIf XmlNodeStore.Attributes("Mobile").Value <> "" Then
                    SBuilder.Append("Phone No : " & XmlNodeStore.Attributes("Mobile").Value & vbCrLf)

                    SBuilder1.Append("Phone No : " & XmlNodeStore.Attributes("Mobile").Value)
                End If

                ' The label gets the comma-joined form and the address cell gets the multi-line
                ' form.
                XRPurchaseOrder.lblStoreAddress.Text = SBuilder1.ToString
                XRPurchaseOrder.CellStoreAdd.Text = SBuilder.ToString

                ' Each tax number cell keeps its designer text when the attribute is empty.
                If (XmlNodeStore.Attributes("TINNumber").Value) <> "" Then
                    XRPurchaseOrder.CellstoreVatAndLST.Text = (XmlNodeStore.Attributes("TINNumber").Value)
                End If


                If (XmlNodeStore.Attributes("CSTNumber").Value) <> "" Then
                    XRPurchaseOrder.CellStoreCST.Text = (XmlNodeStore.Attributes("CSTNumber").Value)
                End If
            End If

            ' These columns must exist in the first header row; a missing column throws, and the
            ' Catch passes the error on.
            XRPurchaseOrder.CellPODay.Text = "( " & DS.Tables(0).Rows(0).Item("IndentDay") & " )"
            XRPurchaseOrder.CellPoStatus.Text = DS.Tables(0).Rows(0).Item("IPoStatusDesc")

            ' The warehouse code chooses the supplier record. An empty code skips the lookup, so
            ' the supplier cells keep their designer text.
            Dim WarehouseCode As String = DS.Tables(0).Rows(0).Item("WarehouseCode")
            If (WarehouseCode <> "") And (Not WarehouseCode Is Nothing) Then
                ' Same contract as the store lookup: the answer must contain the SupplierDetails
                ' tag, or its text is thrown as an error.
                Results = POPrintHelper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", WarehouseCode)
                If Results.Contains("<SupplierDetails>") Then
                    XmlSup = New XmlDocument
                    XmlSup.LoadXml(Results)
                Else
                    Throw New ApplicationException(Results & " - ssp_GetSupplierDetails4PrintOut")
                End If
            End If


            Dim XmlSupnode As XmlNode
            ' As with the store, only the first Supplier node is read, and every attribute used
            ' must exist. Without a warehouse code no supplier is read, and its block stays empty.
            If XmlSup IsNot Nothing Then
                XmlSupnode = XmlSup.DocumentElement.SelectSingleNode("//SupplierDetails/Supplier")

                ' The supplier code goes to its own cell and is not part of the address block.
                XRPurchaseOrder.CellSupplierID.Text = XmlSupnode.Attributes("SupplierCode").Value

                If (XmlSupnode.Attributes("SupplierName").Value) <> "" Then
                    ' The supplier block is a single multi-line text, and every part ends with a
                    ' comma and a line break.
                    SupSBuilder1.Append(XmlSupnode.Attributes("SupplierName").Value & ", " & vbCrLf)
                End If

                If (XmlSupnode.Attributes("SPAddress1").Value <> "") And (XmlSupnode.Attributes("SPAddress2").Value <> "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPAddress1").Value & "," & vbCrLf)
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPAddress2").Value & "," & vbCrLf)
                ElseIf (XmlSupnode.Attributes("SPAddress1").Value <> "") And (XmlSupnode.Attributes("SPAddress2").Value = "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPAddress1").Value & "," & vbCrLf)
                ElseIf (XmlSupnode.Attributes("SPAddress1").Value = "") And (XmlSupnode.Attributes("SPAddress2").Value <> "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPAddress2").Value & "," & vbCrLf)
                End If

                If (XmlSupnode.Attributes("SPAddress3").Value <> "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPAddress3").Value & "," & vbCrLf)
                End If

                If (XmlSupnode.Attributes("SPLandLine").Value <> "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPLandLine").Value)
                End If


                ' Unlike the store block, a pincode of "0" is not treated as missing here, so it
                ' prints after the city.
                If (XmlSupnode.Attributes("SPCityName").Value) <> "" And (XmlSupnode.Attributes("SPPinCode").Value <> "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPCityName").Value & "- " & XmlSupnode.Attributes("SPPinCode").Value & vbCrLf)
                ElseIf (XmlSupnode.Attributes("SPCityName").Value) <> "" And (XmlSupnode.Attributes("SPPinCode").Value = "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPCityName").Value & "," & vbCrLf)
                ElseIf (XmlSupnode.Attributes("SPCityName").Value = "") And (XmlSupnode.Attributes("SPPinCode").Value <> "") Then
                    SupSBuilder1.Append(XmlSupnode.Attributes("SPPinCode").Value & "," & vbCrLf)
                End If

                ' Landline again takes precedence over mobile, each prefixed with "Phone No :".
                If XmlSupnode.Attributes("SPLandLine").Value <> "" Then
                    SupSBuilder1.Append(" Phone No : " & XmlSupnode.Attributes("SPLandLine").Value & vbCrLf)
                ElseIf XmlSupnode.Attributes("SPMobile").Value <> "" Then
                    SupSBuilder1.Append(" Phone No : " & XmlSupnode.Attributes("SPMobile").Value & vbCrLf)
                End If

                Dim PoDate As Date

                ' A validity period of 0 days leaves the cell unset. Otherwise the date is the
                ' header PODate plus that many days, printed as dd/MM/yyyy; a PODate of 10 March
                ' with 15 days prints 25/03 of the same year.
                If CDbl(XmlSupnode.Attributes("POValidityDays").Value) <> 0 Then
                    PoDate = Helper.DateFormat(CStr(DS.Tables(0).Rows(0).Item("PODate")))
                    PoValiddate = PoDate.AddDays(XmlSupnode.Attributes("POValidityDays").Value)
                    XRPurchaseOrder.CellPOValid.Text = Format(CDate(PoValiddate), "dd/MM/yyyy")
                End If

                If (XmlSupnode.Attributes("TDCSTNumber").Value <> "") Then
                    XRPurchaseOrder.CellsuppCST.Text = (XmlSupnode.Attributes("TDCSTNumber").Value)
                End If
                If (XmlSupnode.Attributes("TDTINNumber").Value <> "") Then
                    XRPurchaseOrder.CellSupplVATANDLST.Text = (XmlSupnode.Attributes("TDTINNumber").Value)
                End If
            End If

            ' Assigned even when no supplier was read; the builder is then empty, so the cell is
            ' blank.
            XRPurchaseOrder.XrCellToSuppAddress.Text = SupSBuilder1.ToString

            ' The watermark needs three things: a true TransactionValidity flag in the header,
            ' option 118 for this store equal to 1, and non-empty text in option 119. That text is
            ' printed in upper case.
            If CBool(DS.Tables(0).Rows(0).Item("TransactionValidity")) Then
                If Helper.GetOptionValue(1, 118, m_StoreCode, Con, Nothing) = 1 Then
                    Dim ValidityMessage As String = CStr(Helper.GetOptionValue(1, 119, m_StoreCode, Con, Nothing))
                    If ValidityMessage <> "" Then
                        XRPurchaseOrder.Watermark.Text = ValidityMessage.ToUpper
                        ' Drawn diagonally in red behind the report content, with a transparency
                        ' level of 2.
                        XRPurchaseOrder.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.ForwardDiagonal
                        XRPurchaseOrder.Watermark.ShowBehind = True
                        XRPurchaseOrder.Watermark.TextTransparency = 2
                        XRPurchaseOrder.Watermark.ForeColor = Drawing.Color.Red
                    End If
                End If
            End If

            XRPurchaseOrder.CellPONumber.Text = IpoNumber
            XRPurchaseOrder.CellPoDate.Text = DS.Tables(0).Rows(0).Item("IPoDateNew")
            XRPurchaseOrder.CellDeliveryDate.Text = DS.Tables(0).Rows(0).Item("IPODateANDLeadTime")
            XRPurchaseOrder.CellPOValid.Text = DS.Tables(0).Rows(0).Item("IPOValidityANDLeadTime")
            XRPurchaseOrder.CellDeliveryDay.Text = "( " & DS.Tables(0).Rows(0).Item("IPODateANDLeadDay") & " )"

            ' The detail band repeats once per row of the Products table. Each binding below names
            ' a column of that table, so the column names in the detail XML must match them.
            XRPurchaseOrder.DetailReport.DataSource = DsDetails
            XRPurchaseOrder.DetailReport.DataMember = "Products"

            XRPurchaseOrder.CellSNo.DataBindings.Add("Text", DsDetails, "Products.Sno")
            XRPurchaseOrder.CellEAN.DataBindings.Add("Text", DsDetails, "Products.EANCode")
            XRPurchaseOrder.CellProductNo.DataBindings.Add("Text", DsDetails, "Products.ProductCode")
            XRPurchaseOrder.CellProductname.DataBindings.Add("Text", DsDetails, "Products.ProductName")
            XRPurchaseOrder.CellQty.DataBindings.Add("Text", DsDetails, "Products.IndentQuantity")
            XRPurchaseOrder.CellUm.DataBindings.Add("Text", DsDetails, "Products.Unit")
            XRPurchaseOrder.CellCostPrice.DataBindings.Add("Text", DsDetails, "Products.PurchasePrice")
            XRPurchaseOrder.CellVat.DataBindings.Add("Text", DsDetails, "Products.VatAmt")
            XRPurchaseOrder.celltax.DataBindings.Add("Text", DsDetails, "Products.TaxDescription")
            XRPurchaseOrder.CellAmount.DataBindings.Add("Text", DsDetails, "Products.Amount")

            XRPurchaseOrder.XrTotQty.Text = DS.Tables(0).Rows(0).Item("NetQuantity")
            ' Counts product rows; the quantity total comes from the header's NetQuantity instead.
            XRPurchaseOrder.CellNoofItems.Text = DsDetails.Tables(0).Rows.Count
            ' The Fixed named format gives two decimal places and no thousands separators, so
            ' 1234.5 prints as 1234.50.
            XRPurchaseOrder.XrTotAmount.Text = Format(DS.Tables(0).Rows(0).Item("SubTotal"), "FIXED")
            XRPurchaseOrder.CellRemarks.Text = DS.Tables(0).Rows(0).Item("Remarks")
            XRPurchaseOrder.CelllPONumberAnddate.Text = IpoNumber
            XRPurchaseOrder.CellpoDateNew.Text = DS.Tables(0).Rows(0).Item("IPoDateNew")

            XRPurchaseOrder.lblTotalvat.Text = DS.Tables(0).Rows(0).Item("TotalVAT")

            ' StoreName is the store brand name, or the client name when the store has none.
            XRPurchaseOrder.cellSBrandName.Text = "Invoice to be raised on " & StoreName
            ' The report is returned unprinted, with its bindings and cell texts set.
            Return XRPurchaseOrder

        Catch ex As Exception
            Throw ex
        Finally
            If Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
    End Function
    Public Property FilePath() As String Implements IPOPrint.FilePath
        Get
            Return m_FilePath
        End Get
        Set(ByVal Value As String)
            m_FilePath = Value
        End Set
    End Property

    Public Property ImagePath() As String Implements IPOPrint.ImagePath
        Get
            Return m_ImagePath
        End Get
        Set(ByVal Value As String)
            m_ImagePath = Value
        End Set
    End Property

    ''' <summary>
    ''' Passed unchanged to both the header and the detail lookups.
    ''' </summary>
    Public Property IsPending() As Boolean Implements IPOPrint.IsPending
        Get
            Return m_isPending
        End Get
        Set(ByVal Value As Boolean)
            m_isPending = Value
        End Set
    End Property

    ''' <summary>
    ''' Converted with CInt for the RCode key, so a value that is not numeric fails inside
    ''' CreatePrint.
    ''' </summary>
    Public Property Mode() As String Implements IPOPrint.Mode
        Get
            Return m_Mode
        End Get
        Set(ByVal Value As String)
            m_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' Keys the order lookups, the store details and the watermark option reads; 0 skips the store
    ''' details.
    ''' </summary>
    Public Property StoreCode() As Integer Implements IPOPrint.StoreCode
        Get
            Return m_StoreCode
        End Get
        Set(ByVal Value As Integer)
            m_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements IPOPrint.TerminalNumber
        Get
            Return m_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            m_TerminalNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Reaches the lookups only as yyyy-MM-dd text through m_date.
    ''' </summary>
    Public Property TransactionDate() As Date Implements IPOPrint.TransactionDate
        Get
            Return m_IPODate
        End Get
        Set(ByVal Value As Date)
            m_IPODate = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as a lookup key on its own and also joined after the series for the printed PO number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements IPOPrint.TransactionNumber
        Get
            Return m_IPONumber
        End Get
        Set(ByVal Value As Integer)
            m_IPONumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Placed in front of the number in the printed PO number and also sent separately as the
    ''' gSeries key.
    ''' </summary>
    Public Property TransactionSeries() As String Implements IPOPrint.TransactionSeries
        Get
            Return m_IPOSeries
        End Get
        Set(ByVal Value As String)
            m_IPOSeries = Value
        End Set
    End Property

    Public Property Type() As String Implements IPOPrint.Type
        Get
            Return m_Type
        End Get
        Set(ByVal Value As String)
            m_Type = Value
        End Set
    End Property
    Private m_FilePath As String
    Private m_ImagePath As String
    Private m_Mode As String
    Private m_IPOSeries As String
    Private m_Type As String
    Private m_IPODate As Date
    Private m_IPONumber As Integer
    Private m_TerminalNumber As Integer
    Private m_StoreCode As Integer
    Private m_isPending As Boolean
    ''' <summary>
    ''' The connection is held in a field, so two overlapping CreatePrint calls on the same instance
    ''' would share it; each call opens it and closes it in Finally.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand

    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
    Dim Adp As DbDataAdapter
    Dim Result As Object
End Class
