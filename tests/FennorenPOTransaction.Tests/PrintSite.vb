''' <summary>
''' The served page and its database, as the tests use them: a PO put into the database, and the
''' page's HTML for it.
''' </summary>
Public Class TestPO
    Public Const ClientName As String = "Acme & Sons Retail"
    Private Const ConnectionString As String = "Host=127.0.0.1;Port=55432;Database=poprint;Username=postgres;Pooling=false"
    Private Const PageUrl As String = "http://127.0.0.1:58080/shopaid/popages/poprint/ShowPO4Belvatra.aspx"
    Private Shared ReadOnly Http As New HttpClient With {.Timeout = TimeSpan.FromMinutes(2)}
    Private Shared LastCode As Integer

    Shared Sub New()
        Execute("DELETE FROM setup")
        Execute("INSERT INTO setup (client_name) VALUES (@client_name)", New Dictionary(Of String, Object) From {{"client_name", ClientName}})
        LastCode = CInt(Execute("SELECT coalesce(max(store_code), 0) FROM store"))
    End Sub

    Public ReadOnly StoreCode As Integer = Threading.Interlocked.Increment(LastCode)
    Public ReadOnly Store As New Dictionary(Of String, Object) From {
        {"store_precision", 2}, {"brand_name", "Acme Fashions"}, {"tin_number", "TIN55"}, {"address1", "12 Main Road"},
        {"address2", "Block B"}, {"city_name", "Chennai"}, {"pincode", "600001"}, {"landline", "044-1234"},
        {"mobile", "98400"}, {"cin_number", "CIN7"}, {"gst_number", "33ABC"}}
    Public ReadOnly Supplier As New Dictionary(Of String, Object) From {
        {"supplier_name", "Weaver Mills"}, {"lead_time_days", 30}, {"address1", "5 Mill St"}, {"city_name", "Erode"},
        {"pincode", "638001"}, {"landline", "0424-55"}, {"mobile", "900"}, {"cst_number", "CST4"}, {"gst_number", "33XYZ"}}
    Public ReadOnly Header As New Dictionary(Of String, Object) From {
        {"po_date", "2024-04-01"}, {"po_time", "10:30"}, {"po_series", "PO"}, {"po_number", 125}, {"is_pending", False},
        {"total_qty", 15}, {"sub_total", 1200.5}, {"total_amount", 1260.53}, {"tax_type", 0}}
    Public ReadOnly Lines As New List(Of Dictionary(Of String, Object)) From {
        Line(1, "Cotton Shirt", 799, "GST 5%", 5000, sgst:=125, cgst:=130),
        Line(2, "Denim Jeans", 1999, "GST 12%", 6000, sgst:=360, cgst:=370, cess:=10)}
    Public InsertSupplier As Boolean = True

    Public Shared Function Line(ByVal sno As Integer, ByVal name As String, ByVal mrp As Decimal, ByVal tax As String, ByVal baseValue As Decimal,
                                Optional ByVal sgst As Decimal = 0, Optional ByVal utgst As Decimal = 0, Optional ByVal cgst As Decimal = 0,
                                Optional ByVal igst As Decimal = 0, Optional ByVal cess As Decimal = 0) As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"sno", sno}, {"product_code", "P" & sno}, {"product_name", name}, {"mrp", mrp}, {"purchase_price", mrp / 2},
            {"tax_description", tax}, {"landing_rate", mrp / 2}, {"stock_ordered", sno}, {"net_amount", mrp * sno},
            {"base_value", baseValue}, {"sgst", sgst}, {"utgst", utgst}, {"cgst", cgst}, {"igst", igst}, {"cess", cess}}
    End Function

    ''' <summary>Puts the store, the supplier and the PO into the database, then asks the page for it.</summary>
    Public Function Print(Optional ByVal isPending As String = Nothing) As PrintPage
        Store("store_code") = StoreCode
        Insert("store", Store)
        Supplier("supplier_code") = "S" & StoreCode
        If InsertSupplier Then Insert("supplier", Supplier)
        InsertPO()
        Return Ask(isPending)
    End Function

    ''' <summary>Puts Header and Lines in as one more PO of the same store.</summary>
    Public Sub InsertPO()
        Header("store_code") = StoreCode
        Header("supplier_code") = "S" & StoreCode
        Dim transId As Object = Insert("po_header", Header, " RETURNING trans_id")
        For Each row As Dictionary(Of String, Object) In Lines
            row("trans_id") = transId
            Insert("po_line", row)
        Next
    End Sub

    ''' <summary>The page for the PO that Header names, with IsPending in the query where it is given.</summary>
    Public Function Ask(Optional ByVal isPending As String = Nothing, Optional ByVal poDate As String = Nothing) As PrintPage
        Dim query As String = "PODate=" & Uri.EscapeDataString(If(poDate, Header("po_date").ToString())) & "&POSeries=" & Header("po_series") &
            "&PONo=" & Header("po_number") & "&SCode=" & StoreCode & If(isPending Is Nothing, "", "&IsPending=" & isPending)
        Return New PrintPage(Http.GetStringAsync(PageUrl & "?" & query).Result)
    End Function

    Private Shared Function Insert(ByVal table As String, ByVal row As Dictionary(Of String, Object), Optional ByVal returning As String = "") As Object
        Return Execute("INSERT INTO " & table & " (" & String.Join(", ", row.Keys) & ") VALUES (@" & String.Join(", @", row.Keys) & ")" & returning, row)
    End Function

    ''' <summary>Runs the SQL with the row's values as parameters, each typed by the column it meets.</summary>
    Private Shared Function Execute(ByVal sql As String, Optional ByVal row As Dictionary(Of String, Object) = Nothing) As Object
        Using con As New NpgsqlConnection(ConnectionString), cmd As New NpgsqlCommand(sql, con)
            For Each pair As KeyValuePair(Of String, Object) In If(row, New Dictionary(Of String, Object))
                cmd.Parameters.Add(New NpgsqlParameter(pair.Key, NpgsqlTypes.NpgsqlDbType.Unknown) With {.Value = Convert.ToString(pair.Value, CultureInfo.InvariantCulture)})
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The application folder, src/, where the page looks for StoreAddress.txt.</summary>
    Public Shared Function SourceFolder() As String
        Dim folder As String = AppContext.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(folder, "src", "ShowPO4Belvatra.aspx"))
            folder = IO.Path.GetDirectoryName(folder.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Return IO.Path.Combine(folder, "src")
    End Function
End Class

''' <summary>The page's HTML, read by the report controls' names.</summary>
Public Class PrintPage
    Public ReadOnly Html As String

    Public Sub New(ByVal html As String)
        Me.Html = html
    End Sub

    ''' <summary>The texts of every table cell or label with this name, in order.</summary>
    Public Function Cells(ByVal name As String) As String()
        Return Regex.Matches(Html, "<(td|div) class=""" & name & """>(.*?)</\1>", RegexOptions.Singleline).Select(Function(m) Net.WebUtility.HtmlDecode(m.Groups(2).Value.Trim())).ToArray()
    End Function

    Public Function Cell(ByVal name As String) As String
        Return Cells(name).Single()
    End Function

    ''' <summary>The rows of a report table, each as its cells' texts.</summary>
    Public Function TableRows(ByVal name As String) As String()()
        Dim table As String = Regex.Match(Html, "<table class=""" & name & """>(.*?)</table>", RegexOptions.Singleline).Groups(1).Value
        Return Regex.Matches(table, "<tr[^>]*>(.*?)</tr>", RegexOptions.Singleline).Select(
            Function(row) Regex.Matches(row.Groups(1).Value, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline).Select(
                Function(m) Net.WebUtility.HtmlDecode(m.Groups(1).Value.Trim())).ToArray()).ToArray()
    End Function

    Public ReadOnly Property ShowsViewer As Boolean
        Get
            Return Html.Contains("id=""ReportViewer1""") OrElse Html.Contains("id=""ReportToolbar1""")
        End Get
    End Property

    ''' <summary>The failure written into the page, or Nothing.</summary>
    Public ReadOnly Property ErrorText As String
        Get
            Dim m As Match = Regex.Match(Html, "<div class=""error""><b>Error:</b> (.*?)</div>", RegexOptions.Singleline)
            Return If(m.Success, Net.WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
        End Get
    End Property
End Class
