Imports AnaGauges_Config
Imports Xunit

Public Class ModFunktionenTests

    <Fact>
    Public Sub TextKontrolleTurnsCommaIntoDotAndKeepsEmpty()
        ' A comma becomes a dot; empty input stays empty.
        Assert.Equal("2.5", TextKontrolle("2,5"))
        Assert.Equal("", TextKontrolle(""))
    End Sub

    <Fact>
    Public Sub Dec2HexPadsToTwoDigits()
        ' Values below 16 gain a leading zero; digits are upper case.
        Assert.Equal("0A", Dec2Hex(10))
        Assert.Equal("FF", Dec2Hex(255))
    End Sub

End Class
