''' <summary>
''' Turns each character into one of 62 letters and digits by adding the code of the key character
''' at the same position, reusing the key cyclically, and taking the sum Mod 62. Decode reads each
''' letter or digit back as its index from 0 to 61, subtracts the key code Mod 62, and appends the
''' character whose code is that index. Empty input gives an empty string, but non-empty input with
''' an empty key fails on Mod by zero.
''' </summary>
Public Class CustomEncoder
    Public Function Encode(data As String, key As String) As String
        Dim encoded As New System.Text.StringBuilder()

        For i As Integer = 0 To data.Length - 1
            Dim charCode As Integer = AscW(data(i))
            Dim keyCode As Integer = AscW(key(i Mod key.Length))

            ' Example: 'A' (65) with key 'a' (97) gives 162 Mod 62 = 38, which falls in the
            ' uppercase band as 'M'.
            Dim newCharCode = (charCode + keyCode) Mod 62

            ' Define ranges and assign new character codes accordingly
            Dim newChar As Char
            ' Indices 0–25 map to lowercase, 26–51 to uppercase and 52–61 to digits; Decode reads
            ' the same bands back.
            If newCharCode < 26 Then
                newChar = ChrW(newCharCode + 97) ' Lowercase a-z
            ElseIf newCharCode < 52 Then
                newChar = ChrW(newCharCode - 26 + 65) ' Uppercase A-Z
            Else
                newChar = ChrW(newCharCode - 52 + 48) ' Numeric 0-9
            End If

            encoded.Append(newChar)
        Next

        Return encoded.ToString()
    End Function

    Public Function Decode(encodedData As String, key As String) As String
        Dim decoded As New System.Text.StringBuilder()

        For i As Integer = 0 To encodedData.Length - 1
            Dim charCode As Integer = AscW(encodedData(i))
            Dim keyCode As Integer = AscW(key(i Mod key.Length))

            Dim newCharCode As Integer
            If charCode >= 97 AndAlso charCode <= 122 Then ' Lowercase a-z
                ' Mod binds tighter than minus, so only the key code is reduced, and adding 62
                ' keeps the value non-negative, e.g. 'a' with key 'a' gives (0 - 35 + 62) Mod 62 =
                ' 27.
                newCharCode = (charCode - 97 - keyCode Mod 62 + 62) Mod 62
            ElseIf charCode >= 65 AndAlso charCode <= 90 Then ' Uppercase A-Z
                newCharCode = (charCode - 65 + 26 - keyCode Mod 62 + 62) Mod 62
            ElseIf charCode >= 48 AndAlso charCode <= 57 Then ' Numeric 0-9
                newCharCode = (charCode - 48 + 52 - keyCode Mod 62 + 62) Mod 62
            Else
                ' Encode only writes characters from these three bands.
                Throw New ArgumentException("Invalid character in encoded data")
            End If

            ' The result is a character code from 0 to 61, not a letter or digit.
            Dim newChar As Char = ChrW(newCharCode)
            decoded.Append(newChar)
        Next

        Return decoded.ToString()
    End Function
End Class
