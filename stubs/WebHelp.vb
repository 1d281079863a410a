' Stand-in for the host web application's helper libraries, which can't be had: only the members that
' Rendatro calls, doing their work on PostgreSQL through Npgsql (in place of SQL Server) with the
' tables and procedures of db/.

Namespace Fennoren.Web.Help

    Public NotInheritable Class Helper

        ''' <summary>A new closed connection from the connection string in the SHOPAID_DB environment variable.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(Environment.GetEnvironmentVariable("SHOPAID_DB"))
        End Function

        ''' <summary>Runs one query with values as parameters @p0, @p1, ... and returns its first value.</summary>
        Friend Shared Function Scalar(ByVal con As DbConnection, ByVal tran As DbTransaction, ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using cmd As New NpgsqlCommand(sql, CType(con, NpgsqlConnection), CType(tran, NpgsqlTransaction))
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>The Format string for that many decimals: "0.00" for 2, "0" for 0.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal decimals As Integer) As String
            Return If(decimals > 0, "0." & New String("0"c, decimals), "0")
        End Function

        ''' <summary>The Format string for the store's quantity decimals; the other arguments are taken as passed.</summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal con As DbConnection, ByVal flag1 As Boolean, ByVal storeCode As Integer, ByVal flag2 As Boolean, ByVal value1 As Object, ByVal flag3 As Boolean, ByVal value2 As Object) As String
            Return GetPrecision4FormatFnc(CInt(Scalar(con, Nothing, "SELECT qtyprecision FROM stores WHERE storecode = @p0", storeCode)))
        End Function

        ''' <summary>The store's value of the option named by key, Nothing when there is none.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal tran As DbTransaction) As String
            Return CStr(Scalar(con, tran, "SELECT paramvalue FROM storeparams WHERE storecode = @p0 AND paramkey = @p1", storeCode, key))
        End Function

        ''' <summary>The store's numbered option as a Boolean, False when there is none.</summary>
        Public Shared Function GetOptionValue(ByVal optionGroup As Integer, ByVal optionNumber As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal tran As DbTransaction) As Boolean
            Return CBool(If(Scalar(con, tran, "SELECT optionvalue FROM storeoptions WHERE storecode = @p0 AND optiongroup = @p1 AND optionnumber = @p2", storeCode, optionGroup, optionNumber), False))
        End Function

        ''' <summary>Calls the named procedure with the code on a connection of its own and returns its text.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal code As Integer) As String
            Using con = GetConnection()
                con.Open()
                Return CStr(Scalar(con, Nothing, "SELECT " & procedureName & "(@p0)", code))
            End Using
        End Function

        Private Shared ReadOnly Units() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>The amount in Indian English words: 123456.78 gives "Rupees One Lakh Twenty Three
        ''' Thousand Four Hundred Fifty Six and Seventy Eight Paise Only".</summary>
        Public Shared Function AmountInWords(ByVal amount As Double) As String
            Dim paise = CLng(Math.Round(CDec(amount) * 100D, MidpointRounding.AwayFromZero))
            Dim words = "Rupees " & NumberInWords(paise \ 100)
            If paise Mod 100 <> 0 Then words &= " and " & NumberInWords(paise Mod 100) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal number As Long) As String
            If number < 20 Then Return Units(CInt(number))
            If number < 100 Then Return (Tens(CInt(number \ 10)) & If(number Mod 10 = 0, "", " " & Units(CInt(number Mod 10))))
            Dim scales = {New With {.Size = 10000000L, .Name = "Crore"}, New With {.Size = 100000L, .Name = "Lakh"}, New With {.Size = 1000L, .Name = "Thousand"}, New With {.Size = 100L, .Name = "Hundred"}}
            Dim scale = scales.First(Function(s) number >= s.Size)
            Dim rest = number Mod scale.Size
            Return NumberInWords(number \ scale.Size) & " " & scale.Name & If(rest = 0, "", " " & NumberInWords(rest))
        End Function

    End Class

End Namespace

Namespace Fennoren.Web.Util4TOPrint

    ''' <summary>Calls the transfer-out print procedures with the transfer's five keys.</summary>
    Public NotInheritable Class ToPrintHelper

        Public Shared Function GetTransferOutCopyHeader4Print(ByVal con As DbConnection, ByVal keys As Hashtable, ByVal pricePrecision As String, ByVal qtyPrecision As String) As String
            Return CallTransferOutProcedure("ssp_TransferOutCopyHeaderXML4Print", con, keys, pricePrecision, qtyPrecision)
        End Function

        ''' <summary>The detail lines; the third argument is taken as passed.</summary>
        Public Shared Function GetTransferOutCopyDetail4Print(ByVal con As DbConnection, ByVal keys As Hashtable, ByVal value As Integer, ByVal pricePrecision As String, ByVal qtyPrecision As String) As String
            Return CallTransferOutProcedure("ssp_TransferOutCopyDetailXML4Print", con, keys, pricePrecision, qtyPrecision)
        End Function

        Private Shared Function CallTransferOutProcedure(ByVal procedureName As String, ByVal con As DbConnection, ByVal keys As Hashtable, ByVal pricePrecision As String, ByVal qtyPrecision As String) As String
            Return CStr(Fennoren.Web.Help.Helper.Scalar(con, Nothing, "SELECT " & procedureName & "(CAST(@p0 AS date), @p1, @p2, @p3, @p4, @p5, @p6)",
                keys("ToDate"), keys("ToNumber"), keys("ToStore"), keys("FromStore"), keys("ToSeries"), pricePrecision, qtyPrecision))
        End Function

    End Class

End Namespace
