Imports System.IO
Imports System.Text
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Bill.Transaction
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the web application's part of a print and no more. Arguments: store code, series, number and
''' date (yyyy-MM-dd) of the bill. Writes the report as text; on failure, the message and exit code 1.
''' </summary>
Module Program

    Function Main(ByVal Args() As String) As Integer
        Try
            ' The program stands in the web root's bin folder.
            Dim WebRoot As String = Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
            Console.Write(BillHost.Create(WebRoot).Print(CInt(Args(0)), Args(1), CInt(Args(2)), CDate(Args(3))))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module

''' <summary>The web application's side of a print, in an ASP.NET application domain on the web root.</summary>
Public Class BillHost
    Inherits MarshalByRefObject

    Public Shared Function Create(ByVal WebRoot As String) As BillHost
        Return CType(ApplicationHost.CreateApplicationHost(GetType(BillHost), "/", WebRoot), BillHost)
    End Function

    ''' <summary>Prints the bill inside a request of the web application and returns the report as text.</summary>
    Public Function Print(ByVal StoreCode As Integer, ByVal Series As String, ByVal Number As Integer, ByVal BillDate As Date) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", TextWriter.Null))
        Dim BillPrint As IBillPrint = New ValmeVio()
        BillPrint.StoreCode = StoreCode
        BillPrint.TransactionSeries = Series
        BillPrint.TransactionNumber = Number
        BillPrint.TransactionDate = BillDate
        Dim Report As XtraReport = CType(BillPrint.CreatePrint(), XtraReport)
        Using Text As New MemoryStream()
            Report.ExportToText(Text)
            Return Encoding.UTF8.GetString(Text.ToArray())
        End Using
    End Function

End Class
