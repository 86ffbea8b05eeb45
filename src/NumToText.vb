''' <summary>
''' Amounts in words: English for the English reports, Nepali (Devanagari) for the Nepali forms.
''' Both group the Nepali way: crore, lakh, thousand, hundred.
''' </summary>
Module NumToText
    Private ReadOnly EngOnes() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
        "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private ReadOnly EngTens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

    ' 0 to 99: Nepali has its own word for every number below a hundred.
    Private ReadOnly NepWords() As String = ("- एक दुई तीन चार पाँच छ सात आठ नौ दश " &
        "एघार बाह्र तेह्र चौध पन्ध्र सोह्र सत्र अठार उन्नाइस बीस " &
        "एक्काइस बाइस तेइस चौबीस पच्चीस छब्बीस सत्ताइस अठ्ठाइस उनन्तीस तीस " &
        "एकतीस बत्तीस तेत्तीस चौंतीस पैंतीस छत्तीस सैंतीस अठतीस उनन्चालीस चालीस " &
        "एकचालीस बयालीस त्रियालीस चवालीस पैंतालीस छयालीस सतचालीस अठचालीस उनन्पचास पचास " &
        "एकाउन्न बाउन्न त्रिपन्न चउन्न पचपन्न छपन्न सन्ताउन्न अन्ठाउन्न उनन्साठी साठी " &
        "एकसट्ठी बयसट्ठी त्रिसट्ठी चौसट्ठी पैंसट्ठी छयसट्ठी सतसट्ठी अठसट्ठी उनन्सत्तरी सत्तरी " &
        "एकहत्तर बहत्तर त्रिहत्तर चौहत्तर पचहत्तर छयहत्तर सतहत्तर अठहत्तर उनासी असी " &
        "एकासी बयासी त्रियासी चौरासी पचासी छयासी सतासी अठासी उनान्नब्बे नब्बे " &
        "एकान्नब्बे बयानब्बे त्रियानब्बे चौरानब्बे पन्चानब्बे छयानब्बे सन्तानब्बे अन्ठानब्बे उनान्सय").Split(" "c)

    ''' <summary>
    ''' English words for an amount given as text, e.g. "125000.5" gives
    ''' "Rupees One Lakh Twenty Five Thousand and Fifty Paisa Only". The currency and sub-unit
    ''' names default to Rupees and Paisa when Nothing is passed.
    ''' </summary>
    Function AmountInWords(ByVal amount As String, Optional ByVal currency As Object = Nothing, Optional ByVal subUnit As Object = Nothing) As String
        Dim Rs, Ps As Long
        Dim Minus As Boolean
        If Not Split_Amount(amount, Rs, Ps, Minus) Then Return ""
        Dim Words As String = (If(currency, "Rupees") & " " & If(Rs = 0, "Zero", Eng_Words(Rs))).Trim()
        If Ps > 0 Then Words = Words & " and " & Eng_Words(Ps) & " " & If(subUnit, "Paisa")
        Return If(Minus, "Minus ", "") & Words & " Only"
    End Function

    ''' <summary>
    ''' Nepali words for an amount typed so far, e.g. "150000" gives "रु. एक लाख पचास हजार मात्र";
    ''' "" for nothing, zero or text that is no amount. Never throws: it runs on every keystroke.
    ''' </summary>
    Function Akchherupi(ByVal amount As String) As String
        Dim Rs, Ps As Long
        Dim Minus As Boolean
        If Not Split_Amount(amount, Rs, Ps, Minus) Then Return ""
        If Rs = 0 And Ps = 0 Then Return ""
        Dim Words As String = "रु. " & If(Minus, "ऋण ", "") & Nep_Words(Rs)
        If Ps > 0 Then Words = Words & If(Rs > 0, " र ", "") & Nep_Words(Ps) & " पैसा"
        Return Words.Replace("  ", " ") & " मात्र"
    End Function

    Private Function Split_Amount(ByVal amount As String, ByRef rs As Long, ByRef ps As Long, ByRef minus As Boolean) As Boolean
        Try
            Dim Value As Double = Val(amount & "")
            If Math.Abs(Value) >= 1.0E+15 Then Return False
            Dim Paisa As Long = CLng(Math.Round(Math.Abs(Value) * 100))
            rs = Paisa \ 100
            ps = Paisa Mod 100
            minus = Value < 0
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function Eng_Words(ByVal n As Long) As String
        If n >= 10000000 Then Return (Eng_Words(n \ 10000000) & " Crore " & Eng_Words(n Mod 10000000)).Trim()
        If n >= 100000 Then Return (Eng_Words(n \ 100000) & " Lakh " & Eng_Words(n Mod 100000)).Trim()
        If n >= 1000 Then Return (Eng_Words(n \ 1000) & " Thousand " & Eng_Words(n Mod 1000)).Trim()
        If n >= 100 Then Return (Eng_Words(n \ 100) & " Hundred " & Eng_Words(n Mod 100)).Trim()
        If n >= 20 Then Return (EngTens(n \ 10) & " " & EngOnes(n Mod 10)).Trim()
        Return EngOnes(n)
    End Function

    Private Function Nep_Words(ByVal n As Long) As String
        If n >= 10000000 Then Return (Nep_Words(n \ 10000000) & " करोड " & Nep_Words(n Mod 10000000)).Trim()
        If n >= 100000 Then Return (Nep_Words(n \ 100000) & " लाख " & Nep_Words(n Mod 100000)).Trim()
        If n >= 1000 Then Return (Nep_Words(n \ 1000) & " हजार " & Nep_Words(n Mod 1000)).Trim()
        If n >= 100 Then Return (Nep_Words(n \ 100) & " सय " & Nep_Words(n Mod 100)).Trim()
        If n = 0 Then Return ""
        Return NepWords(n)
    End Function
End Module
