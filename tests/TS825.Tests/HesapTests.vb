Imports System.IO

' Room height and volume (page 15), heat bridges (page 21) and the heating energy calculation
' (page 18) on a project opened as DosyadanOku reads it.
Public Class HesapTests
    Inherits TurkceKulturluTest

    ' Çankaya (region 3), a dwelling (Ti 19): a wall open to outside air 200 m², U 0,4; a window
    ' 40 m², U 2,8, facing south with r 0,8 and g 0,85; a door 2 m², U 3;
    ' V brüt 1000, natural ventilation, page 15 done (A/V 0,24, Q limit 55,95); Up 2,8 for the
    ' payback.
    Friend Shared Function ProjeDosyasi() As String
        Dim Satirlar() As String = {"deneme.izo::valtevan", "ProjeBilgileri", "Ali", "3", "Veli", "Mimar", "12", "Kurum", "5", "9", "Mahalle", "Sokak", "P", "A", "Parsel", "Imza", "Ankara", "Çankaya", "2,8", "Normal", "Formlar",
            "dsDuvarDisHavayaAcik::1", "Duvar1::1", "200", "0,4", "1", "0::0::1::0,2::1.1 Beton::2::100::?",
            "Ozguldegerler", "0", "0", "0", "1", "242", "1000", "0,24", "19", "198", "0,8", "211,2", "409,2", "55,95", "Konutlar",
            "Gunesdegerleri", "0", "1", Join(Enumerable.Repeat("1|0|0|0|0,8", 9).ToArray(), "##"), Join(Enumerable.Repeat("1|0|0|0|0,85", 9).ToArray(), "##"), "0|0|40|0|0|0|0|0|0", "Pencere1",
            "dsKapi::1", "Kapi1::1", "2", "3",
            "dsPencere::1", "Pencere1::1", "40", "2,8", "0", "Pencere1", "0", "0",
            "Isikoprusu", "", "0::True::False::False::False", "0"}
        Dim Yol As String = Path.GetTempFileName()
        File.WriteAllText(Yol, String.Join(vbCrLf, Satirlar))
        Return Yol
    End Function

    ' The page's button handler, as a click on it runs it (the pages of an AnaForm that is not
    ' shown are not visible, so PerformClick does nothing).
    Friend Shared Sub Tikla(ByVal frm As Form, ByVal Dugme As String)
        frm.GetType().GetMethod(Dugme & "_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, New Object() {Nothing, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OdaYuksekligi_Page15TakesTheComponentsAndGoesIntoTheSavedProject()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        frm.OdaYuksekligi_15()
        Dim Sayfa As Form = frm.MdiChildren.Last()
        ' A toplam and Hi come from the walls, the window and the door; Ti from the building type.
        Assert.Equal("242", Bul(Sayfa, "txtAToplam").Text)
        Assert.Equal("198", Bul(Sayfa, "txtHi").Text)
        Assert.Equal("19", Bul(Sayfa, "txtTi").Text)
        ' The user takes the storey height above 2,60 m and a volume of 800 m³.
        CType(Bul(Sayfa, "rdbBuyukYukseklik"), RadioButton).Checked = True
        Bul(Sayfa, "txtVBrut").Text = "800"
        Tikla(Sayfa, "btnHesapla")
        frm.FormGizle()
        MesajKutulariniKapat()
        Dim Kayit As String = Path.GetTempFileName()
        frm.DosyayaYaz(Kayit)
        Dim Satirlar() As String = File.ReadAllLines(Kayit)
        Dim i As Integer = Array.IndexOf(Satirlar, "Ozguldegerler")
        ' Type, >2,60 m, natural, A, V, A/V, Ti, Hi, nh, Hh, H, Q limit per m³ (24,9 x 0,3025 + 11,94).
        Assert.Equal({"2", "1", "1", "242", "800", "0,3", "19", "198", "0,8", "168,96", "366,96", "19,47", "Konutlar"}, Satirlar.Skip(i + 2).Take(13).ToArray())
        Assert.Equal(0.33 * 0.8 * 0.8 * 800, frm.HhGetir(), 6)
    End Sub

    ' A mechanical ventilation rate typed on page 15 is saved, used by the calculation and shown
    ' when the page opens again.
    <Fact>
    Public Sub OdaYuksekligi_TypedNhIsSavedUsedAndShownAgain()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        frm.OdaYuksekligi_15()
        Dim Sayfa As Form = frm.MdiChildren.Last()
        CType(Bul(Sayfa, "rdbMekanik"), RadioButton).Checked = True
        Bul(Sayfa, "txtNh").Text = "1,5"
        frm.FormGizle()
        MesajKutulariniKapat()
        Dim Kayit As String = Path.GetTempFileName()
        frm.DosyayaYaz(Kayit)
        frm = ProjeAc(Kayit)
        Assert.Equal(0.33 * 1.5 * 0.8 * 1000, frm.HhGetir(), 6)
        frm.OdaYuksekligi_15()
        Assert.Equal("1,5", Bul(frm.MdiChildren.Last(), "txtNh").Text)
    End Sub

    <Fact>
    Public Sub IsiKoprusu_Page21DetailFromTheDatabaseAddsItsLossToHi()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        frm.IsiKoprusu_21()
        Dim Sayfa As Form = frm.MdiChildren.Last()
        ' Outer wall - floor junction, insulation inside: its picture, Ψi 0,55 W/mK over 10 m.
        CType(Bul(Sayfa, "lstDetaylar"), ListBox).SelectedIndex = 1
        Assert.Equal("0,55", Bul(Sayfa, "txtPsi").Text)
        Assert.NotNull(CType(Bul(Sayfa, "picDetay"), PictureBox).Image)
        Bul(Sayfa, "txtUzunluk").Text = "10"
        Tikla(Sayfa, "btnEkle")
        Assert.Equal("Döşeme, yalıtım içten | 0,55 | 10 | 5,5", CType(Bul(Sayfa, "lstIsiKopruleri"), ListBox).Items(0))
        frm.FormGizle()
        Assert.Equal(198 + 5.5, frm.HiGetir(), 6)
    End Sub

    <Fact>
    Public Sub Hesap_MonthlyBalanceAndTheYearlyNeed()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        frm.Hesap_18()
        Dim Sayfa As Form = frm.MdiChildren.Last()
        ' H = 198 + 0,33 x 0,8 x 0,8 x 1000 = 409,2 W/K; internal gains 5 x 0,32 x 1000 = 1600 W.
        Assert.Equal("198", Bul(Sayfa, "lblHi1").Text)
        Assert.Equal("211,2", Bul(Sayfa, "lblHh1").Text)
        Assert.Equal("1.600", Bul(Sayfa, "lblFIi1").Text)
        ' January, Tdış -0,3: solar 0,8 x 0,85 x 0,8 x 40 x 72 = 1567 W, KKO 3167 / (409,2 x 19,3)
        ' = 0,4, η = 1 - e^(-1/0,4) = 0,92, Q = (7897,56 - 0,92 x 3167) x 2592 kJ.
        Assert.Equal("1.567", Bul(Sayfa, "lblFi1").Text)
        Assert.Equal("0,4", Bul(Sayfa, "lblKKO1").Text)
        Assert.Equal("0,92", Bul(Sayfa, "lblN1").Text)
        Assert.Equal("12.918,42", Bul(Sayfa, "lblQAylik1").Text)
        ' June: KKO above 2,5 needs no heating.
        Assert.Equal("0", Bul(Sayfa, "lblQAylik6").Text)
        ' The year in thousands, as the months: 60.365.088 kJ.
        Assert.Equal("60.365,09", Bul(Sayfa, "lblQToplam").Text)
    End Sub

End Class
