' The page shares one database and one StoreAddress.txt: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The jobs: print a PO from the database, and write a failure into the page.</summary>
Public Class PrintJobsTests

    <Fact>
    Public Sub PrintsThePOFromTheDatabase()
        Dim page As PrintPage = New TestPO().Print()

        Assert.Null(page.ErrorText)
        Assert.Equal("Acme Fashions", page.Cell("cellStoreName"))
        Assert.Equal("12 Main Road,Block B,Chennai,600001,", page.Cell("cellDAAddress2"))
        Assert.Equal("PO125", page.Cell("cellPONO"))
        Assert.Equal("01/04/2024 Time:10:30", page.Cell("cellPODate"))
        Assert.Equal("30 Days", page.Cell("cellPayment"))
        Assert.Equal("TIN55", page.Cell("cellVAT"))
        Assert.Equal("Weaver Mills,", page.Cell("cellSSupName"))
        Assert.Equal({"Cotton Shirt", "Denim Jeans"}, page.Cells("cellProductName"))
        Assert.Equal({"799.00", "1999.00"}, page.Cells("cellMRP"))
        Assert.Equal({"15.00", "1200.50", "1260.53"}, {page.Cell("cellTotQty"), page.Cell("cellTotGross"), page.Cell("cellGrandTotal")})
        Assert.Equal("Rupees One Thousand Two Hundred Sixty and Fifty Three Paise Only", page.Cell("cellAmtInWords"))
        Assert.Equal("INVOICE TO BE RAISED ON ACME & SONS RETAIL", page.Cell("lblRemarks"))
        Assert.Equal(2, page.TableRows("TableTaxDetails").Length)
        Assert.Contains("src=""/shopaid/logo/AcmeSonsRetail/BelvatraLogo1.jpg""", page.Html)
    End Sub

    <Theory>
    <InlineData("unknown PO", "No PO PO126 of 2024-04-01 in store")>
    <InlineData("date that is no date", "Conversion from string ""1st April"" to type 'Date' is not valid.")>
    <InlineData("missing supplier", "No supplier S")>
    Public Sub WritesTheFailureIntoThePageInsteadOfTheViewer(ByVal failure As String, ByVal message As String)
        Dim po As New TestPO With {.InsertSupplier = failure <> "missing supplier"}
        Dim page As PrintPage = po.Print()
        If failure = "unknown PO" Then
            po.Header("po_number") = 126
            page = po.Ask()
        ElseIf failure = "date that is no date" Then
            page = po.Ask(poDate:="1st April")
        End If

        Assert.StartsWith(message, page.ErrorText)
        Assert.EndsWith(If(failure = "unknown PO", "-ssp_POCopyHeaderXML", If(failure = "missing supplier", "-ssp_GetSupplierDetails4PrintOut", "")), page.ErrorText)
        Assert.False(page.ShowsViewer)
    End Sub

End Class

