Imports System.IO
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Imports TS825

' The report pages of the Çizelgeler tree (23-27) and the cross-section printing, on a project that
' DosyadanOku reads.
Public Class RaporTests
    Inherits TurkceKulturluTest

    ' Ankara/Çankaya (region 3): a 120 m² wall of two layers, a roof and a floor of 100 m², a door,
    ' windows of the given area and U (all facing south), V brüt 300 and A toplam 332.
    Private Shared Function ProjeDosyasi(ByVal PencereA As String, ByVal PencereU As String) As String
        Dim Satirlar() As String = {"rapor.izo::valtevan", "ProjeBilgileri", "Ali Veli", "3", "Ayşe", "Mimar", "12", "Kurum", "5", "9", "Mahalle", "Gül ""A"" Sokak", "P", "A", "Parsel", "Imza", "Ankara", "Çankaya", "2,8", "Normal", "Formlar",
            "dsDuvarDisHavayaAcik::1", "Duvar1::2", "120", "0,35", "1", "0::0::1::0,2::2.1 Gazbeton::0,23::8::?", "0::1::2::0,02::1.1 Kireç harcı::0,87::20::?",
            "dsTavanUzeriAcik::1", "Tavan1::1", "100", "0,2", "1", "0::0::1::0,2::2.1 Gazbeton::0,23::8::?",
            "dsTabanDisHavayaAcik::1", "Taban1::1", "100", "0,3", "1", "0::0::1::0,2::2.1 Gazbeton::0,23::8::?",
            "Ozguldegerler", "0", "2", "0", "1", "332", "300", "1,10666666666667", "19", "0", "0,8", "0", "0", "50", "Konutlar",
            "Gunesdegerleri", "0", "1", Gunes("0,8"), Gunes("0,85"), PencereA & "|0|0|0|0|0|0|0|0", "Pencere1",
            "dsKapi::1", "Kapi1::1", "2", "3",
            "dsPencere::1", "Pencere1::1", PencereA, PencereU, "0", "Pencere1", "0", "0",
            "Isikoprusu", "", "", "0"}
        Dim Yol As String = Path.GetTempFileName()
        File.WriteAllText(Yol, String.Join(vbCrLf, Satirlar))
        Return Yol
    End Function

    ' The solar values of the window (page 16): one shading entry per orientation.
    Private Shared Function Gunes(ByVal Deger As String) As String
        Return String.Join("##", Enumerable.Repeat("1|0|0|0|" & Deger, 9))
    End Function

    ' The reports shown on the open report pages.
    Private Shared Function Raporlar(ByVal frm As AnaForm) As List(Of ReportDocument)
        Return frm.MdiChildren.SelectMany(Function(c) c.Controls.OfType(Of CrystalReportViewer)()).Select(Function(v) CType(v.ReportSource, ReportDocument)).ToList()
    End Function

    Private Shared Function Formul(ByVal Rapor As ReportDocument, ByVal Ad As String) As String
        Return Rapor.DataDefinition.FormulaFields(Ad).Text.Trim(""""c)
    End Function

    <Fact>
    Public Sub Cizelgeler_ShowTheProjectItsHeatingEnergyCertificateAndElements()
        Dim t As Windows.Forms.Timer = MesajKutulariniKapat()
        Dim frm As AnaForm = ProjeAc(ProjeDosyasi("10", "2,4"))

        frm.SayfaAc(23)
        Dim Proje As ReportDocument = Raporlar(frm).Single()
        Assert.Equal("Ali Veli", Formul(Proje, "fldSahibi"))
        Assert.Equal("Çankaya", Formul(Proje, "fldIlcesi"))
        ' A quote in a field is doubled, so the formula stays one Crystal string literal.
        Assert.Equal("Gül """"A"""" Sokak", Formul(Proje, "fldSokagi"))

        ' EK-10: the twelve months, An = 0,32 x V brüt.
        frm.SayfaAc(24)
        Dim Ek10 As ReportDocument = Raporlar(frm).Single()
        Assert.Equal(12, CType(Ek10.DataSource, DataTable).Rows.Count)
        Assert.Equal("96", Formul(Ek10, "An"))
        Assert.Equal("EK A.2' den", Formul(Ek10, "BelgeTip"))

        ' EK-9: the fuel (natural gas, η 0,85, Hu 9,595) and the need per m² come from the same Q.
        frm.SayfaAc(25)
        Dim Ek9 As ReportDocument = Raporlar(frm).Single()
        Assert.Equal("Ankara/Çankaya", Formul(Ek9, "SemtIlceIl"))
        Assert.Equal("Mahalle - Gül """"A"""" Sokak", Formul(Ek9, "CaddeBinaNo"))
        Assert.Equal(CDbl(Formul(Ek9, "QM2")) * 96, CDbl(Formul(Ek9, "YakitMiktari")) * 0.85 * 9.595, 0)

        ' Heat gain: the wall with its inner, layer and outer rows beside the roof and the floor.
        frm.SayfaAc(26)
        Dim Duvar As DataTable = Raporlar(frm)(0).DataSource
        Dim TavanTaban As DataTable = Raporlar(frm)(1).DataSource
        Assert.Equal(4, Duvar.Rows.Count)
        Assert.Equal("0#*#DUVAR:Dış Havaya Açık", Duvar.Rows(0).Item("Anahtar"))
        Assert.Equal(0.2 / 0.23, CDbl(Duvar.Rows(1).Item("R")), 6)
        Assert.Equal(6, TavanTaban.Rows.Count)

        ' Cross-sections: the page takes the elements' layers (its panels are drawn once it is
        ' shown, as Tümünü Yazdır's sheets below).
        frm.SayfaAc(27)
        Dim Kesit As Cizelge = frm.MdiChildren.OfType(Of Cizelge)().Single()
        Assert.Equal(2, Kesit.dsDuvarDisHavayaAcikCiz.Tables("Duvar1").Rows.Count)
        Assert.Equal(1, Kesit.dsTabanTopragaTemasEdenCiz.Tables("Taban1").Rows.Count)
        t.Stop()
    End Sub

    <Fact>
    Public Sub KesitYazdir_And_TumunuYazdir_RunEverySheetToThePrinter()
        Dim t As Windows.Forms.Timer = MesajKutulariniKapat()
        Dim frm As AnaForm = ProjeAc(ProjeDosyasi("10", "2,4"))
        ' Kesit Yazdır: the cross-section page is opened and printed (with no printer: a message).
        CType(GetType(AnaForm).GetProperty("mnKesitYazdir", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), MenuItem).PerformClick()
        Dim Kesit As Cizelge = frm.MdiChildren.OfType(Of Cizelge)().Single()

        ' Tümünü Yazdır: one sheet per element is printed, then the form closes itself.
        Dim Tumu As New CizelgeTumunuYazdir
        Tumu.dsDuvarDisHavayaAcikCiz = Kesit.dsDuvarDisHavayaAcikCiz
        Tumu.dsTavanUzeriAcikCiz = Kesit.dsTavanUzeriAcikCiz
        Tumu.dsTabanTopragaTemasEdenCiz = Kesit.dsTabanTopragaTemasEdenCiz
        Tumu.Show()
        Dim Dugme As Button = Tumu.Controls.Find("Button1", False)(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Dugme, New Object() {EventArgs.Empty})
        Assert.True(Tumu.IsDisposed)
        t.Stop()
    End Sub

    <Fact>
    Public Sub Ek10_WindowRule_PassesOnlyWithWindowsUpTo21AndPartsAQuarterBelowTheLimits()
        Dim t As Windows.Forms.Timer = MesajKutulariniKapat()
        ' Windows under 60 % of windows and outer walls: the special case does not apply.
        Assert.Equal("", ProjeAc(ProjeDosyasi("10", "1,8")).Cizelge2PencereDegeriGetir())
        ' 200 of 320 m²: windows of U 1,8 and a wall 0,35, roof 0,2, floor 0,3 under region 3's
        ' 0,375 / 0,225 / 0,3375.
        Assert.EndsWith("standarda uygundur.", ProjeAc(ProjeDosyasi("200", "1,8")).Cizelge2PencereDegeriGetir())
        Assert.EndsWith("standarda uygun değildir.", ProjeAc(ProjeDosyasi("200", "2,4")).Cizelge2PencereDegeriGetir())
        t.Stop()
    End Sub

End Class
