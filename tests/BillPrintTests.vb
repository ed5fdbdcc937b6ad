Imports System.IO
Imports Example
Imports Xunit

''' <summary>
''' The prints of the sample bills of db/sample.sql, each run as the example runs it: in an ASP.NET
''' application domain on the example's web root.
''' </summary>
Public Class BillPrintTests

    Private Shared ReadOnly WebRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "example", "web"))
    Private Shared ReadOnly Host As BillHost = BillHost.Create(WebRoot)

    ''' <summary>The report's text with line ends as vbLf.</summary>
    Private Shared Function Print(ByVal StoreCode As Integer, ByVal Series As String, ByVal Number As Integer, ByVal BillDate As String) As String
        Return Host.Print(StoreCode, Series, Number, Date.Parse(BillDate, Globalization.CultureInfo.InvariantCulture)).Replace(vbCr, "")
    End Function

    <Fact>
    Public Sub TaxInvoiceShowsSellerBuyerItemsTotalsAndPurchaseOrder()
        Dim Text = Print(1, "WS", 101, "2026-12-01")
        Assert.StartsWith("Tax Invoice" & vbLf, Text)
        Assert.Contains("| AAACN1234F" & vbLf, Text)
        Assert.Contains("| 27551234567C" & vbLf, Text)
        Assert.Contains("| 27551234567V" & vbLf, Text)
        Assert.Contains("Northwind Fashions," & vbLf & "12 MG Road," & vbLf & "Camp," & vbLf & "Opp. Central Mall," & vbLf & "Pune - 411001." & vbLf, Text)
        Assert.Contains("WS101" & vbLf & "01/12/2026 11:30" & vbLf, Text)
        Assert.Contains("Ref. Purchase Order No. :  PO-4471" & vbLf, Text)
        ' Bill-to: the contact address; delivery: the delivery address, with the contact landline.
        Assert.Contains(",Pune - 411030" & vbLf & "Sadashiv Peth" & vbLf & "14 Laxmi Road" & vbLf & "Address:" & vbLf & "Sharma Garments" & vbLf, Text)
        Assert.Contains("| ABCPS1234K" & vbLf & "27660011223V" & vbLf & "020-24471234" & vbLf, Text)
        Assert.Contains(",Pune - 411026" & vbLf & "Bhosari" & vbLf & "Plot 7, MIDC" & vbLf & "Sharma Garments" & vbLf, Text)
        Assert.Contains("8901234500011 | U1001 | U0901 | SH-220 | SH-120 | Cotton Shirt Sl | Blue | 3 | 899.00 | 2697.00 | 269.70 | 2427.30 | 5.00 | 115.59 | 2427.30 | " & vbLf, Text)
        Assert.Contains("| Denim Jeans | Indigo | 2 |", Text)
        Assert.Contains("Total : | 5 | 5695.00 | 269.70 | 5425.30 | 436.80 | 5425.30 | " & vbLf, Text)
        ' The start program under a culture with a decimal comma: the same totals, in its own format.
        Dim Start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(WebRoot, "bin", "Example.exe") & """ 1 WS 101 2026-12-01") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Start.EnvironmentVariables("LC_ALL") = "de_DE.UTF-8"
        Using Program = Diagnostics.Process.Start(Start)
            Assert.Contains("Total : | 5 | 5695,00 | 269,70 | 5425,30 | 436,80 | 5425,30 | ", Program.StandardOutput.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub CustomerWithoutDeliveryAddressGetsContactAddressAndReturnableQuantity()
        Dim Text = Print(1, "WS", 102, "2026-12-01")
        Assert.Contains(",Satara - 415001" & vbLf & "22 Main Bazaar" & vbLf & "Patil Traders" & vbLf & "Address        :" & vbLf, Text)
        Assert.Contains("| " & vbLf & "02162-234567" & vbLf & "TIN", Text)
        ' No purchase order: 4 sold less 1 on credit note CN2.
        Assert.Contains("Ref. Purchase Order No. :    3" & vbLf, Text)
    End Sub

    <Fact>
    Public Sub BillWithoutCustomerPrintsBlankBuyerStoreItemsAndTotals()
        Dim Text = Print(2, "WS", 103, "2026-12-02")
        Assert.Contains("Address:" & vbLf & "Customer Name:" & vbLf & "BUYER :" & vbLf, Text)
        Assert.Contains("Address        :" & vbLf & "Name            :" & vbLf, Text)
        ' A store without a pincode prints its city alone.
        Assert.Contains("Northwind Outlet," & vbLf & "5 Station Road," & vbLf & "Nashik" & vbLf & "SELLER :", Text)
        Assert.Contains("| Leather Belt | Brown | 2 | 499.00 |", Text)
        Assert.Contains("Total : | 2 | 998.00 | 49.90 | 948.10 | 101.58 | 948.10 | " & vbLf, Text)
    End Sub

    <Fact>
    Public Sub CreditNoteShowsItsWordingAndReferencedReceipt()
        Dim Text = Print(1, "CN", 1, "2026-12-05")
        Assert.StartsWith("Credit Note" & vbLf, Text)
        Assert.Contains("| VatAmt | CRN Amt | Ref Rcp" & vbLf, Text)
        Assert.Contains("| 809.10 | WS101" & vbLf, Text)
    End Sub

    <Fact>
    Public Sub DeclarationFileUnderWebRootReplacesTheLayoutsOwn()
        Const LayoutDeclaration = "We declare that this invoice shows the actual price of the goods described"
        Dim Folder = Path.Combine(WebRoot, "shopaid", "billpages", "bills")
        Assert.Contains(LayoutDeclaration, Print(1, "WS", 102, "2026-12-01"))
        Directory.CreateDirectory(Folder)
        Try
            File.WriteAllText(Path.Combine(Folder, "Declaration.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Arial;}}\f0 Goods once sold will not be taken back.\par Subject to Pune jurisdiction.\par}")
            Dim Text = Print(1, "WS", 102, "2026-12-01")
            Assert.Contains("Goods once sold will not be taken back." & vbLf & "Subject to Pune jurisdiction." & vbLf, Text)
            Assert.DoesNotContain(LayoutDeclaration, Text)
        Finally
            Directory.Delete(Path.Combine(WebRoot, "shopaid"), True)
        End Try
    End Sub

    <Fact>
    Public Sub BillNotInDatabaseFailsAtTheHeaderStage()
        Dim Failure = Assert.Throws(Of ApplicationException)(Function() Print(1, "WS", 999, "2026-12-01"))
        Assert.EndsWith(" - ssp_BillCopyHeader4Print ErrChk : 2", Failure.Message)
    End Sub

End Class
