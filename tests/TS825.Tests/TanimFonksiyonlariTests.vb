Imports IK_TNM

' Formulas and helpers of IK_TNM that the condensation and material pages rest on.
Public Class TanimFonksiyonlariTests

    <Fact>
    Public Sub DSBFormul_UsesWaterFormulaAboveZeroAndIceFormulaBelow()
        ' Each check is exact, with no precision argument, so the function must return these whole
        ' numbers as they are.
        Assert.Equal(610, TanimFonksiyonlari.DSBFormul(0))
        Assert.Equal(2337, TanimFonksiyonlari.DSBFormul(20))
        Assert.Equal(259, TanimFonksiyonlari.DSBFormul(-10))
    End Sub

    <Fact>
    Public Sub RakamYuvarla_RoundsOnFourthDecimalAndCarries()
        ' The input may use a dot or a comma: 5.128698 gives 5,129, 2,9996 carries up to 3,000,
        ' and 5,1 is returned as it came.
        Assert.Equal("5,129", TanimFonksiyonlari.RakamYuvarla("5.128698"))
        Assert.Equal("3,000", TanimFonksiyonlari.RakamYuvarla("2,9996"))
        Assert.Equal("5,1", TanimFonksiyonlari.RakamYuvarla("5,1"))
    End Sub

End Class
