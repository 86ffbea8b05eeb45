Imports Soldavo

Public Class FrmPearlsTests
    <Fact>
    Public Sub The_ratios_are_worked_out_from_the_ledger_and_checked_against_their_limits()
        Dim Main As MuliFormNep = TestApp.Start()
        ' Main grid cell (30, 2) holds the working date that the posting below uses.
        Dim Today As String = Main.MainGrid.Cell(30, 2).Text
        ' MoreJOBs.DateSN turns that date into the serial value stored in TheDateSN.
        TestApp.Scalar("INSERT INTO mainledger (MembIDNO, TheDate, TheDateSN, DebLedgCode, DebAmtRs, CrdLedgCode, CrdAmtRs) VALUES (1, '" & Today & "', " & MoreJOBs.DateSN(Today) & ", 80, 5000, 30.01, 5000)")
        Main.mcPEARLS.PerformClick()
        Dim Frm As FrmPearls = TestApp.Forms.FrmPearls
        Frm.ButtShow.PerformClick()
        With Frm.BimGrid
            ' The report header cell (2, 4) copies main grid cell (3, 2).
            Assert.Equal(Main.MainGrid.Cell(3, 2).Text, .Cell(2, 4).Text)
            ' Row 12 shows 5000 and 5000 with a ratio of 100, which is within its limit, so it is
            ' not coloured red.
            Assert.Equal({"5000", "5000", "100"}, {.Cell(12, 5).Text, .Cell(12, 6).Text, .Cell(12, 7).Text})
            Assert.NotEqual(Color.Red, .Cell(12, 7).BackColor)
            Assert.Equal("100", .Cell(17, 7).Text)
            ' Row 17 also reads 100 but falls outside its limit, so its ratio cell is coloured
            ' red.
            Assert.Equal(Color.Red, .Cell(17, 7).BackColor)
            ' Row 19 is hidden by a height of zero.
            Assert.Equal(0S, .Row(19).Height)
        End With
    End Sub

    <Fact>
    Public Sub With_no_postings_every_ratio_row_is_hidden()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcPEARLS.PerformClick()
        Dim Frm As FrmPearls = TestApp.Forms.FrmPearls
        Frm.ButtShow.PerformClick()
        ' Range(7, Rows - 7) covers every row from 7 to the last one, and each of them must have
        ' zero height.
        Assert.True(Enumerable.Range(7, Frm.BimGrid.Rows - 7).All(Function(R) Frm.BimGrid.Row(R).Height = 0))
        ' Showing the report with no postings stores no pearls rows below ledger code 180.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM pearls WHERE LedgCode < 180")))
    End Sub
End Class
