' Builds a DevExpress purchase-order printout (RPrint4NorvaTra) for one transaction, identified by
' the store code, transaction date, number, series, terminal number and pending flag that the
' caller sets through the IPOPrint properties before calling CreatePrint. CreatePrint opens a
' database connection and pulls the PO header and line XML through POPrintHelper, then store and
' supplier details through stored procedures. It loads each result into a DataSet or XmlDocument
' and copies header values into fixed report cells. It binds the product lines to the detail band
' and then fills a tax breakup table, using the designer row for the first tax line and adding new
' rows for the rest.
Imports System.Text
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Xml
Imports System.Drawing
Imports System.IO
Imports System.Web
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Data4Sql
Imports System.Data.Common
Imports Fennoren.Shopaid

''' <summary>
''' Purchase-order print that fills RPrint4NorvaTra from stored procedure XML, using the values set
''' through the IPOPrint properties.
''' </summary>
Public Class NorvaTra
    Implements IPOPrint
    ''' <summary>
    ''' Backing fields for the IPOPrint properties. CreatePrint reads them directly, so the
    ''' properties must be set before it is called.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_IsPending As Boolean
    ''' <summary>
    ''' Holds the connection opened in CreatePrint. It is passed to the precision, PO helper, tax
    ''' breakup and client name calls.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
    ''' <summary>
    ''' Returns the filled RPrint4NorvaTra as Object. Any exception, including the
    ''' ApplicationExceptions raised for bad procedure results, reaches the caller through the outer
    ''' Catch.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IPOPrint.CreatePrint
        Dim strPOCopyMasterXML As String
        Dim StrPOCopy As String
        Dim Address As StringBuilder
        Dim XmlReader As StringReader
        Dim taxtypes As Integer = 0
        Dim TaxLabel As String = ""
        Dim ReportFormat As String
        Dim Pformat As String
        Dim Point As String
        Dim XmlStr As String
        Dim XmlDoc As XmlDocument
        Dim StoreNodes As XmlNode
        Dim XmlStrSupp As String
        Dim XmlDocSupp As XmlDocument
        Dim SupplierNodes As XmlNode
        Dim Td As DataSet
        Dim DatasetDP As DataSet

        Dim font As Font
        Dim dt As DataTable
        Dim dr As DataRow
        Dim RowIndex As Integer

        Try
            Dim PoPrint As New RPrint4NorvaTra()
            Dim Pctd As New Hashtable
            ' The connection is opened only when it is not already open, so a helper connection
            ' that comes back open is used as it is.
            Con = Fennoren.Web.Help.Helper.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()

            ' These keys are the parameters POPrintHelper sends for the header and detail queries.
            ' IsPending goes in as "Status".
            Pctd.Add("PODate", Print_TransactionDate)
            Pctd.Add("PONumber", Print_TransactionNumber)
            Pctd.Add("SCode", Print_StoreCode)
            Pctd.Add("Status", IsPending)
            Pctd.Add("POSeries", Print_TransactionSeries)

            ' Point is a format string that serves two roles later: it is the pattern for every
            ' tax amount, and it is the text shown when a tax amount is zero.
            Point = Fennoren.Web.Help.Helper.GetPrecision4XtraReports(Con, False, Print_StoreCode)
            '*****Get POcopyHeader
            StrPOCopy = POPrintHelper.GetPOCopyHeader4Print(Con, Pctd, Point)

            ' A result without the root tag is treated as an error message and thrown with the
            ' procedure name appended, e.g. "Timeout" becomes "Timeout-ssp_POCopyHeaderXML". The
            ' detail and store checks below follow the same pattern.
            If Not StrPOCopy.Contains("<POCopy>") Then
                Throw New ApplicationException(StrPOCopy & "-" & "ssp_POCopyHeaderXML")
            End If
            '*****Get detail Info
            strPOCopyMasterXML = POPrintHelper.GetPOCopyDetail4Print(Con, Pctd, Point)
            If Not strPOCopyMasterXML.Contains("<PODetails>") Then
                Throw New ApplicationException(strPOCopyMasterXML & "-" & "ssp_POCopyDetailXML")
            End If
            '****Fill Pcopy DataSet
            XmlReader = New StringReader(StrPOCopy)
            ' Row 0 of table 0 of DatasetDP is the PO header. Dates, supplier code, totals, tax
            ' type and TransID are all read from it below, so an XML result with no header row
            ' fails at Rows(0).
            DatasetDP = New DataSet()
            DatasetDP.ReadXml(XmlReader)

            XmlReader = New StringReader(strPOCopyMasterXML)
            Td = New DataSet()
            Td.ReadXml(XmlReader)
            ' The detail table is renamed so that the DataMember "Products" and the "Products.*"
            ' binding paths below resolve against it.
            Td.Tables(0).TableName = "Products"
            '***Get Store Details 
            XmlStr = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            If XmlStr.Contains("<StoreDetails>") Then
                XmlDoc = New XmlDocument()
                XmlDoc.LoadXml(XmlStr)
            Else
                Throw New ApplicationException(XmlStr & "-" & "ssp_GetStoreDetails4PrintOut")
            End If
            ' Every later StoreNodes.Attributes(...).Value call expects that attribute to exist on
            ' this node. A missing attribute returns Nothing and the .Value access throws.
            StoreNodes = XmlDoc.SelectSingleNode("//StoreDetails/Store")

            Pformat = Helper.GetPrecision4FormatFnc(StoreNodes.Attributes("Precision").Value)
            ' ReportFormat is the format string passed to the numeric column bindings of the
            ' product band.
            ReportFormat = Helper.GetStorePrecision4Reports(StoreNodes.Attributes("Precision").Value)

            '****GetStoreAddress

            If File.Exists(HttpContext.Current.Request.MapPath("/shopaid/popages/poprint/StoreAddress.txt")) Then
                ' The True argument makes the reader detect the encoding from a byte order mark.
                ' The file must hold XML with a StoreAddress/Address element. Its node is kept in
                ' SupplierNodes only until the supplier details replace it further down.
                Dim StoreAddressReader As StreamReader = New StreamReader(HttpContext.Current.Request.MapPath("/shopaid/popages/poprint/StoreAddress.txt"), True)
                Dim StoreAddress As String = StoreAddressReader.ReadToEnd
                StoreAddressReader.Close()
                Dim XmlAddrD As XmlDocument = New XmlDocument
                XmlAddrD.LoadXml(StoreAddress)
                SupplierNodes = XmlAddrD.DocumentElement.SelectSingleNode("//StoreAddress/Address")
            End If
            If StoreNodes.Attributes("StoreBrandName").Value <> "" Then
                PoPrint.cellStoreName.Text = StoreNodes.Attributes("StoreBrandName").Value
            End If
            ' Prints the header date and time in one cell, e.g. "12/05/2023 Time:10:15", taking
            ' both values as stored in the header XML.
            PoPrint.cellPODate.Text = (DatasetDP.Tables(0).Rows(0).Item("PODate")) & " Time:" & DatasetDP.Tables(0).Rows(0).Item("POTime")
            ' Series and number are joined with no separator, so series "PO" and number 125 print
            ' as "PO125".
            PoPrint.cellPONO.Text = Print_TransactionSeries & Print_TransactionNumber
            PoPrint.cellVAT.Text = StoreNodes.Attributes("TINNumber").Value
            If StoreNodes.Attributes("StoreBrandName").Value <> "" Then
                PoPrint.daddress1.Text = StoreNodes.Attributes("StoreBrandName").Value & "."
            End If
            ' Address is reused as a scratch builder for several cells. Each non-empty part is
            ' followed by a comma, so the text ends with one, e.g. "12 Main St,Pune,411001,".
            Address = New StringBuilder
            If StoreNodes.Attributes("Address1").Value <> "" Then
                Address.Append(StoreNodes.Attributes("Address1").Value & ",")
            End If
            If StoreNodes.Attributes("Address2").Value <> "" Then
                Address.Append(StoreNodes.Attributes("Address2").Value & ",")
            End If
            If StoreNodes.Attributes("Address3").Value <> "" Then
                Address.Append(StoreNodes.Attributes("Address3").Value & ",")
            End If
            If StoreNodes.Attributes("CityName").Value <> "" Then
                Address.Append(StoreNodes.Attributes("CityName").Value & ",")
            End If
            If StoreNodes.Attributes("Pincode").Value <> "" Then
                Address.Append(StoreNodes.Attributes("Pincode").Value & ",")
            End If
            PoPrint.cellDAAddress2.Text = Address.ToString
            ' The address file is optional. When it was absent, SupplierNodes is still Nothing
            ' here and cellStoreAddress1 keeps its designer text.
            If SupplierNodes IsNot Nothing Then
                If SupplierNodes.Attributes("Address1").Value <> "" Then
                    PoPrint.cellStoreAddress1.Text = SupplierNodes.Attributes("Address1").Value
                End If
            End If
            Address = New StringBuilder
            ' Landline is followed by a comma and mobile is not. With only a landline set, the
            ' cell ends with a comma, e.g. "Tele:2345678,".
            If StoreNodes.Attributes("LandLine").Value <> "" Then
                Address.Append("Tele:" & StoreNodes.Attributes("LandLine").Value & ",")
            End If
            If StoreNodes.Attributes("Mobile").Value <> "" Then
                Address.Append("Ph:" & StoreNodes.Attributes("Mobile").Value)
            End If
            PoPrint.cellDAPhone.Text = Address.ToString
            If SupplierNodes IsNot Nothing Then
                If SupplierNodes.Attributes("Address2").Value <> "" Then
                    PoPrint.cellStoreAddress2.Text = SupplierNodes.Attributes("Address2").Value
                End If
            End If
            Address = New StringBuilder
            If StoreNodes.Attributes("CINNumber").Value <> "" Then
                Address.Append("CIN: " & StoreNodes.Attributes("CINNumber").Value & ",")
            End If
            If StoreNodes.Attributes("GSTNumber").Value <> "" Then
                Address.Append("GST IN:" & StoreNodes.Attributes("GSTNumber").Value)
            End If
            ' The same CIN and GST text is written to both the delivery-address cell and the
            ' store-address cell.
            PoPrint.cellDACST.Text = Address.ToString
            PoPrint.cellStoreAddress3.Text = Address.ToString
            If StoreNodes.Attributes("StoreBrandName").Value <> "" Then
                PoPrint.cellbrandnames.Text = StoreNodes.Attributes("StoreBrandName").Value
            End If

            ' Only SupplierNotFoundException is caught here. In that case, the supplier cells
            ' filled before the throw keep their text, the rest keep their designer values, and
            ' printing continues. Any other exception goes to the outer handler. The supplier code
            ' comes from the PO header row.
            Try
                XmlStrSupp = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", DatasetDP.Tables(0).Rows(0).Item("SupplierCode"))
                If XmlStrSupp.Contains("<SupplierDetails>") Then
                    XmlDocSupp = New XmlDocument()
                    XmlDocSupp.LoadXml(XmlStrSupp)
                Else
                    Throw New ApplicationException(XmlStrSupp & "-" & "ssp_GetSupplierDetails4PrintOut")

                End If
                ' This reassignment replaces the store address file node. The store address cells
                ' were already filled above, so they keep the file's values.
                SupplierNodes = XmlDocSupp.SelectSingleNode("//SupplierDetails/Supplier")
                ' The supplier's PODLeadTime is printed in the payment cell with " Days" appended,
                ' e.g. "30 Days".
                PoPrint.cellPayment.Text = SupplierNodes.Attributes("PODLeadTime").Value & " Days"
                If SupplierNodes.Attributes("SupplierName").Value <> String.Empty Then
                    PoPrint.cellSSupName.Text = SupplierNodes.Attributes("SupplierName").Value & ","
                End If

                Address = New StringBuilder
                If SupplierNodes.Attributes("SPAddress1").Value <> String.Empty Then
                    Address.Append(SupplierNodes.Attributes("SPAddress1").Value & ",")
                End If
                If SupplierNodes.Attributes("SPAddress2").Value <> String.Empty Then
                    Address.Append(SupplierNodes.Attributes("SPAddress2").Value & ",")
                End If
                If SupplierNodes.Attributes("SPAddress3").Value <> String.Empty Then
                    Address.Append(SupplierNodes.Attributes("SPAddress3").Value & ",")
                End If
                If SupplierNodes.Attributes("SPCityName").Value <> String.Empty Then
                    Address.Append(SupplierNodes.Attributes("SPCityName").Value & ",")
                End If
                If SupplierNodes.Attributes("SPPinCode").Value <> String.Empty Then
                    ' The pin code, when present, closes the supplier address with a period
                    ' instead of the comma used for the earlier parts.
                    Address.Append(SupplierNodes.Attributes("SPPinCode").Value & ".")
                End If

                PoPrint.cellSupAddress1.Text = Address.ToString

                Address = New StringBuilder
                If SupplierNodes.Attributes("SPLandLine").Value <> String.Empty Then
                    Address.Append("Tele:" & SupplierNodes.Attributes("SPLandLine").Value & ",")
                End If
                If SupplierNodes.Attributes("SPMobile").Value <> String.Empty Then
                    Address.Append("Ph:" & SupplierNodes.Attributes("SPMobile").Value)
                End If
                PoPrint.cellSupPhone.Text = Address.ToString
                Address = New StringBuilder
                If SupplierNodes.Attributes("TDCSTNumber").Value <> String.Empty Then
                    Address.Append("CST No:" & SupplierNodes.Attributes("TDCSTNumber").Value & ",")
                End If
                If SupplierNodes.Attributes("GSTNumber").Value <> String.Empty Then
                    Address.Append("GST IN:" & SupplierNodes.Attributes("GSTNumber").Value)
                End If
                PoPrint.cellSupCST.Text = Address.ToString
            Catch ex As SupplierNotFoundException
            End Try

            ' The amount in words is built from the header's TotalAmount, the same value printed
            ' in cellGrandTotal below.
            PoPrint.cellAmtInWords.Text = POPrintHelper.AmountInWords(DatasetDP.Tables(0).Rows(0).Item("TotalAmount"))
            With (PoPrint.lblRemarks)
                ' The += keeps the label's designer text and appends a space and the upper-cased
                ' client name.
                .Text += " " & Setup.GetClientName(Con).ToUpper
            End With
            'ASSIGN XMLDATASET TO THE PRINT SOURCE
            PoPrint.DetailReport.DataSource = Td
            PoPrint.DetailReport.DataMember = "Products"


            PoPrint.cellsno.DataBindings.Add("Text", Td, "Products.SNo")
            PoPrint.cellProductCode.DataBindings.Add("Text", Td, "Products.ProductCode")
            PoPrint.cellStyleCode.DataBindings.Add("Text", Td, "Products.AlternateProductCodes")
            PoPrint.cellHSNCode.DataBindings.Add("Text", Td, "Products.HSNCode")
            PoPrint.cellBarCode.DataBindings.Add("Text", Td, "Products.EANCode")
            PoPrint.cellProductName.DataBindings.Add("Text", Td, "Products.ProductName")
            PoPrint.cellSize.DataBindings.Add("Text", Td, "Products.Size")
            PoPrint.cellColor.DataBindings.Add("Text", Td, "Products.Color")
            ' Only the money and quantity columns take ReportFormat. The text columns are bound
            ' without a format.
            PoPrint.cellMRP.DataBindings.Add("Text", Td, "Products.MRP", ReportFormat)
            PoPrint.cellCost.DataBindings.Add("Text", Td, "Products.PurchasePrice", ReportFormat)
            PoPrint.cellInput.DataBindings.Add("Text", Td, "Products.TaxDescription")
            PoPrint.cellLandingRate.DataBindings.Add("Text", Td, "Products.LandingRate", ReportFormat)
            PoPrint.cellQty.DataBindings.Add("Text", Td, "Products.StockOrdered", ReportFormat)
            PoPrint.cellGross.DataBindings.Add("Text", Td, "Products.NetAmount", ReportFormat)
            ' Totals are copied from the header as they are, without ReportFormat or Point
            ' formatting.
            PoPrint.cellTotQty.Text = DatasetDP.Tables(0).Rows(0).Item("TotalQty")
            PoPrint.cellTotGross.Text = DatasetDP.Tables(0).Rows(0).Item("SubTotal")
            PoPrint.cellGrandTotal.Text = DatasetDP.Tables(0).Rows(0).Item("TotalAmount")

            ' TaxType decides which state-level tax column is read from the breakup rows further
            ' down.
            taxtypes = DatasetDP.Tables(0).Rows(0).Item("TaxType")

            ' A new parameter table with the key names the tax breakup procedure expects. TransID
            ' comes from the PO header rather than from the properties.
            Pctd = New Hashtable
            Pctd.Add("TransDate", Print_TransactionDate)
            Pctd.Add("TransSeries", Print_TransactionSeries)
            Pctd.Add("TransNumber", Print_TransactionNumber)
            Pctd.Add("StoreCode", Print_StoreCode)
            Pctd.Add("TerminalNumber", Print_TerminalNumber)
            Pctd.Add("TransID", DatasetDP.Tables(0).Rows(0).Item("TransID"))
            ' Reassigning Td does not touch the detail band, which keeps the product DataSet
            ' object passed to it above. From here on Td holds only the tax breakup result.
            Td = New DataSet
            Helper.GetTaxBreakUpResult(Con, Pctd, "SSP_GetTaxBreakUp4Transaction", True, Nothing, Td, Nothing, Nothing)

            font = New Font("Tahoma", 9, FontStyle.Regular)
            TaxLabel = ""
            ' Tax types 0, 1 and 2 select the "SGST" column and heading, and 3 selects "UTGST".
            ' TaxLabel is then used as a column name in every breakup row.
            If taxtypes = 1 Or taxtypes = 0 Then
                PoPrint.XrTableCell37.Text = "SGST"
                TaxLabel = "SGST"
            ElseIf taxtypes = 2 Then
                PoPrint.XrTableCell37.Text = "SGST"
                TaxLabel = "SGST"
            ElseIf taxtypes = 3 Then
                PoPrint.XrTableCell37.Text = "UTGST"
                TaxLabel = "UTGST"
            End If
            dt = Td.Tables(0)
            ' Row 0 of the breakup fills the cells already placed in the designer table. Each
            ' later row becomes a new XRTableRow appended to TableTaxDetails.
            For RowIndex = 0 To dt.Rows.Count - 1
                dr = dt.Rows(RowIndex)
                If RowIndex = 0 Then
                    ' A DBNull Description makes this comparison throw, so the procedure is
                    ' expected to return text (possibly empty) for it.
                    If dr("Description") <> "" Then
                        PoPrint.cellDesc.Text = dr.Item("Description")
                    Else
                        PoPrint.cellDesc.Text = ""
                    End If

                    ' Val reads only a leading number, so a value like "12.5" gives 12.5 and a
                    ' non-numeric value gives 0. A zero result shows the Point string itself
                    ' instead of a formatted number. The same rule applies to the other designer
                    ' cells below.
                    If Val(dr.Item("Basevalue")) <> 0 Then
                        PoPrint.cellBaseValue.Text = Format(Val(dr.Item("Basevalue")), Point)
                    Else
                        PoPrint.cellBaseValue.Text = Point
                    End If

                    If Val(dr.Item("Cess")) <> 0 Then
                        PoPrint.cellCess.Text = Format(Val(dr.Item("Cess")), Point)
                    Else
                        PoPrint.cellCess.Text = Point
                    End If
                    If Val(dr.Item("TotalTax")) <> 0 Then
                        PoPrint.cellTax.Text = Format(Val(dr.Item("TotalTax")), Point)

                    Else
                        PoPrint.cellTax.Text = Point
                    End If
                    ' The column read here is SGST or UTGST, depending on the TaxLabel chosen from
                    ' the tax type above.
                    If Val(dr.Item(TaxLabel)) <> 0 Then
                        PoPrint.cellSorUTgst.Text = Format(Val(dr.Item(TaxLabel)), Point)

                    Else
                        PoPrint.cellSorUTgst.Text = Point
                    End If

                    If Val(dr.Item("CGST")) <> 0 Then
                        PoPrint.cellCGST1.Text = Format(Val(dr.Item("CGST")), Point)

                    Else
                        PoPrint.cellCGST1.Text = Point
                    End If
                    If Val(dr.Item("IGST")) <> 0 Then
                        PoPrint.celliGST1.Text = Format(Val(dr.Item("IGST")), Point)

                    Else
                        PoPrint.celliGST1.Text = Point
                    End If
                Else
                    ' Cells are added in the order description, base value, CGST, SGST or UTGST,
                    ' IGST, cess, total tax, as in the heading row. This order sets the columns of
                    ' every added row.
                    Dim row As New XRTableRow()
                    ' Added rows use the same 9pt Tahoma font and fixed cell widths in every
                    ' iteration, so all added breakup rows line up with each other.
                    row.Font = font
                    row.Height = 25
                    row.Width = 517

                    Dim cell As New XRTableCell()
                    cell.Width = 96
                    ' With an empty format string, Format returns the plain string form of the
                    ' description.
                    cell.Text = Format(dr("Description"), "")

                    cell.TextAlignment = TextAlignment.MiddleLeft

                    ' Only the first cell draws a left border. Every later cell draws its right
                    ' and bottom edges, so neighbouring cells share one vertical line.
                    cell.Borders = BorderSide.Left + BorderSide.Right + BorderSide.Bottom
                    cell.BorderColor = Color.Black
                    cell.Font = font
                    row.Cells.Add(cell)

                    cell = New XRTableCell()
                    cell.Width = 87
                    cell.Font = font
                    cell.BorderColor = Color.Black
                    ' Added rows always format through Point, so a zero prints as Point applied to
                    ' 0 rather than as the Point string used in the first row.
                    cell.Text = Format(Val(dr.Item("Basevalue")), Point)

                    cell.TextAlignment = TextAlignment.MiddleRight
                    cell.Borders = BorderSide.Right + BorderSide.Bottom

                    row.Cells.Add(cell)

                    cell = New XRTableCell()
                    cell.Width = 83
                    cell.Font = font
                    cell.BorderColor = Color.Black
                    cell.Text = Format(Val(dr.Item("CGST")), Point)

                    cell.Borders = BorderSide.Right + BorderSide.Bottom
                    cell.TextAlignment = TextAlignment.MiddleRight
                    row.Cells.Add(cell)

                    cell = New XRTableCell()
                    cell.Width = 83
                    cell.Font = font
                    cell.BorderColor = Color.Black
                    cell.Text = Format(Val(dr.Item(TaxLabel)), Point)

                    cell.Borders = BorderSide.Right + BorderSide.Bottom
                    cell.TextAlignment = TextAlignment.MiddleRight
                    row.Cells.Add(cell)

                    cell = New XRTableCell()
                    cell.Width = 83
                    cell.Font = font
                    cell.BorderColor = Color.Black
                    cell.Text = Format(Val(dr.Item("IGST")), Point)

                    cell.Borders = BorderSide.Right + BorderSide.Bottom
                    cell.TextAlignment = TextAlignment.MiddleRight
                    row.Cells.Add(cell)

                    cell = New XRTableCell()
                    cell.Width = 83
                    cell.Font = font
                    cell.BorderColor = Color.Black
                    cell.Text = Format(Val(dr.Item("Cess")), Point)
                    cell.TextAlignment = TextAlignment.MiddleRight
                    cell.Borders = BorderSide.Right + BorderSide.Bottom
                    row.Cells.Add(cell)

                    cell = New XRTableCell()
                    cell.Width = 82
                    cell.Font = font
                    cell.BorderColor = Color.Black
                    cell.Text = Format(Val(dr.Item("TotalTax")), Point)
                    cell.Borders = BorderSide.Right + BorderSide.Bottom
                    cell.TextAlignment = TextAlignment.MiddleRight
                    row.Cells.Add(cell)

                    ' New rows are appended after the designer rows, in the order the breakup
                    ' table returns them.
                    PoPrint.TableTaxDetails.Rows.Add(row)

                End If
            Next
            ' The logo folder is the client name with "&" and spaces removed, e.g. "A & B Co"
            ' gives /shopaid/logo/ABCo/BelvatraLogo1.jpg.
            PoPrint.BelvatraLogo.ImageUrl = "/shopaid/logo/" & Setup.GetClientName(Con).Replace("&", "").Replace(" ", "") & "/BelvatraLogo1.jpg"
            ' The report is returned unrendered. Images such as the logo URL are resolved only
            ' when the caller generates the document.
            Return PoPrint
        Catch ex As System.Exception
            ' Rethrows every exception unchanged in type, including those from the stored
            ' procedure checks and the address file read.
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Plain accessor over Print_FilePath. CreatePrint does not read this value.
    ''' </summary>
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.FilePath
        Get
            Return Print_FilePath

        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    ''' <summary>
    ''' Plain accessor over Print_Mode. CreatePrint does not read this value.
    ''' </summary>
    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' The store code drives the precision lookup, the PO queries, the store details procedure and
    ''' the tax breakup parameters.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    ''' <summary>
    ''' The terminal number is used only as the "TerminalNumber" parameter of the tax breakup call.
    ''' </summary>
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The date is sent as "PODate" to the PO queries and as "TransDate" to the tax breakup call.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    ''' <summary>
    ''' The number is sent to both the PO and tax breakup queries, and is printed after the series
    ''' as the PO number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The series is sent as "POSeries" and "TransSeries", and is printed before the number in
    ''' cellPONO.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' Plain accessor over Print_Type. CreatePrint does not read this value.
    ''' </summary>
    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    ''' <summary>
    ''' The pending flag reaches the PO header and detail queries as their "Status" parameter.
    ''' </summary>
    Public Property IsPending() As Boolean Implements Fennoren.Shopaid.Interfaces.IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property

    Public Property ImagePath() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.ImagePath
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)

        End Set
    End Property
End Class