''' <summary>The rules the print rests on.</summary>
Public Class PrintRulesTests

    <Theory>
    <InlineData(0, "SGST", "360.00", "125.00")>
    <InlineData(2, "SGST", "360.00", "125.00")>
    <InlineData(3, "UTGST", "11.00", "7.00")>
    Public Sub TaxTypeNamesTheStateTaxColumnAndPicksItsAmounts(ByVal taxType As Integer, ByVal label As String, ByVal firstRow As String, ByVal secondRow As String)
        Dim po As New TestPO()
        po.Header("tax_type") = taxType
        po.Lines(0)("utgst") = 7
        po.Lines(1)("utgst") = 11
        Dim page As PrintPage = po.Print()

        Assert.Equal(label, page.Cell("XrTableCell37"))
        Assert.Equal(firstRow, page.Cell("cellSorUTgst"))
        Assert.Equal(secondRow, page.TableRows("TableTaxDetails")(1)(3))
    End Sub

    <Fact>
    Public Sub TaxBreakUpKeepsEveryAmountUnderItsHeading()
        Dim po As New TestPO()
        po.Lines.Add(TestPO.Line(3, "Wool Cap", 99, "GST 18%", 100, sgst:=9, cgst:=8.5, igst:=1, cess:=0.5))
        po.Lines.Add(TestPO.Line(4, "Wool Scarf", 99, "GST 18%", 50, sgst:=4, cgst:=5.5))
        Dim page As PrintPage = po.Print()

        Assert.Equal({"TaxDesc", "BaseValue", "CGST", "SGST", "IGST", "CESS", "Tax"}, page.TableRows("XrTable13")(0))
        Dim rows As String()() = page.TableRows("TableTaxDetails")
        Assert.Equal({"GST 12%", "6000.00", "370.00", "360.00", "0.00", "10.00", "740.00"}, rows(0))
        Assert.Equal({"GST 18%", "150.00", "14.00", "13.00", "1.00", "0.50", "28.50"}, rows(1))
        Assert.Equal({"GST 5%", "5000.00", "130.00", "125.00", "0.00", "0.00", "255.00"}, rows(2))
        Assert.Equal(3, rows.Length)
    End Sub

    <Theory>
    <InlineData("True", "09:15")>
    <InlineData("False", "17:40")>
    <InlineData(Nothing, "17:40")>
    Public Sub IsPendingPicksThePendingPOOrTheOther(ByVal isPending As String, ByVal time As String)
        Dim po As New TestPO()
        po.Header("po_time") = "17:40"
        po.Print()
        po.Header("is_pending") = True
        po.Header("po_time") = "09:15"
        po.InsertPO()

        Assert.Equal("01/04/2024 Time:" & time, po.Ask(isPending).Cell("cellPODate"))
    End Sub

    <Fact>
    Public Sub AddressAndPhoneTextsEndAsDesigned()
        Dim po As New TestPO()
        po.Store("address2") = ""
        po.Store("mobile") = ""
        po.Store("cin_number") = ""
        po.Supplier("landline") = ""
        Dim page As PrintPage = po.Print()

        Assert.Equal("Acme Fashions.", page.Cell("daddress1"))
        Assert.Equal("12 Main Road,Chennai,600001,", page.Cell("cellDAAddress2"))
        Assert.Equal("Tele:044-1234,", page.Cell("cellDAPhone"))
        Assert.Equal("GST IN:33ABC", page.Cell("cellDACST"))
        Assert.Equal("GST IN:33ABC", page.Cell("cellStoreAddress3"))
        Assert.Equal("5 Mill St,Erode,638001.", page.Cell("cellSupAddress1"))
        Assert.Equal("Ph:900", page.Cell("cellSupPhone"))
        Assert.Equal("CST No:CST4,GST IN:33XYZ", page.Cell("cellSupCST"))
    End Sub

    <Fact>
    Public Sub EmptyBrandNameKeepsTheDesignedStoreNameText()
        Dim po As New TestPO()
        po.Store("brand_name") = ""
        Dim page As PrintPage = po.Print()

        Assert.Null(page.ErrorText)
        Assert.Equal({"", "", ""}, {page.Cell("cellStoreName"), page.Cell("daddress1"), page.Cell("cellbrandnames")})
    End Sub

    <Fact>
    Public Sub StoreAddressFileBesideThePageFillsTheStoreAddressLines()
        Dim file As String = IO.Path.Combine(TestPO.SourceFolder(), "StoreAddress.txt")
        IO.File.WriteAllText(file, "<StoreAddress><Address Address1=""Plot 4, Guindy"" Address2=""Chennai 600032""/></StoreAddress>")
        Try
            Dim page As PrintPage = New TestPO().Print()

            Assert.Equal("Plot 4, Guindy", page.Cell("cellStoreAddress1"))
            Assert.Equal("Chennai 600032", page.Cell("cellStoreAddress2"))
            Assert.Equal("Weaver Mills,", page.Cell("cellSSupName"))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(1234.5, "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only")>
    <InlineData(100000, "Rupees One Lakh Only")>
    <InlineData(1987654319.05, "Rupees One Hundred Ninety Eight Crore Seventy Six Lakh Fifty Four Thousand Three Hundred Nineteen and Five Paise Only")>
    Public Sub AmountInWordsUsesThousandLakhAndCrore(ByVal amount As Double, ByVal words As String)
        Dim po As New TestPO()
        po.Header("total_amount") = amount

        Assert.Equal(words, po.Print().Cell("cellAmtInWords"))
    End Sub

    <Theory>
    <InlineData(0, "799", "1261", "6000", "5000")>
    <InlineData(2, "799.00", "1260.53", "6000.00", "5000.00")>
    Public Sub StorePrecisionFormatsTheAmounts(ByVal precision As Integer, ByVal mrp As String, ByVal total As String, ByVal firstBase As String, ByVal secondBase As String)
        Dim po As New TestPO()
        po.Store("store_precision") = precision
        Dim page As PrintPage = po.Print()

        Assert.Equal(mrp, page.Cells("cellMRP")(0))
        Assert.Equal(total, page.Cell("cellGrandTotal"))
        Assert.Equal(firstBase, page.Cell("cellBaseValue"))
        Assert.Equal(secondBase, page.TableRows("TableTaxDetails")(1)(1))
    End Sub

End Class
