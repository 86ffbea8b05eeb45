Imports Soldavo

Public Class FrmEditTransTests
    ''' <summary>Voucher 5 on the working day: cash 80 debited, saving 30.01 of member 101 credited 500.</summary>
    Private Function Open_Form(ByVal TheDate As String) As FrmEditTrans
        ' The form is reached through the main window already in TestApp.Forms, so each test must
        ' start the app before calling this.
        Dim Main As MuliFormNep = TestApp.Forms.MuliFormNep
        ' Voucher 5 has two lines, TransCode 11 (cash debit) and TransCode 12 (saving credit),
        ' both on the given day.
        TestApp.Scalar("INSERT INTO mainledger (TransCode, MembIDNO, AccGroup, IDNO, TheDate, TheDateSN, voucherno, DebLedgCode, CrdLedgCode, Particular, DebAmtRs, CrdAmtRs, EntryBy) VALUES " &
            "(11, 101, 30.01, 7, '" & TheDate & "', " & MoreJOBs.DateSN(TheDate) & ", 5, 80, 0, 'नगद', 500, 0, 'admin'), " &
            "(12, 101, 30.01, 7, '" & TheDate & "', " & MoreJOBs.DateSN(TheDate) & ", 5, 0, 30.01, 'बचत जम्मा', 0, 500, 'admin')")
        Main.mcEditTrans.PerformClick()
        Application.DoEvents()
        Dim Frm As FrmEditTrans = TestApp.Forms.FrmEditTrans
        Frm.TxtVoucher.Text = "5"
        ' Enter on the voucher field loads the voucher into the grid.
        FormDriver.Raise(Frm.TxtVoucher, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Return Frm
    End Function

    <Fact>
    Public Sub A_voucher_is_found_a_line_edited_and_a_line_deleted_into_deletedtrans()
        TestApp.Start()
        Dim Frm As FrmEditTrans = Open_Form("2081.04.01")
        ' The lines sit in rows 6 and 7 in TransCode order, and row 8 column 10 holds the 500
        ' total.
        Assert.Equal("11", Frm.BimGrid.Cell(6, 2).Text)
        Assert.Equal("12", Frm.BimGrid.Cell(7, 2).Text)
        Assert.Equal("500", Frm.BimGrid.Cell(8, 10).Text)
        Assert.True(Frm.ButtUpdate.Enabled)

        ' Clicking a line selects its TransCode into TxtTC, which decides the line the update
        ' writes.
        FormDriver.Click_Cell(Frm.BimGrid, 7, 9)
        Assert.Equal("12", Frm.TxtTC.Text)
        Frm.BimGrid.Cell(7, 9).Text = "बचत जम्मा सच्याइयो"
        Frm.BimGrid.Cell(7, 11).Text = "450"
        ' The update writes the new particular and 450 with ModiBy set. The line as it was before,
        ' with 500, is copied to deletedtrans.
        Frm.ButtUpdate.PerformClick()
        Assert.Equal("बचत जम्मा सच्याइयो|450|admin", TestApp.Scalar("SELECT CONCAT(Particular, '|', CrdAmtRs, '|', ModiBy) FROM mainledger WHERE TransCode = 12"))
        Assert.Equal("बचत जम्मा|500", TestApp.Scalar("SELECT CONCAT(Particular, '|', CrdAmtRs) FROM deletedtrans WHERE TransCode = 12"))

        FormDriver.Click_Cell(Frm.BimGrid, 6, 2)
        Frm.ButtDelete.PerformClick()
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM mainledger WHERE TransCode = 11")))
        Assert.Equal("admin|2081.04.01|500", TestApp.Scalar("SELECT CONCAT(DeleteBy, '|', UpdtDate, '|', DebAmtRs) FROM deletedtrans WHERE TransCode = 11"))
    End Sub

    ''' <summary>Clicks a cell and types a letter and Enter, each key going to the control that has the keyboard.</summary>
    Private Sub Type_Into(ByVal Grid As FlexCell.Grid, ByVal Row As Integer, ByVal Col As Integer, ByVal Letter As Char)
        FormDriver.Click_Cell(Grid, Row, Col)
        Grid.Focus()
        ' Keys go to the grid when it has focus, otherwise to its one focused child control.
        ' Single throws if no child, or more than one, has focus.
        Dim Keyboard As Func(Of Control) = Function() If(Grid.Focused, Grid, Grid.Controls.Cast(Of Control).Single(Function(C) C.Focused))
        ' Focus is looked up again before each key, because the key press can move focus from the
        ' grid to a child control.
        FormDriver.Raise(Keyboard(), "OnKeyPress", New KeyPressEventArgs(Letter))
        FormDriver.Raise(Keyboard(), "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub Cell_after_cell_is_edited_by_click_and_type()
        TestApp.Start()
        Dim Frm As FrmEditTrans = Open_Form("2081.04.01")
        Type_Into(Frm.BimGrid, 6, 9, "x"c)
        Type_Into(Frm.BimGrid, 7, 9, "y"c)
        ' Both cells hold their own letter, so editing one cell does not disturb the next.
        Assert.Equal("x|y", Frm.BimGrid.Cell(6, 9).Text & "|" & Frm.BimGrid.Cell(7, 9).Text)
    End Sub

    <Fact>
    Public Sub A_user_without_the_rights_cannot_delete_nor_edit_an_earlier_day()
        TestApp.Start()
        TestApp.Scalar("INSERT INTO userlist (IDNO, UserName, UserPword, SetLevel, SpcLevel, BrCode, StatCode) VALUES (2, 'clerk', 'pw', '111111100', '111000000', 1, 0)")
        ' SignInAs supplies the credentials for the sign-in that follows log out, so the form
        ' opens under the clerk.
        TestApp.SignInAs = {"clerk", "pw"}
        TestApp.Forms.MuliFormNep.mcLogOut.PerformClick()
        Dim Frm As FrmEditTrans = Open_Form("2081.03.30")
        Assert.Equal("clerk", TestApp.Forms.MuliFormNep.MainGrid.Cell(20, 2).Text)
        Assert.True(Frm.ButtUpdate.Enabled)
        ' Under the clerk the delete button is hidden, while update stays enabled for the day
        ' loaded by Open_Form.
        Assert.False(Frm.ButtDelete.Visible)
        Frm.TxtDate.Text = "2081.03.30"
        Frm.TxtVoucher.Clear()
        ' Showing a voucher of an earlier day by date loads its lines but disables update for this
        ' user.
        Frm.ButtShow.PerformClick()
        Assert.Equal("12", Frm.BimGrid.Cell(7, 2).Text)
        Assert.True(Frm.ButtUpdate.Visible)
        Assert.False(Frm.ButtUpdate.Enabled)
    End Sub
End Class
