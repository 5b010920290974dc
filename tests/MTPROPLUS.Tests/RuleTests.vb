Imports MTPRO_PLUS

Public Class RuleTests

    <Theory>
    <InlineData(0, 0, 0)>
    <InlineData(300, 1, &H2C)>
    <InlineData(33319, &H82, &H27)>
    <InlineData(-50, &HFF, &HCE)>
    <InlineData(70000, &H11, &H70)>
    Public Sub Address_convert_splits_an_address_into_high_and_low_bytes(ByVal address As Long, ByVal high As Byte, ByVal low As Byte)
        Dim addressHigh, addressLow As Byte
        updates.address_convert(address, addressHigh, addressLow)
        Assert.Equal(high, addressHigh)
        Assert.Equal(low, addressLow)
    End Sub

    <Theory>
    <InlineData(2, "Ω", 24)>
    <InlineData(3, "Я", 33)>
    <InlineData(3, "Э", 30)>
    Public Sub Character_sets_map_characters_to_values_and_back(ByVal charset As Byte, ByVal character As String, ByVal value As Byte)
        characters.set_charset(charset)
        Assert.Equal(value, characters.utf8_to_value(character))
        Assert.Equal(character, characters.value_to_utf8(value))
    End Sub

    <Fact>
    Public Sub A_character_outside_the_set_has_no_value()
        characters.set_charset(3)
        Assert.Equal(CByte(255), characters.utf8_to_value("@"))
    End Sub

End Class
