Imports IK_TNM
Imports Valtevan.DBI

' The program's database (DB/solrarex.use beside the tests, built from solrarex.sql), reached
' through OleDBHelper and TanimFonksiyonlari as the pages reach it.
Public Class DatabaseTests

    ''' <summary>
    ''' Read once, when the class is first used, and passed to every direct OleDBHelper and
    ''' ScalarDondurTxt call below that takes a connection string.
    ''' </summary>
    Private Shared ReadOnly Baglanti As String = IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir()

    <Fact>
    Public Sub PlacesAndClimate_FollowTheDistrictsRegion()
        Assert.Equal(2, TanimFonksiyonlari.IlceleriGetir(5).Rows.Count) ' bound to the ? placeholder
        ' Two parameters with the same value each bind their own placeholder.
        Assert.Equal(2, CInt(OleDBHelper.ExecuteScalar(Baglanti, "SELECT COUNT(*) FROM Ilceler WHERE IlID=? AND IlID=?", 5, 5)))
        ' District 9 gives region 3, and that region is the key for the limit, outdoor
        ' temperature, condensation and Q lookups below. Cizelge2PencereUGetir is called with the
        ' region plus 4, so with 7.
        Dim bolge As Integer = TanimFonksiyonlari.BolgeGetir(9)
        Assert.Equal(3, bolge)
        Assert.Equal(0.5, TanimFonksiyonlari.VarsayilanUDegeriGetir(bolge, "Ud"))
        Assert.Equal(0.375, CDbl(TanimFonksiyonlari.Cizelge2PencereUGetir(bolge + 4).Rows(0).Item("Ud")))
        Assert.Equal(-0.3, CDbl(TanimFonksiyonlari.DisSicaklikGetir(bolge).Rows(0).Item(0)))
        Assert.Equal(-0.3, CDbl(TanimFonksiyonlari.YogusmaTdGetir(bolge).Rows(0).Item("Ocak")))
        ' NemOraniGetir is keyed by the district (9), not the region, and is compared to 3
        ' decimals.
        Assert.Equal(0.76, TanimFonksiyonlari.NemOraniGetir(9, "Ocak"), 3)
        Assert.Equal(12, TanimFonksiyonlari.AylikOrtGunesIsinimi().Rows.Count)
        Assert.Equal(77.7, CDbl(TanimFonksiyonlari.QDegeriBul(bolge, "m2", 2).Rows(0).Item("Parametre1")))
    End Sub

    <Fact>
    Public Sub Materials_CopyByPositionIntoTheMalzemePagesTable()
        Dim malzemeler As DataTable = TanimFonksiyonlari.MalzemeListesi()
        ' MalzemeDegerleriGetir picks the row at position 35 of the list MalzemeListesi returns.
        ' Its values come back as strings, so "0.040" keeps its trailing zero.
        Dim yalitim As DataTable = TanimFonksiyonlari.MalzemeDegerleriGetir(malzemeler, 35)
        Assert.Equal("8.1", yalitim.Rows(0).Item("Kod"))
        Assert.Equal("0.040", yalitim.Rows(0).Item("Iletkenlik"))
        Assert.Equal("20", yalitim.Rows(0).Item("DifFaktoru"))
        ' The code is passed with spaces around it and still finds its row.
        Assert.Equal("Betonarme (kolon, kiriş, perde)", TanimFonksiyonlari.NumaraGetir(" 5.1.1 ").Rows(0).Item("Ad"))
    End Sub

    <Fact>
    Public Sub ComponentTables_GiveTheValuesThePagesRead()
        Dim pencere As DataTable = TanimFonksiyonlari.PencereUDegerleri()
        Assert.Equal(10, pencere.Columns.Count)
        Assert.Equal(4.7, CDbl(pencere.Rows(0).Item(1)))
        Assert.Equal(3.5, CDbl(TanimFonksiyonlari.KapiUGetir().Rows(0).Item("Ukapi")))
        Assert.Equal(0.04, CDbl(TanimFonksiyonlari.AIDGetir(1).Rows(0).Item("AD")))
        Assert.Equal(5, TanimFonksiyonlari.IslikDegeriBul("Konutlar"))
        Assert.Equal(19, TanimFonksiyonlari.IcSicaklikBul("Konutlar"))
        ' DefaultValue holds two comma-decimal numbers joined by "|", so it is compared as the
        ' stored text.
        Assert.Equal("0,93|9,595", TanimFonksiyonlari.AmortismanKazanVerimiDondur().Rows(0).Item("DefaultValue"))
        ' The newest UpdateTime row is taken as the one with the highest ID.
        Assert.Equal("Solrarex", TanimFonksiyonlari.ScalarDondurTxt(Baglanti, "SELECT Ack FROM UpdateTime WHERE ID =(SELECT MAX(ID) FROM UpdateTime)"))
    End Sub

    <Fact>
    Public Sub ComponentList_IsSavedListedAndDeleted()
        ' The apostrophe in the name runs through each call that takes it: the save, the count,
        ' the listing and the delete.
        Dim ad As String = "Test duvarı 'A'"
        TanimFonksiyonlari.BilesenListesiKaydet(ad, "0,02", "1.2   Çimento harcı", "1,4", "20")
        TanimFonksiyonlari.BilesenListesiKaydet(ad, "0,05", "8.1   Genleştirilmiş polistiren (EPS)", "0,04", "20")
        Try
            Assert.Equal(2, TanimFonksiyonlari.BilesenListesiAdKontrol(ad))
            ' The DataTable.Select filter escapes a quote by doubling it. Single shows the list
            ' has one entry for the name, though BilesenListesiAdKontrol counts two saved rows.
            Assert.Single(TanimFonksiyonlari.BilesenListesiGetir().Select("KayitAdi = 'Test duvarı ''A'''"))
            Dim liste As DataTable = TanimFonksiyonlari.BilesenListele(ad)
            Assert.Equal("0,05", liste.Rows(1).Item("DM"))
            Assert.Equal("0,04", liste.Rows(1).Item("Lamda"))
        Finally
            TanimFonksiyonlari.BilesenSil(ad)
        End Try
        Assert.Equal(0, TanimFonksiyonlari.BilesenListesiAdKontrol(ad))
    End Sub

    <Fact>
    Public Sub RecentProjects_KeepTheNewestThree()
        ' Four inserts go into a list that keeps three, so the oldest, test1.izo, drops out.
        For Each ad As String In {"test1.izo", "test2.izo", "test3.izo", "test4.izo"}
            TanimFonksiyonlari.ProjeListesiInsert(ad)
        Next
        Try
            Dim liste As DataTable = TanimFonksiyonlari.ProjeListesiGetir()
            Assert.Equal(3, liste.Rows.Count)
            ' Newest first: the first row's column 1 holds the last name inserted.
            Assert.Equal("test4.izo", liste.Rows(0).Item(1))
            Assert.Equal(0, TanimFonksiyonlari.ProjeVarMiDosya("test1.izo").Rows.Count)
            Assert.Equal(1, TanimFonksiyonlari.DosyaYoluDondur("test2.izo").Rows.Count)
            Assert.Equal(1, TanimFonksiyonlari.ProjeVarMiVT(CInt(liste.Rows(0).Item("fID"))).Rows.Count)
        Finally
            ' In LIKE, "_" matches a single character, so one pattern covers test1.izo to
            ' test4.izo.
            OleDBHelper.ExecuteNonQuery(Baglanti, "DELETE FROM SonAcilanProjeler WHERE fProjeAdi LIKE ?", "test_.izo")
        End Try
    End Sub

    <Fact>
    Public Sub Amortisman_RowsAreSavedUnderTheirProject()
        Dim ProjeID As Integer = New Random().Next(100000, 999999)
        ' Only the save runs under TurkceKultur; its scope closes before the read-back.
        Using TurkceKultur()
            TanimFonksiyonlari.AmortismanVerileriKaydet(ProjeID, 3, 12.5, 100, 300, 50, 0.1)
        End Using
        Try
            Dim Satir As DataRow = TanimFonksiyonlari.AmortismanVerileriGetir(ProjeID).Rows(0)
            ' One array comparison checks three fields together. Yil is compared as the Long 3L
            ' after CLng.
            Assert.Equal(New Object() {3L, 12.5, 0.1}, New Object() {CLng(Satir("Yil")), CDbl(Satir("BirimFiyat")), CDbl(Satir("Enflasyon"))})
        Finally
            OleDBHelper.ExecuteNonQuery(Baglanti, "DELETE FROM Amortisman WHERE ProjeID=?", ProjeID)
        End Try
    End Sub

    ' A read that fails gives the empty result; a write that fails reaches its caller.
    <Fact>
    Public Sub Failures_AreLoggedAndGiveTheEmptyResult()
        Assert.Empty(OleDBHelper.ExecuteDataSet(Baglanti, "SELECT * FROM YokBoyleTablo").Tables)
        ' "SELEC" is a syntax error, and the failed scalar comes back as an empty string.
        Assert.Equal("", OleDBHelper.ExecuteScalar(Baglanti, "SELEC 1"))
        Assert.ThrowsAny(Of Exception)(Sub() OleDBHelper.ExecuteNonQuery(Baglanti, "UPDATE YokBoyleTablo SET a=1"))
        ' An update file that isn't there is not made: it reads as empty.
        Dim yok As String = IO.Path.Combine(IO.Path.GetTempPath(), "yok.use")
        Assert.Equal("", TanimFonksiyonlari.ScalarDondurTxt("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & yok, "SELECT Ack FROM UpdateTime"))
        Assert.False(IO.File.Exists(yok))
    End Sub

End Class
