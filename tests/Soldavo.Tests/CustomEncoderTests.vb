''' <summary>
''' Checks that Decode with the same key gives back a string Encode turned into letters and digits
''' only, and that Decode throws ArgumentException on any other character.
''' </summary>
Public Class CustomEncoderTests
    <Fact>
    Public Sub Decode_gives_back_what_Encode_made()
        Dim Coder As New Soldavo.CustomEncoder
        Dim Encoded As String = Coder.Encode("2081.04.01 -9", "Key")
        Assert.Matches("^[a-zA-Z0-9]+$", Encoded)
        Assert.Equal("2081.04.01 -9", Coder.Decode(Encoded, "Key"))
    End Sub

    <Fact>
    Public Sub Decode_refuses_a_character_outside_letters_and_digits()
        Assert.Throws(Of ArgumentException)(Function() New Soldavo.CustomEncoder().Decode("ab-c", "Key"))
    End Sub
End Class
