' Payback (pages 22 and 17): the energy the insulation saves as fuel and money, and the ten
' years of the report.
Public Class AmortismanTests
    Inherits TurkceKulturluTest

    <Fact>
    Public Sub Amortisman_FuelAndMoneySavedAndTheYearsOfTheReport()
        Dim frm As Global.TS825.AnaForm = ProjeAc(HesapTests.ProjeDosyasi())
        ' Page 22: LPG (efficiency 0,90, 12,8 kWh/kg from the database), 1,2 YTL/kg, 12 % a year.
        frm.AmortismanParametreleri_22()
        Dim Sayfa As Form = frm.MdiChildren.Last()
        CType(Bul(Sayfa, "cmbYakitTuru"), ComboBox).Text = "LPG"
        Bul(Sayfa, "txtBirimFiyati").Text = "1,2"
        Bul(Sayfa, "txtEnflasyonOrani").Text = "12"
        frm.FormGizle()
        frm.AmortismanIslm_17()
        Sayfa = frm.MdiChildren.Last()
        ' Insulated 16.781,49 kWh a year; uninsulated (walls at the region's U, windows at Up 2,8)
        ' 18.102,32 kWh: 1.320,83 kWh saved are 1320,83 / (0,90 x 12,8) = 114,655 kg, 137,6 YTL.
        Assert.Equal("16.781,49", Bul(Sayfa, "txtQyalitimli").Text)
        Assert.Equal("18.102,32", Bul(Sayfa, "txtQyalitimsiz").Text)
        Assert.Equal("1.320,83", Bul(Sayfa, "txtDQ").Text)
        Assert.Equal("+114,655", Bul(Sayfa, "txtmy").Text)
        Assert.Equal("138", Bul(Sayfa, "txtToplamFiyat").Text)
        ' The insulation costs 5000. The page's Load (not raised while AnaForm is hidden) makes the
        ' report table.
        Bul(Sayfa, "txtMYalitim").Text = "5.000"
        CType(Sayfa, Global.TS825.Amortisman).DataTableOlustur()
        HesapTests.Tikla(Sayfa, "btnRaporla")
        Dim Gorunum As Object = Bul(Sayfa, "CryRpViewer")
        Dim Yillar As DataTable = Gorunum.ReportSource.DataSource
        ' Ten years: the cost grows by 12 %, the savings add up growing by 12 %.
        Assert.Equal(10, Yillar.Rows.Count)
        Assert.Equal(5000 * 1.12, CDbl(Yillar.Rows(1)("Yalitim")), 6)
        Assert.Equal(138 * 2.12, CDbl(Yillar.Rows(1)("Tasarruf")), 6)
    End Sub

    <Fact>
    Public Sub YakitMiktariHesapla_TakesTheGroupedDifferenceUnderTurkishCulture_ALossStaysNegative()
        ' "-1.234,5" kWh (a building worse than the uninsulated one) over 1 x 1 is -1234,5 of
        ' fuel, not 12345 or +1234,5, and at 1 YTL it costs 1.235 YTL a year.
        Dim frm As New Global.TS825.Amortisman With {.NKDegeri = 1, .HUDegeri = 1, .BirimFiyatDegeri = 1}
        Bul(frm, "txtDQ").Text = "-1.234,5"
        frm.YakitMiktariHesapla()
        Assert.Equal("-1234,5", Bul(frm, "txtmy").Text)
        Assert.Equal("-1.235", Bul(frm, "txtToplamFiyat").Text)
    End Sub

    <Fact>
    Public Sub FixDeger_CutsToThreeDecimalsAndKeepsTheFirstDigit()
        Assert.Equal(122.678, Global.TS825.Amortisman.fixDeger(122.6789), 6)
    End Sub

    <Fact>
    Public Sub Amortisman_RaporlaStaysOnThePageUnderTheSystemFont()
        Dim frm As New Global.TS825.Amortisman
        frm.Show()
        Application.DoEvents()
        Dim Sayfa As Control = Bul(frm, "tbParametre")
        Assert.True(Bul(frm, "grpDeltaQ").Right <= Sayfa.ClientSize.Width)
        frm.Close()
    End Sub

End Class
