' Does the web application's part: hosts ASP.NET in-process with example/ as the site root, creates
' Rendatro inside a web request, prints the transfer given on the command line and writes the memo
' as text. Usage: StoreCode ToStoreCode yyyy-MM-dd Series Number Type (Original, Copy, ...).
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 6 Then
            Console.Error.WriteLine("usage: mono example/bin/FennorenTOPrint.exe StoreCode ToStoreCode yyyy-MM-dd Series Number Type")
            Return 2
        End If
        Dim siteRoot = Directory.GetParent(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)).FullName
        Dim request = CType(ApplicationHost.CreateApplicationHost(GetType(PrintRequest), "/", siteRoot), PrintRequest)
        Try
            Console.Write(request.Print(args))
            Return 0
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module

''' <summary>Runs inside the hosted application, where HttpContext.Current and Server.MapPath are real.</summary>
Public Class PrintRequest
    Inherits MarshalByRefObject

    Public Function Print(ByVal args() As String) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("print", "", New StringWriter()))
        Dim transferOut As ITOPrint = New Rendatro()
        transferOut.StoreCode = CInt(args(0))
        transferOut.ToStoreCode = CInt(args(1))
        transferOut.TransactionDate = Date.ParseExact(args(2), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        transferOut.TransactionSeries = args(3)
        transferOut.TransactionNumber = CInt(args(4))
        transferOut.Type = args(5)
        Using memo As New MemoryStream()
            CType(transferOut.CreatePrint(), XtraReport).ExportToText(memo)
            Return Encoding.UTF8.GetString(memo.ToArray())
        End Using
    End Function

End Class
