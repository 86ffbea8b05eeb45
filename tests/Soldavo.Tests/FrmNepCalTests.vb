Imports System.Reflection
Imports Soldavo

Public Class FrmNepCalTests
    Private Sub Raise(ByVal Ctl As Control, ByVal Handler As String)
        Ctl.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub The_month_of_the_working_day_is_laid_out_by_weekday_and_paged_across_the_year()
        Dim Main As MuliFormNep = TestApp.Start()
        Assert.True(Main.mnuOffice.Enabled)
        Main.mcNepCal.PerformClick()
        Dim Frm As FrmNepCal = TestApp.Forms.FrmNepCal
        ' The working day is read as yyyy.mm.dd, so its first eight characters plus "01" give the
        ' first of the month.
        Dim Today As String = Main.MainGrid.Cell(30, 2).Text
        ' DayOfWeek counts Sunday as 0, so day 1 sits in column First + 1 of row 3, the first week
        ' row.
        Dim First As Integer = NepToEng(Left(Today, 8) & "01").DayOfWeek
        Dim Days As Integer = Get_Max_Dins(Today)
        With Frm.BimGrid
            Assert.Equal({Left(Today, 4), Frm.LstMonth.Items(CInt(Mid(Today, 6, 2)) - 1)}, {.Cell(1, 1).Text, .Cell(1, 5).Text})
            Assert.Equal("1", .Cell(3, First + 1).Text)
            ' Day n sits at index First + n − 1, in row 3 + index \ 7 and column index Mod 7 + 1.
            ' For example, with First 3 and 31 days, index 33 gives row 7 and column 6.
            Assert.Equal(CStr(Days), .Cell(3 + (First + Days - 1) \ 7, (First + Days - 1) Mod 7 + 1).Text)
        End With
        ' Pressing "previous" as many times as the month number wraps into the last month of the
        ' year before. For month 4 the steps run 3, 2, 1, 12.
        For i As Integer = 1 To CInt(Mid(Today, 6, 2))
            Frm.BtnPrv.PerformClick()
        Next
        Dim LastYear As String = CInt(Left(Today, 4)) - 1 & ".12.01"
        Assert.Equal(LastYear, Frm.TxtNepDate.Text)
        Assert.Equal("1", Frm.BimGrid.Cell(3, NepToEng(LastYear).DayOfWeek + 1).Text)
        ' A step forward from month 12 wraps to month 1 of the next year.
        Frm.BtnNext.PerformClick()
        Assert.Equal(Left(Today, 4) & ".01.01", Frm.TxtNepDate.Text)
    End Sub

    <Fact>
    Public Sub A_day_picked_goes_back_into_the_date_box_of_the_voucher_editor()
        Dim Main As MuliFormNep = TestApp.Start()
        Main.mcEditTrans.PerformClick()
        Dim Edit As FrmEditTrans = TestApp.Forms.FrmEditTrans
        Raise(Edit.Label3, "OnClick")
        Dim Frm As FrmNepCal = TestApp.Forms.FrmNepCal
        Dim Today As String = Main.MainGrid.Cell(30, 2).Text
        ' Row 4 in the weekday column of day 1 is one week later, so it holds day 8.
        Frm.BimGrid.Cell(4, NepToEng(Left(Today, 8) & "01").DayOfWeek + 1).SetFocus()
        Raise(Frm.BimGrid, "OnClick")
        Assert.Equal(Left(Today, 8) & "08", Frm.TxtNepDate.Text)
        ' A double-click writes the picked date into the editor that opened the calendar and
        ' closes the calendar.
        Raise(Frm.BimGrid, "OnDoubleClick")
        Assert.Equal(Left(Today, 8) & "08", Edit.TxtDate.Text)
        Assert.True(Frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub A_click_on_the_year_keeps_the_date()
        TestApp.Start().mcNepCal.PerformClick()
        Dim Frm As FrmNepCal = TestApp.Forms.FrmNepCal
        Dim Before As String = Frm.TxtNepDate.Text
        ' Row 1 carries the year and month captions, so a click there must not change the date.
        FormDriver.Click_Cell(Frm.BimGrid, 1, 1)
        Assert.Equal(Before, Frm.TxtNepDate.Text)
    End Sub
End Class
