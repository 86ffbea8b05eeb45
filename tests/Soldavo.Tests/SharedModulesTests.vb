Imports Soldavo

Public Class SharedModulesTests

    <Theory>
    <InlineData("2081.01.31", "2081.02.01")>
    <InlineData("2081.12.31", "2082.01.01")>
    Public Sub DateSN_Counts_Days_Across_Month_And_Year_Ends(ByVal lastDay As String, ByVal nextDay As String)
        ' Day serials of the last day of a month or year and of the next day differ by exactly 1.
        ' GetNepDate turns each serial back into the same text.
        Assert.Equal(MoreJOBs.DateSN(lastDay) + 1, MoreJOBs.DateSN(nextDay))
        Assert.Equal(lastDay, MoreJOBs.GetNepDate(MoreJOBs.DateSN(lastDay)))
        Assert.Equal(nextDay, MoreJOBs.GetNepDate(MoreJOBs.DateSN(lastDay) + 1))
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData(Nothing)>
    <InlineData("2081.0_.__")>
    <InlineData("    .  .")>
    <InlineData("2081.01.32")>
    <InlineData("2081.13.01")>
    Public Sub DateSN_Gives_Zero_For_Text_That_Is_No_Date(ByVal text As String)
        ' Empty text, Nothing, the blank input-mask patterns, day 32 and month 13 all give a
        ' serial of zero or below.
        Assert.True(MoreJOBs.DateSN(text) <= 0)
    End Sub

    <Theory>
    <InlineData("2000.01.01", 1943, 4, 14)>
    <InlineData("2081.01.01", 2024, 4, 13)>
    <InlineData("2081.12.31", 2025, 4, 13)>
    <InlineData("2082.01.01", 2025, 4, 14)>
    Public Sub NepToEng_And_EngToNep_Agree_On_Known_Dates(ByVal nep As String, ByVal y As Integer, ByVal m As Integer, ByVal d As Integer)
        ' Each pair is checked both ways. The last two show the year turning between 13 and 14
        ' April 2025, and 2000.01.01 is the first day the table holds.
        Assert.Equal(New Date(y, m, d), NepCalendar.NepToEng(nep))
        Assert.Equal(nep, NepCalendar.EngToNep(New Date(y, m, d)))
    End Sub

    <Fact>
    Public Sub Dates_Outside_The_Table_Give_Empty_Values()
        ' Just outside the table or on bad text, each call gives an empty value rather than
        ' throwing: 1943-04-13 gives "", masked text gives Date.MinValue, and empty text gives 0
        ' days.
        Assert.Equal("", NepCalendar.EngToNep(New Date(1943, 4, 13)))
        Assert.Equal(Date.MinValue, NepCalendar.NepToEng("2081.0_.__"))
        Assert.Equal(0, NepCalendar.Get_Max_Dins(""))
    End Sub

    <Theory>
    <InlineData("2081.02.15", 32)>
    <InlineData("2081.09.01", 29)>
    Public Sub Get_Max_Dins_Gives_The_Month_Length(ByVal nep As String, ByVal days As Integer)
        ' Month lengths come from the table, not a fixed rule: month 2 of 2081 has 32 days and
        ' month 9 has 29.
        Assert.Equal(days, NepCalendar.Get_Max_Dins(nep))
    End Sub

    <Theory>
    <InlineData("125000.5", "Rupees One Lakh Twenty Five Thousand and Fifty Paisa Only")>
    <InlineData("-1000000007", "Minus Rupees One Hundred Crore Seven Only")>
    Public Sub AmountInWords_Reads_Rupees_And_Paisa(ByVal amount As String, ByVal words As String)
        ' Amounts use lakh and crore grouping. For example, 125000.5 reads as 1 lakh, 25 thousand
        ' and 50 paisa, and −1000000007 reads as 100 crore 7 with a leading "Minus".
        Assert.Equal(words, NumToText.AmountInWords(amount, Nothing, Nothing))
    End Sub

    <Theory>
    <InlineData("150000", "रु. एक लाख पचास हजार मात्र")>
    <InlineData("12345.5", "रु. बाह्र हजार तीन सय पैंतालीस र पचास पैसा मात्र")>
    <InlineData("99a", "रु. उनान्सय मात्र")>
    <InlineData("", "")>
    Public Sub Akchherupi_Reads_Partly_Typed_Amounts(ByVal amount As String, ByVal words As String)
        ' The Nepali reading stops at the first non-digit, so "99a" reads as 99. Empty input gives
        ' empty output.
        Assert.Equal(words, NumToText.Akchherupi(amount))
    End Sub

    <Fact>
    Public Sub Get_New_Vch_Hands_Out_The_Counter_And_Moves_It_On()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Get_New_Vch shows the stored counter in lblLastVch and stores the counter plus 1.
        Dim Before As Double = CDbl(TestApp.Scalar("SELECT voucherno FROM voucherno"))
        Main.Get_New_Vch()
        Assert.Equal(Before, Val(Main.lblLastVch.Text))
        Assert.Equal(Before + 1, CDbl(TestApp.Scalar("SELECT voucherno FROM voucherno")))
    End Sub

    <Fact>
    Public Sub Write_Logs_Writes_One_Querylog_Row()
        TestApp.Start()
        ' The text is stored exactly as given, doubled quote and brackets included, with the
        ' signed-in user and working day. The newest row is found by QSN.
        MoreJOBs.Write_Logs("UPDATE x SET a = 'it''s' [ 1, 2 ]")
        Assert.Equal("admin|2081.04.01|UPDATE x SET a = 'it''s' [ 1, 2 ]", TestApp.Scalar("SELECT CONCAT(FireBy, '|', TheDate, '|', ComandText) FROM querylog ORDER BY QSN DESC LIMIT 1"))
    End Sub

    <Fact>
    Public Sub SendMessage_Reaches_The_Gateway_And_Reports_A_Dead_One()
        ' The gateway listens where the settings (companyinfo.phploc) point.
        Dim Main As MuliFormNep = TestApp.Start()
        ' The gateway's port is taken from the URL held in settings row 41. The stub writes each
        ' number and message, separated by a tab, to LogFile.
        Dim Port As Integer = New Uri(Main.MainGrid.Cell(41, 2).Text).Port
        Dim LogFile As String = IO.Path.GetTempFileName()
        Dim Stub As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("python3",
            """" & TestApp.RepoFile("stubs/SmsGateway/sms_gateway.py") & """ " & Port & " """ & LogFile & """") With {.UseShellExecute = False})
        Try
            Dim Answer As String = ""
            ' Up to 50 tries 100 ms apart give the stub about five seconds to start listening.
            For i As Integer = 1 To 50
                Answer = SMSBulk.SendMessage("Dear Ram, नमस्ते", "9800000000")
                If Answer = "OK" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal("OK", Answer)
            Assert.Contains("9800000000" & vbTab & "Dear Ram, नमस्ते", IO.File.ReadAllText(LogFile))
        Finally
            ' The stub is killed before the last call, so that call meets no gateway and must
            ' return the failure text.
            Stub.Kill()
            Stub.WaitForExit()
        End Try
        Assert.StartsWith("SMS पठाउन सकिएन", SMSBulk.SendMessage("Dear Ram", "9800000000"))
    End Sub
End Class
