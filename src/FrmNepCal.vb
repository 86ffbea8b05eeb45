' Shows one month of the Nepali calendar on a FlexCell grid loaded from a template file and lets
' the user pick a day from it. TxtNepDate, in yyyy.mm.dd form, is the shared state. Make_Patro
' first calls Miti_Veryfi, which reloads the blank template and works out the starting weekday,
' day count, year and month, and then writes the day numbers. Clicking a day rewrites TxtNepDate,
' and the previous and next buttons move it to the 1st of the adjacent month and redraw. A double
' click copies the date to the form field chosen by the number in LblCode, then closes the form.
Imports FlexCell
Public Class FrmNepCal

    Private Sub FrmNepCal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The template is loaded here, and Miti_Veryfi loads it again on every redraw; a
            ' missing file or a bad date is shown in a message box.
            BimGrid.OpenFile(Application.StartupPath + "\ReportNp\CalSheet.flx")
            Make_Patro()
            ' Places the form's corner at the pointer position.
            Me.Location = MousePosition
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub Miti_Veryfi()
        ' Builds the 1st of the shown month from the first eight characters, so Y.05.17 gives
        ' Y.05.01, and converts it with NepToEng so its weekday is known.
        Dim sum As Date = CDate(NepToEng(Mid(TxtNepDate.Text, 1, 8) + "01"))
        ' DayOfWeek counts Sunday as 0, so adding 1 gives a column from 1 to 7; a month that
        ' starts on a Tuesday yields 3.
        TxtStDay.Text = CStr(sum.DayOfWeek + 1)
        TxtTotDays.Text = CStr(Get_Max_Dins(TxtNepDate.Text))
        ' Reloading the template blanks the day cells left from the previous month before
        ' Make_Patro fills them.
        BimGrid.OpenFile(Application.StartupPath + "\ReportNp\CalSheet.flx")
        BimGrid.Cell(1, 1).Text = Mid(TxtNepDate.Text, 1, 4)
        BimGrid.Cell(9, 1).Text = sum & ", " & WeekdayName(Weekday(sum))
        ' The month digits are characters 6 and 7. They are kept at two digits so that later
        ' string building and the LstMonth index (month minus one) line up.
        If Val(Mid(TxtNepDate.Text, 6, 2)) < 10 Then
            TxtMonth.Text = "0" & Val(Mid(TxtNepDate.Text, 6, 2))
        Else
            TxtMonth.Text = Val(Mid(TxtNepDate.Text, 6, 2))
        End If
        BimGrid.Cell(1, 5).Text = LstMonth.Items(Val(TxtMonth.Text) - 1)
    End Sub

    Sub Make_Patro()
        Miti_Veryfi()
        Dim row As Long = 1
        Dim Col As Long = 3
        Dim day As Long = 1
        Dim StDay As Long = Val(TxtStDay.Text)
        Dim TotDay As Long = Val(TxtTotDays.Text)
        ' The first index of Cell, held in Col, is the grid row of each week and starts at 3; row
        ' is the weekday column and starts at the column found for the 1st.
        row = StDay
        Do
            If day > TotDay Then Exit Do
            BimGrid.Cell(Col, row).Text = day
            day += 1
            ' After column 7 the walk wraps to column 1 of the next week row; with StDay 3, day 5
            ' lands in column 7 and day 6 in column 1 of row 4.
            If row = 7 Then
                row = 1
                Col += 1
            Else
                row += 1
            End If
        Loop
    End Sub

    Private Sub BimGrid_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles BimGrid.Click
        ' Only day cells (rows 3 to 8, weekday columns 1 to 7) holding a day number are taken.
        If BimGrid.ActiveCell.Row < 3 Or BimGrid.ActiveCell.Row > 8 Or BimGrid.ActiveCell.Col < 1 Or BimGrid.ActiveCell.Col > 7 Or Val(BimGrid.ActiveCell.Text) < 1 Then Exit Sub
        ' Single-digit days get a leading zero so the date keeps the width that the Mid positions
        ' in Miti_Veryfi expect; clicking 7 in month 05 of year Y gives Y.05.07.
        If Val(BimGrid.ActiveCell.Text) > 0 And Val(BimGrid.ActiveCell.Text) < 10 Then
            TxtNepDate.Text = BimGrid.Cell(1, 1).Text & "." & TxtMonth.Text & ".0" & BimGrid.ActiveCell.Text
        Else
            TxtNepDate.Text = BimGrid.Cell(1, 1).Text & "." & TxtMonth.Text & "." & BimGrid.ActiveCell.Text
        End If
        ' The column number is passed as the weekday index, matching the column layout built from
        ' DayOfWeek + 1.
        BimGrid.Cell(9, 1).Text = NepToEng(TxtNepDate.Text) & ", " & WeekdayName(BimGrid.ActiveCell.Col)
    End Sub

    Private Sub BtnPrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrv.Click
        ' Months 11 and 12 step down without padding, month 1 wraps to 12 of the previous year,
        ' and 2 to 10 get a leading zero, so 10 becomes 09.
        If Val(TxtMonth.Text) > 10 Then
            TxtMonth.Text = Val(TxtMonth.Text) - 1
        ElseIf Val(TxtMonth.Text) = 1 Then
            TxtMonth.Text = "12"
            BimGrid.Cell(1, 1).Text = Val(BimGrid.Cell(1, 1).Text) - 1
        Else
            TxtMonth.Text = "0" & Val(TxtMonth.Text) - 1
        End If
        BimGrid.Cell(1, 5).Text = LstMonth.Items(Val(TxtMonth.Text) - 1)
        ' The date moves to the 1st of the new month, and Make_Patro redraws from it.
        TxtNepDate.Text = BimGrid.Cell(1, 1).Text & "." & TxtMonth.Text + ".01"
        Make_Patro()
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' Month 12 wraps to 01 of the next year, 1 to 8 step up with a leading zero (8 gives 09),
        ' and 9 to 11 step up without padding.
        If Val(TxtMonth.Text) > 11 Then
            TxtMonth.Text = "01"
            BimGrid.Cell(1, 1).Text = Val(BimGrid.Cell(1, 1).Text) + 1
        ElseIf Val(TxtMonth.Text) > 0 And Val(TxtMonth.Text) < 9 Then
            TxtMonth.Text = "0" & Val(TxtMonth.Text) + 1
        Else
            TxtMonth.Text = Val(TxtMonth.Text) + 1
        End If
        BimGrid.Cell(1, 5).Text = LstMonth.Items(Val(TxtMonth.Text) - 1)
        TxtNepDate.Text = BimGrid.Cell(1, 1).Text & "." & TxtMonth.Text + ".01"
        Make_Patro()
    End Sub

    Private Sub TxtNepDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNepDate.KeyDown
        Try
            ' Enter redraws from the typed date; malformed text is reported in a message box
            ' rather than left unhandled.
            If e.KeyCode = Keys.Enter Then
                Make_Patro()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BimGrid_DoubleClick(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles BimGrid.DoubleClick
        Try
            ' The number in LblCode picks which form's date box receives the chosen date; codes
            ' with no body only close the calendar.
            If Val(LblCode.Text) = 1 Then
            ElseIf Val(LblCode.Text) = 2 Then
            ElseIf Val(LblCode.Text) = 3 Then
            ElseIf Val(LblCode.Text) = 4 Then
            ElseIf Val(LblCode.Text) = 5 Then
                FrmTrialBalEng.TxtStDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 6 Then
                FrmTrialBalEng.TxtEnDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 7 Then
                Frmdaystart.TxtDstart.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 8 Then
                FrmEditTrans.TxtDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 9 Then
            ElseIf Val(LblCode.Text) = 10 Then
            ElseIf Val(LblCode.Text) = 11 Then
            ElseIf Val(LblCode.Text) = 12 Then
            ElseIf Val(LblCode.Text) = 13 Then
            ElseIf Val(LblCode.Text) = 14 Then
            ElseIf Val(LblCode.Text) = 15 Then
            ElseIf Val(LblCode.Text) = 16 Then
            ElseIf Val(LblCode.Text) = 16 Then
                FrmNewCustomer.TxtDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 17 Then
                FrmNewCustomer.TxtDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 18 Then
                FrmNewLoan.TxtAccDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 19 Then
                FrmNewLoan.TxtInvstDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 20 Then
                FrmNewLoan.TxtSetlDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 21 Then
                FrmNewLoan.TxtPasvDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 22 Then
                FrmNewSaving.TxtAccDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 23 Then
                FrmNewSaving.TxtRetDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 24 Then
                FrmNewSaving.TxtPasDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 25 Then
            ElseIf Val(LblCode.Text) = 26 Then
            ElseIf Val(LblCode.Text) = 27 Then
                FrmNewStaff.TxtAccDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 28 Then
                FrmProfitLossEng.TxtStDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 29 Then
                FrmProfitLossEng.TxtEnDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 30 Then
            ElseIf Val(LblCode.Text) = 31 Then
            ElseIf Val(LblCode.Text) = 32 Then
            ElseIf Val(LblCode.Text) = 33 Then
            ElseIf Val(LblCode.Text) = 34 Then
            ElseIf Val(LblCode.Text) = 35 Then
            ElseIf Val(LblCode.Text) = 36 Then
            ElseIf Val(LblCode.Text) = 37 Then
            ElseIf Val(LblCode.Text) = 38 Then
                Frmpayback.TxtDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 39 Then
            ElseIf Val(LblCode.Text) = 40 Then
            ElseIf Val(LblCode.Text) = 41 Then
                FrmNewMilk.TxtAccDate.Text = TxtNepDate.Text
            ElseIf Val(LblCode.Text) = 42 Then
                FrmNewMilk.TxtPasDate.Text = TxtNepDate.Text
            End If
            ' The calendar closes once the matching assignment has run, whatever the code.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BimGrid_Load(sender As Object, e As EventArgs) Handles BimGrid.Load

    End Sub
End Class
