Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports TS825

' Condensation (page 19): the look-ups the Çizelge 3 reports and the result tables rest on.
Public Class YogusmaTests

    <Fact>
    Public Sub SDIndisDegeriDondur_GivesTheIndexOr1000()
        Using frm As New Yogusma
            frm.KumalatifSD = New Double() {0, 0.2, 1.7, 1.7}
            Assert.Equal(1, frm.SDIndisDegeriDondur(0.2))
            Assert.Equal(2, frm.SDIndisDegeriDondur(1.7))
            Assert.Equal(1000, frm.SDIndisDegeriDondur(-1000))
        End Using
    End Sub

    <Fact>
    Public Sub YogusmaBitisAyiGetir_GivesTheLastWinterMonthWithCondensation()
        Using frm As New Yogusma
            Dim SatirIndeks As FieldInfo = GetType(Yogusma).GetField("SatirIndeks", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' November to February
            SatirIndeks.SetValue(frm, New Integer() {1, 2, 0, 0, 0, 0, 0, 0, 0, 0, 1, 1})
            Assert.Equal(10, frm.BaslangicAyiDondur())
            Assert.Equal(1, frm.YogusmaBitisAyiGetir())
            SatirIndeks.SetValue(frm, New Integer() {0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 0, 0})
            Assert.Equal(9, frm.YogusmaBitisAyiGetir())
            SatirIndeks.SetValue(frm, New Integer(11) {})
            Assert.Equal(100, frm.YogusmaBitisAyiGetir())
        End Using
    End Sub

    ' The project file keeps one UserValue line per component table.
    <Fact>
    Public Sub SonucIcinTabloOlustur_AddsOneOneRowTablePerComponent()
        Using frm As New Yogusma
            frm.SonucIcinTabloOlustur(0, "Duvar1")
            frm.SonucIcinTabloOlustur(0, "Duvar1")
            frm.SonucIcinTabloOlustur(5, "Taban1")
            Assert.Equal(1, frm.dsDuvarDisHavayaAcikSonuc.Tables.Count)
            Assert.Equal(1, frm.dsDuvarDisHavayaAcikSonuc.Tables("Duvar1").Rows.Count)
            Assert.Equal("UserValue", frm.dsDuvarDisHavayaAcikSonuc.Tables("Duvar1").Columns(0).ColumnName)
            Assert.True(frm.dsTabanTopragaTemasEdenSonuc.Tables.Contains("Taban1"))
        End Using
    End Sub

    ' The job (as trvYapiBilesenleri_AfterSelect runs it, without its message boxes): a wall in a
    ' region-4 district, insulated inside and closed by concrete outside, condenses between the two.
    <Fact>
    Public Sub Duvar_GivesCizelge1Cizelge3AndTheMonthlyResults()
        Dim Onceki As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            Using frm As New Yogusma
                frm.BolgeNo = 13
                frm.YogusmaTi = 20
                frm.YogusmaDegerleri = "20|65|2337|1519"
                Dim dt As New DataTable("Duvar1")
                For Each Kolon As String In New String() {"Kod", "D", "Ad", "Lamda", "Mu"}
                    dt.Columns.Add(Kolon)
                Next
                dt.Rows.Add("1", "0,02", "İç sıva", "0,87", "10")
                dt.Rows.Add("2", "0,08", "Taş yünü", "0,04", "1")
                dt.Rows.Add("3", "0,2", "Beton", "2,5", "100")
                frm.dsDuvarDisHavayaAcikY = New DataSet
                frm.dsDuvarDisHavayaAcikY.Tables.Add(dt)
                For Each Ad As String In New String() {"dsDuvarTopragaTemasEdenY", "dsTavanCatiliKullanilanY", "dsTavanCatiliKullanilanASMY", "dsTavanCatiliKullanilmayanY", "dsTavanCatiliKullanilmayanASMY", "dsTavanUzeriAcikY", "dsTavanUzeriAcikASMY", _
                                                    "dsTabanTopragaTemasEdenY", "dsTabanTopragaTemasEdenASMY", "dsTabanIsititilmayanIcOrtamaBitisikY", "dsTabanIsititilmayanIcOrtamaBitisikASMY", "dsTabanAcikGecitUzeriY", "dsTabanAcikGecitUzeriASMY"}
                    GetType(Yogusma).GetField(Ad).SetValue(frm, New DataSet)
                Next
                frm.Show()
                frm.VeriIndeksleri(0, 0)
                frm.TabloyuCiz()
                frm.DegerleriTabloyaYaz()
                frm.NoktalariDoldur()
                frm.YogusmaSuyuKutlesiDegerleriBul()
                frm.YogusmaSuyuKutlesiHesapla()
                frm.Cizelge3RptHazirlik()
                frm.RaporlariBas()

                Dim Gosterici1 As Object = frm.Controls.Find("CryRptCizelge1", True)(0)
                Dim Cizelge1 As DataTable = Gosterici1.ReportSource.DataSource
                Assert.Equal(5, Cizelge1.Rows.Count)
                Assert.Equal("2,393", Cizelge1.Rows(4).Item("RT"))
                Dim Gosterici3 As Object = frm.Controls.Find("CryRptCizelge3", True)(0)
                Dim Cizelge3 As Object = Gosterici3.ReportSource
                Assert.Equal("1.Yuzey (*)", Cizelge3.DataSource.Rows(2).Item(0))
                Assert.Equal("""Eylül""", Cizelge3.DataDefinition.FormulaFields("Ay1").Text)
                Dim Aylik As DataTable = GetType(Yogusma).GetField("dtCizelge4RPT", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
                Assert.Equal("Ocak", Aylik.Rows(0).Item("AyAdi"))
                Assert.Equal(2.009, CDbl(Aylik.Rows(0).Item("Miktar")), 3)
                Assert.True(CDbl(Aylik.Rows(6).Item("Miktar")) < 0)
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = Onceki
        End Try
    End Sub

End Class
