''' <summary>
''' Checks that IsDigit and IsHex accept digit strings, with hex in either case, and refuse empty,
''' signed, fractional or prefixed input with a message naming the kind of number expected.
''' </summary>
Public Class InputCheckTests

    <Fact>
    Public Sub IsDigitAndIsHexRefuseEmptyOrWrongFieldsWithTheReason()
        Dim ok As Boolean = True
        Assert.Equal("", Said(Sub() ok = IsDigit("0123") And IsHex("09afAF")))
        Assert.True(ok)
        For Each bad As String In {"", "12a", "-1", "1.5"}
            Assert.Contains("10進数値を入力して下さい", Said(Sub() ok = IsDigit(bad)))
            Assert.False(ok)
        Next
        For Each bad As String In {"", "1G", "&H1F"}
            Assert.Contains("16進数値を入力して下さい", Said(Sub() ok = IsHex(bad)))
            Assert.False(ok)
        Next
    End Sub

End Class
