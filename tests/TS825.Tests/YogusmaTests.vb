Imports System.Reflection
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

End Class
