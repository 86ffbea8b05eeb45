Imports Soldavo

Public Class FrmRakamantarTests
    ''' <summary>Members 101 (account 7) and 102 (account 8) hold both saving types, with 1000 and 300 in 30.01;
    ''' member 103 holds 30.01 only. The list moves 500 a member from 30.01 to 30.02.</summary>
    Private Function Show_List() As FrmRakamantar
        Dim Main As MuliFormNep = TestApp.Start()
        ' Only 101 and 102 get both 30.01 and 30.02 accounts below; 103 holds 30.01 alone and is
        ' left out of the list.
        TestApp.Scalar("INSERT INTO infomember (MembIDNO, MemName) VALUES (101, 'राम'), (102, 'सीता'), (103, 'हरि')")
        TestApp.Scalar("INSERT INTO infodeposit (MembIDNO, AccGroup, IDNO, StatCode) VALUES (101, 30.01, 7, 0), (101, 30.02, 7, 0), (102, 30.01, 8, 0), (102, 30.02, 8, 0), (103, 30.01, 9, 0)")
        FormDriver.Post("2081.04.01", 80, 30.01, 1000, 101, 30.01, 7)
        FormDriver.Post("2081.04.01", 80, 30.01, 300, 102, 30.01, 8)
        ' Member 103's 900 balance never reaches the list or the transfer postings.
        FormDriver.Post("2081.04.01", 80, 30.01, 900, 103, 30.01, 9)
        Main.mmcNewTrans.PerformClick()
        Application.DoEvents()
        Dim Frm As FrmRakamantar = TestApp.Forms.FrmRakamantar
        ' Index 0 of cmbWcode and index 1 of cmbDcode make 30.01 the source and 30.02 the target,
        ' as the grid and the ledger show.
        Frm.cmbWcode.SelectedIndex = 0
        Frm.cmbDcode.SelectedIndex = 1
        Frm.TxtAmount.Text = "500"
        Frm.ButtShow.PerformClick()
        Return Frm
    End Function

    <Fact>
    Public Sub The_fixed_amount_is_moved_between_the_two_types_with_a_voucher_a_member()
        Dim Frm As FrmRakamantar = Show_List()
        With Frm.BimGrid
            ' Member 101 holds 1000, which is enough for the fixed 500, so the target 30.02 and
            ' the amount 500 are filled in.
            Assert.Equal({"101", "7", "1000", "30.02", "500"}, {.Cell(5, 3).Text, .Cell(5, 4).Text, .Cell(5, 6).Text, .Cell(5, 7).Text, .Cell(5, 9).Text})
            ' Member 102 holds only 300, less than 500, so no amount is given.
            Assert.Equal({"102", "300", ""}, {.Cell(6, 3).Text, .Cell(6, 6).Text, .Cell(6, 9).Text})
            ' The totals row sums the balances, 1000 + 300 = 1300, and the amounts moved, 500.
            Assert.Equal({"जम्मा", "1300", "500"}, {.Cell(7, 5).Text, .Cell(7, 6).Text, .Cell(7, 9).Text})
            ' Header rows, the two member rows, the totals row and one further row make 8.
            Assert.Equal(8, .Rows)
        End With
        ' Selecting a member's amount cell and then pressing Enter in TxtAmount sets that member's
        ' amount.
        FormDriver.Click_Cell(Frm.BimGrid, 6, 9)
        Frm.TxtAmount.Text = "200"
        FormDriver.Raise(Frm.TxtAmount, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' 200 is within 102's 300, so it is taken and the total becomes 500 + 200 = 700.
        Assert.Equal({"200", "700"}, {Frm.BimGrid.Cell(6, 9).Text, Frm.BimGrid.Cell(7, 9).Text})

        Frm.ButtPost.PerformClick()
        ' Each member gets its own voucher, numbered 1 and 2 in list order, debiting 30.01 and
        ' crediting 30.02 with the same amount.
        Assert.Equal("1|30.01|500|0,1|30.02|0|500", TestApp.Scalar("SELECT GROUP_CONCAT(CONCAT(voucherno, '|', AccGroup, '|', DebAmtRs, '|', CrdAmtRs) ORDER BY TransCode) FROM mainledger WHERE MembIDNO = 101 AND NumCode = 101"))
        Assert.Equal("2|30.01|200|0,2|30.02|0|200", TestApp.Scalar("SELECT GROUP_CONCAT(CONCAT(voucherno, '|', AccGroup, '|', DebAmtRs, '|', CrdAmtRs) ORDER BY TransCode) FROM mainledger WHERE MembIDNO = 102 AND NumCode = 101"))
        ' Member 103 was never listed, so nothing is posted for it.
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger WHERE MembIDNO = 103 AND NumCode = 101")))
        Assert.Equal("30.01|30.02", TestApp.Scalar("SELECT CONCAT(MAX(DebLedgCode), '|', MAX(CrdLedgCode)) FROM mainledger WHERE NumCode = 101"))
    End Sub

    <Fact>
    Public Sub An_amount_above_the_balance_is_not_taken()
        Dim Frm As FrmRakamantar = Show_List()
        FormDriver.Click_Cell(Frm.BimGrid, 6, 9)
        Frm.TxtAmount.Text = "400"
        FormDriver.Raise(Frm.TxtAmount, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("मौज्दात रकम अपर्याप्त भयो ।", Frm.lblInfoz.Text)
        ' 400 exceeds 102's 300, so the cell stays empty and the total stays at 500.
        Assert.Equal({"", "500"}, {Frm.BimGrid.Cell(6, 9).Text, Frm.BimGrid.Cell(7, 9).Text})
    End Sub
End Class
