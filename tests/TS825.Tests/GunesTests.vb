Imports TS825

' Solar gains (page 16): the detailed shading factor and the values kept per window.
Public Class GunesTests

    <Fact>
    Public Sub GunesDialog_TableValuesGiveRAsTheirProduct()
        Using kultur = TurkceKultur(), frm As New GunesDialog
            Tikla(frm, "lblA14")
            Tikla(frm, "lblB10")
            Tikla(frm, "lblC12")
            Tikla(frm, "lblD10")
            Tikla(frm, "btn_Hesapla")
            Assert.Equal("0,61", Bul(frm, "txtFh").Text)
            Assert.Equal("0,80", Bul(frm, "txtFc").Text)
            ' 0,61 x 0,50 x 1,00 x 0,80 = 0,244
            Assert.Equal(0.244, CDbl(Bul(frm, "txtRJAY").Text), 6)
        End Using
    End Sub

    ' Page 16 opens the dialog for a window's r. Answered at the first idle moment of its loop:
    ' Hesapla with only Fh chosen, then Kapat.
    Private Hata As Exception

    Private Sub DiyaloguYanitla(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As GunesDialog = Application.OpenForms.OfType(Of GunesDialog)().FirstOrDefault()
        If frm Is Nothing OrElse Not frm.Visible Then Exit Sub
        RemoveHandler Application.Idle, AddressOf DiyaloguYanitla
        Try
            Tikla(frm, "lblA14")
            Tikla(frm, "btn_Hesapla")
        Catch ex As Exception
            Hata = ex
        End Try
        Tikla(frm, "btnClose")
    End Sub

    ' An empty factor gets a message, not an exception; Kapat without a computed r leaves the
    ' page's r as it was, as İptal does.
    <Fact>
    Public Sub GunesDialog_EmptyFactorAndKapatWithoutRLeaveThePagesR()
        Using kultur = TurkceKultur(), frm As New GunesEnerjisi
            frm._dizi = New String() {"Dış Pencere1|10"}
            frm.dsGunesIsiKazanci = New DataSet
            Dim r As String = Bul(frm, "txtRGuney").Text
            Dim t As Timer = MesajKutulariniKapat()
            AddHandler Application.Idle, AddressOf DiyaloguYanitla
            Tikla(frm, "chkBoxRGuney")
            t.Stop()
            Assert.Null(Hata)
            Assert.False(CType(Bul(frm, "chkBoxRGuney"), CheckBox).Checked)
            Assert.Equal(r, Bul(frm, "txtRGuney").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GunesEnerjisi_WindowValuesAreStoredAndRestored()
        Using kultur = TurkceKultur(), frm As New GunesEnerjisi
            frm._dizi = New String() {"Dış Pencere1|10", "Dış Pencere2|2,5"}
            frm.dsGunesIsiKazanci = New DataSet
            frm.ToplamPencereAlanlari()
            Assert.Equal("12,5", Bul(frm, "lblToplamA").Text)

            Bul(frm, "txtDoguAp").Text = "4"
            Bul(frm, "txtGuneyAp").Text = "6"
            CType(Bul(frm, "rdbGuneyRAy060"), RadioButton).Checked = True
            Tikla(frm, "btnDegerleriAta")
            With frm.dsGunesIsiKazanci.Tables("Dış Pencere1").Rows(0)
                Assert.Equal("0|1|0|0|0,6", Split(.Item("RDegeri"), "##")(2))
                Assert.Equal("4|0|6|0|0|0|0|0|0", .Item("APDegeri"))
            End With
            Assert.Equal("10", Bul(frm, "lblEnterA").Text)

            ' Another window starts from the defaults; coming back restores the stored values.
            CType(Bul(frm, "cmbPencereList"), ComboBox).SelectedIndex = 1
            Assert.Equal("0", Bul(frm, "txtGuneyAp").Text)
            CType(Bul(frm, "cmbPencereList"), ComboBox).SelectedIndex = 0
            Assert.Equal("6", Bul(frm, "txtGuneyAp").Text)
            Assert.True(CType(Bul(frm, "rdbGuneyRAy060"), RadioButton).Checked)
            Assert.Equal("0,6", Bul(frm, "txtRGuney").Text)
        End Using
    End Sub

    ' A project of two outer windows, a south window of 2 m² (r 0,6, g 0,75) and an east window of
    ' 5 m² (r 0,1342832 from the detailed dialog, g 0,85), with their values of page 16. Without
    ' the second window on page 11 its values stay behind.
    Private Shared Function GunesProjesi(Optional ByVal IkinciPencere As Boolean = True) As String
        Dim Satirlar() As String = {"gunes.izo::valtevan", "ProjeBilgileri", "Ali", "3", "Veli", "Mimar", "12", "Kurum", "1", "2", "Mahalle", "Sokak", "P", "A", "Parsel", "Imza", "Antalya", "Alanya", "0", "Normal", "Formlar",
            "dsDuvarDisHavayaAcik::1", "Duvar1::1", "10", "1", "1", "0::0::1::0,2::1.1 Beton::2::100::?",
            "Ozguldegerler", "0", "1", "0", "1", "0", "100", "0", "19", "0", "0,8", "0", "0", "1", "Konutlar",
            "Gunesdegerleri", "0", "2",
            "1|0|0|0|0,8##1|0|0|0|0,8##0|1|0|0|0,6##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8",
            "1|0|0|0|0,85##1|0|0|0|0,85##0|1|0|0|0,75##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85",
            "0|0|2|0|0|0|0|0|0", "Pencere1",
            "0|0|0|1|0,1342832##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8",
            "1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85",
            "5|0|0|0|0|0|0|0|0", "Pencere2",
            "Isikoprusu", "", "", "1"}
        Dim Pencereler() As String = {"dsPencere::" & If(IkinciPencere, 2, 1), "Pencere1::1", "2", "3", "0", "Pencere1", "0", "0", "Pencere2::1", "5", "2,4", "0", "Pencere2", "0", "0"}
        Dim Yol As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Yol, String.Join(vbCrLf, Satirlar.Concat(Pencereler.Take(If(IkinciPencere, 15, 8)))))
        Return Yol
    End Function

    ' The values of page 16, saved in the project file and read back, reach the calculation (page
    ' 18), which sums the gains of every window: in January 0,72 x 72 + 0,46 x 43 = 71,62 W.
    <Fact>
    Public Sub Hesap_SumsTheSolarGainsOfEveryWindow()
        Dim Yol As String = GunesProjesi()
        Using kultur = TurkceKultur()
            MesajKutulariniKapat()
            Dim Acilan As New Global.TS825.AnaForm
            Acilan.YeniProjeyeHazirlikYap()
            Acilan.DosyadanOku(Yol)
            Dim Kayit As String = IO.Path.GetTempFileName()
            Acilan.DosyayaYaz(Kayit)
            Dim frm As New Global.TS825.AnaForm
            frm.YeniProjeyeHazirlikYap()
            frm.DosyadanOku(Kayit)
            frm.Hesap_18()
            Dim frmHesap As Global.TS825.Hesap = frm.MdiChildren.OfType(Of Global.TS825.Hesap)().Single()
            Assert.Equal(72.0, CDbl(frmHesap.FIgGetir(0)))
        End Using
    End Sub

    ' Opening page 16 drops the values of a window deleted on page 11, so the entered areas match
    ' the windows again and the calculation's check passes.
    <Fact>
    Public Sub GunesEnerjisi_DropsTheValuesOfADeletedWindow()
        Using kultur = TurkceKultur()
            MesajKutulariniKapat()
            Dim frm As New Global.TS825.AnaForm
            frm.YeniProjeyeHazirlikYap()
            frm.DosyadanOku(GunesProjesi(False))
            frm.GunesEnerjisi_16()
            Assert.True(frm.PencereCheck())
        End Using
    End Sub

End Class
