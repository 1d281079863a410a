<Collection("Database")>
Public Class RendatroTests

    ''' <summary>Prints a transfer through the example's request, as the web application does, and returns the memo's lines.</summary>
    Private Shared Function Print(ByVal arguments As String) As String()
        ' The application's root, as a hosted web application has it: Server.MapPath maps under it.
        AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory)
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        Return New PrintRequest().Print(arguments.Split(" "c)).Split({vbCrLf, vbLf}, StringSplitOptions.None)
    End Function

    <Fact>
    Public Sub PrintsTheWholeOriginalMemo()
        Dim lines = Print("1 2 2026-12-01 TO 125 Original")

        Dim expected = {
            "Acme", "Central Warehouse", "12 Mill Road", "Shivaji Nagar", "Phone : 020-2555", "GSTIN  : 27AAACA1234A1Z5", "CIN   : U52100MH2001PTC1",
            " | ", "Acme", "Stock Transfer Out ",
            " | Kochi Outlet", "MG Road", "GSTIN  : 32AAACA1234A1Z9",
            "From Store Code            ", ": 1", "To Store Code  ", ": 2",
            "From  Store Name", ": Central Warehouse", "To Store Name", ": Kochi Outlet",
            "From Store Address", "12 Mill Road,", "Shivaji Nagar,", "Pune-411005.",
            "To Store Address           ", "MG Road,", "Kochi-682016.", ":", ":",
            "Place of Supply", ": Kerala & 32", "Date", ": 01/12/2026", " 10:30", "Transfer Memo No", ": TO125",
            "SNo | Product Name | Bottle | Case | MRP | Tax Description | Tax Amount | Amount",
            "1 | Cola 500ml | 2 | 1 | 50000.00 | GST 18% | 15254.24 | 100000.00",
            "2 | Soda 300ml | 1 | 1 | 23456.78 | GST 18% | 3578.15 | 23456.78",
            "Grand Total | 3 | 2 |  | 123456.78",
            "Total Amount (in words)", "Rupees One Lakh Twenty Three Thousand Four Hundred Fifty Six and Seventy Eight Paise Only",
            "Prepared by,", "Store Keeper/Authorised Officer", "Received by", "Remarks :Handle with care", "Thank you"}
        Assert.Equal(expected, lines.Where(Function(l) l <> ""))
    End Sub

    <Theory>
    <InlineData("1 2 2026-12-01 TO 125 Copy", "Stock Transfer Out Copy")>
    <InlineData("1 2 2026-12-02 TO 126 copy", "Stock Transfer Out CANCELLED")>
    <InlineData("1 2 2026-12-02 TO 126 Original", "Stock Transfer Out CANCELLED")>
    Public Sub TitlesACopyOrACancelledTransfer(ByVal arguments As String, ByVal title As String)
        Dim lines = Print(arguments)

        Assert.Equal({"Acme", title}, lines.Skip(8).Take(2))
    End Sub

    <Fact>
    Public Sub StoreWithoutBrandTakesTheClientNameAndLeavesOutEmptyParts()
        Dim lines = Print("2 3 2026-12-03 KT 7 Original")

        Assert.Equal({"Kochi Outlet", "MG Road", "GSTIN  : 32AAACA1234A1Z9", " | ", "Acme Retail", "Stock Transfer Out ", " | Acme", "Thane Depot", "Station Road", ""}, lines.Take(10))
        Assert.Contains(": Maharashtra", lines)
        Assert.Contains("Thane.", lines)
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("Remarks"))
    End Sub

    <Theory>
    <InlineData("1 9 2026-12-01 TO 125 Original", "TO Print-Store 9 not found-ssp_GetStoreDetails4PrintOut")>
    <InlineData("1 2 2026-12-01 TO 999 Original", "TO Print-Transfer out TO999 of store 1 not found - ssp_TransferOutCopyHeaderXML4Print")>
    Public Sub FailedLookupComesBackAsTOPrintError(ByVal arguments As String, ByVal message As String)
        Dim failure = Assert.Throws(Of ApplicationException)(Function() Print(arguments))

        Assert.Equal(message, failure.Message)
    End Sub

    <Fact>
    Public Sub BadConnectionSettingComesBackAsTOPrintError()
        Dim setting = Environment.GetEnvironmentVariable("SHOPAID_DB")
        Environment.SetEnvironmentVariable("SHOPAID_DB", setting & ";Colour=blue")
        Try
            Dim failure = Assert.Throws(Of ApplicationException)(Function() Print("1 2 2026-12-01 TO 125 Original"))

            Assert.StartsWith("TO Print-", failure.Message)
        Finally
            Environment.SetEnvironmentVariable("SHOPAID_DB", setting)
        End Try
    End Sub

End Class
