''' <summary>Runs the built example the way a user does: mono example/bin/FennorenTOPrint.exe with the transfer's keys.</summary>
<Collection("Database")>
Public Class StartTests

    Private Shared ReadOnly Example As String = Path.Combine(Database.RepositoryRoot, "example")

    Private Shared Function Run(ByVal arguments As String, ByRef errors As String) As String
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(Example, "bin/FennorenTOPrint.exe") & """ " & arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        start.EnvironmentVariables("LANG") = "C.UTF-8"
        Using program = Diagnostics.Process.Start(start)
            Dim output = program.StandardOutput.ReadToEndAsync()
            errors = program.StandardError.ReadToEnd()
            program.WaitForExit()
            If program.ExitCode <> 0 Then Return Nothing
            Return output.Result
        End Using
    End Function

    <Fact>
    Public Sub PrintsTheMemoWithTheStoresOwnTerms()
        Dim terms = Path.Combine(Example, "shopaid/transferoutpages/transferout/Terms/Acme Retail")
        Directory.CreateDirectory(terms)
        Try
            File.WriteAllText(Path.Combine(terms, "Terms.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Goods once sent are not taken back.\par}")
            File.WriteAllText(Path.Combine(terms, "1.rtf"), "{\rtf1\ansi\ansicpg1252{\fonttbl{\f0 Tahoma;}}\f0 Check the seals\par on arrival; claims over \u8377\'3f 500 aren\rquote t taken back\'85\par}")
            Dim errors As String = Nothing

            Dim memo = Run("1 2 2026-12-01 TO 125 Original", errors).Split({vbCrLf, vbLf}, StringSplitOptions.None)

            Assert.Contains("2 | Soda 300ml | 1 | 1 | 23456.78 | GST 18% | 3578.15 | 23456.78", memo)
            Assert.Contains("Grand Total | 3 | 2 |  | 123456.78", memo)
            Assert.Contains("Rupees One Lakh Twenty Three Thousand Four Hundred Fifty Six and Seventy Eight Paise Only", memo)
            Assert.Equal({"Check the seals", "on arrival; claims over " & ChrW(&H20B9) & " 500 aren" & ChrW(&H2019) & "t taken back" & ChrW(&H2026)}, memo.SkipWhile(Function(l) Not l.StartsWith("Rupees")).Skip(1).Take(2))
            Assert.DoesNotContain("Goods once sent are not taken back.", memo)
        Finally
            Directory.Delete(Path.Combine(Example, "shopaid"), True)
        End Try
    End Sub

    <Fact>
    Public Sub UnknownToStoreExitsWithTheMessage()
        Dim errors As String = Nothing

        Assert.Null(Run("1 9 2026-12-01 TO 125 Original", errors))
        Assert.Equal("TO Print-Store 9 not found-ssp_GetStoreDetails4PrintOut", errors.Trim())
    End Sub

End Class
