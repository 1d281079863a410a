' Stand-in for the host application's own libraries (the print contract and the store and setup
' data classes), which can't be had: only the members that Rendatro calls, reading the tables of
' db/schema.sql on PostgreSQL through Npgsql in place of SQL Server.

Namespace Fennoren.Shopaid.Interfaces

    ''' <summary>What the web application sets on a transfer-out print before it calls CreatePrint.</summary>
    Public Interface ITOPrint
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property TerminalNumber() As Integer
        Property ToStoreCode() As Integer
        Property Type() As String
        Function CreatePrint() As Object
    End Interface

End Namespace

Namespace Fennoren.Shopaid.Data4Sql

    ''' <summary>The store row that a filter such as "StoreCode=1" selects.</summary>
    Public Class Store
        Public ReadOnly Property Precision As Integer

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim value = Fennoren.Web.Help.Helper.Scalar(con, Nothing, "SELECT priceprecision FROM stores WHERE " & filter)
            If value Is Nothing Then Throw New ApplicationException("No store where " & filter)
            Precision = CInt(value)
        End Sub
    End Class

    Public NotInheritable Class Setup
        ''' <summary>The installation's client name.</summary>
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Return CStr(Fennoren.Web.Help.Helper.Scalar(con, Nothing, "SELECT clientname FROM setup"))
        End Function
    End Class

End Namespace
