Imports System.Globalization
''' <summary>
''' Bikram Sambat (BS) calendar: the month lengths of BS 2000-2099 and one anchor date.
''' </summary>
Module NepCalendar
    ' One digit per month (Baisakh to Chaitra) = days in that month minus 29, five years a line
    ' from BS 2000. Years after 2083 are projections and may change once the official calendar
    ' for them is published.
    Private ReadOnly BsMonths As String =
        "132321110102223222101011223321101011232321110012132321110102" &
        "223222101011223321101011232321110012222322011002223222101011" &
        "223321101011232321110012222322011011223222101011223321101011" &
        "232321110012222322011011223222101011232321101011232321110102" &
        "222322101011223222101011232321110011232321110102222322101011" &
        "223222101011232321110012132321110102223222101011223231101011" &
        "232321110012132321110102223222101011223321101011232321110012" &
        "132322011002223222101011223321101011232321110012222322011011" &
        "223222101011223321101011232321110012222322011011223222101011" &
        "232321101011232321110012222322101011223222101011232321110011" &
        "232321110102222322101011223222101011232321110011232321110102" &
        "223222101011223231101011232321110012132321110102223222101011" &
        "223321101011232321110012132322010102223222101011223321101011" &
        "232321110012222322011002223222101011223321101011232321110012" &
        "222322011011223222101011232321101011232321110012222322101011" &
        "223222101011232321110011232321110102222322101011223222101011" &
        "232321110011232321110102223222101011223222101011223221110111" &
        "132321110102223222101011223222110111123312110111132321110111" &
        "132321110111223321101011232321110012222322011002223222101011" &
        "223321101011232321110012222322011011223222101011223321101011"

    ' BS 2000.01.01
    Private ReadOnly BsStart As New Date(1943, 4, 14)

    Private Function Month_Len(ByVal yy As Integer, ByVal mm As Integer) As Integer
        Return 29 + AscW(BsMonths.Chars((yy - 2000) * 12 + mm - 1)) - AscW("0"c)
    End Function

    ''' <summary>
    ''' Days from BS 2000.01.01 to a yyyy.mm.dd date, or -1 when the text is not a whole BS date
    ''' inside the table (empty, half typed, a day past the month's end).
    ''' </summary>
    Function Nep_Days(ByVal nepDate As String) As Long
        Dim Parts() As String = (nepDate & "").Split("."c)
        Dim yy, mm, dd As Integer
        If Parts.Length <> 3 Then Return -1
        If Not Integer.TryParse(Parts(0), NumberStyles.None, CultureInfo.InvariantCulture, yy) Then Return -1
        If Not Integer.TryParse(Parts(1), NumberStyles.None, CultureInfo.InvariantCulture, mm) Then Return -1
        If Not Integer.TryParse(Parts(2), NumberStyles.None, CultureInfo.InvariantCulture, dd) Then Return -1
        If yy < 2000 Or yy > 2099 Or mm < 1 Or mm > 12 Or dd < 1 Then Return -1
        If dd > Month_Len(yy, mm) Then Return -1
        Dim Days As Long = dd - 1
        For y As Integer = 2000 To yy - 1
            For m As Integer = 1 To 12
                Days += Month_Len(y, m)
            Next
        Next
        For m As Integer = 1 To mm - 1
            Days += Month_Len(yy, m)
        Next
        Return Days
    End Function

    ''' <summary>
    ''' The BS yyyy.mm.dd date that many days after BS 2000.01.01, or "" outside the table.
    ''' </summary>
    Function Nep_From_Days(ByVal days As Long) As String
        If days < 0 Then Return ""
        For y As Integer = 2000 To 2099
            For m As Integer = 1 To 12
                If days < Month_Len(y, m) Then Return y & "." & m.ToString("00") & "." & (days + 1).ToString("00")
                days -= Month_Len(y, m)
            Next
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Gregorian date of a BS yyyy.mm.dd date; Date.MinValue when the text is no whole BS date.
    ''' </summary>
    Function NepToEng(ByVal nepDate As String) As Date
        Dim Days As Long = Nep_Days(nepDate)
        If Days < 0 Then Return Date.MinValue
        Return BsStart.AddDays(Days)
    End Function

    ''' <summary>
    ''' BS yyyy.mm.dd of a Gregorian date; "" outside the table.
    ''' </summary>
    Function EngToNep(ByVal adDate As Date) As String
        If adDate < BsStart Then Return ""
        Return Nep_From_Days((adDate.Date - BsStart).Days)
    End Function

    ''' <summary>
    ''' Days in the BS month of a yyyy.mm.dd date (the day part is not read); 0 when the year or
    ''' month is not in the table.
    ''' </summary>
    Function Get_Max_Dins(ByVal nepDate As String) As Integer
        Dim FirstDay As String = Mid(nepDate & "", 1, 8) & "01"
        If Nep_Days(FirstDay) < 0 Then Return 0
        Return Month_Len(CInt(Mid(FirstDay, 1, 4)), CInt(Mid(FirstDay, 6, 2)))
    End Function
End Module
