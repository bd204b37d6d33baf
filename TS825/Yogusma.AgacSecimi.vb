' Handles the selection of a building component in the tree and runs the condensation check for
' it. The selected leaf picks a dataset table, and that table's row count sets the size of the
' monthly temperature and pressure arrays, which are then filled, checked and reported.
' VeriIndeksleri keeps the root index and table index in KokIndeks and DugumIndeks, and TabloyuCiz
' reads them, so they must be set first. Cizelge3RptHazirlik turns the condensation start and end
' months into a month count, and that count chooses one of ten report layouts. SDTDondur and
' RTDondur add up one column of ArrBilesenler, from a given row back to the first.
Imports System.Drawing.Printing

Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

    'tablolari dolduracak datasetleri tanimliyoruz

    Private Sub trvYapiBilesenleri_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvYapiBilesenleri.AfterSelect
        ' Root nodes are group headers, so only a node with a parent starts the calculation.
        ' Selecting a root does nothing and leaves the tabs and reports as they were.
        If Not trvYapiBilesenleri.SelectedNode.Parent Is Nothing Then
            '-------------------------------------------
            'AFTER SELECT EVENTI SUBNODE OLUNCA CALISIYOR
            '-------------------------------------------
            'Once tablarin hepsini gorulebilir yapalim
            tbYogusma.TabPages(1).Visible = True
            tbYogusma.TabPages(2).Visible = True
            tbYogusma.TabPages(3).Visible = True
            tbYogusma.TabPages(4).Visible = True
            'Raporlari temizle
            BosRaporlar()
            ' The root's index picks the dataset group (0 to 7 in TabloyuCiz), and the selected
            ' node's name picks the table inside it, since empty tables get no node.
            Dim dsY() As DataSet = {dsDuvarDisHavayaAcikY, dsDuvarTopragaTemasEdenY, dsTavanUzeriAcikY, dsTavanCatiliKullanilanY, _
                                    dsTavanCatiliKullanilmayanY, dsTabanTopragaTemasEdenY, dsTabanIsititilmayanIcOrtamaBitisikY, dsTabanAcikGecitUzeriY}
            ' TreeviewDugumGetir climbs to the root, so a node at any depth resolves to its group.
            ' Tables.IndexOf gives -1 when no table has the node's text.
            Dim Kok As Integer = TreeviewDugumGetir(trvYapiBilesenleri.SelectedNode, 0).Index
            VeriIndeksleri(Kok, dsY(Kok).Tables.IndexOf(trvYapiBilesenleri.SelectedNode.Text))
            'Datagridi kur
            TabloyuCiz()
            'Tablodaki alanlari doldur
            DegerleriTabloyaYaz()
            'Yogusmayi denetle
            TiKontrol = TyiDegerleriniKontrolEt()
            Mesaj = ""
            ' The check returns the literal "True" when every month passes, and otherwise month
            ' names joined by "|". Each name gets a trailing comma and the last comma is cut, so
            ' "Ocak|Şubat" becomes "Ocak,Şubat" ahead of the warning text.
            If TiKontrol <> "True" Then
                Dim i As Integer
                Dim SplitAraStr() As String = Split(TiKontrol, "|")
                Mesaj = ""
                For i = 0 To UBound(SplitAraStr)
                    Mesaj = Mesaj & SplitAraStr(i) & ","
                Next
                Mesaj = Microsoft.VisualBasic.Left(Mesaj, Len(Mesaj) - 1)
                Mesaj = Mesaj & " aylarında hesaplanan iç yüzey sıcaklıkları 'İç yüzey sıcaklığı ile kabul edilen iç ortam sıcaklığı arasındaki fark 3 °C'den fazla olamaz' şartını sağlamamaktadır."
                ' The warning does not stop the run; the remaining steps and reports follow once
                ' it is closed.
                MessageBox.Show(Mesaj, "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End If
            'Kritik noktalarin sorulduklari yerleri doldur
            NoktalariDoldur()
            'Yogusma suyu miktarlari yukleniyor
            YogusmaSuyuKutlesiDegerleriBul()
            YogusmaSuyuKutlesiHesapla()
            'Once tablariin disabled olmamasini sagla
            tbYogusma.TabPages(1).Enabled = True
            tbYogusma.TabPages(2).Enabled = True
            tbYogusma.TabPages(3).Enabled = True
            tbYogusma.TabPages(4).Enabled = True
            ' Cizelge3RptHazirlik and the message below both read YogusmaVarMi after the
            ' condensation water steps have run.
            Cizelge3RptHazirlik()
            If Not YogusmaVarMi Then
                MessageBox.Show("Yapı bileşeninde yoğuşma meydana gelmemiştir. Standarta uygundur.", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reports are printed last, after BosRaporlar cleared them at the start and the month
            ' table was prepared.
            RaporlariBas()
        End If
    End Sub

    ''' <summary>
    ''' Works out how many months the condensation table covers and calls the matching preparation,
    ''' storing YogusmaBaslangicAyi and YogusmaBitisAyi on the way.
    ''' </summary>
    Public Sub Cizelge3RptHazirlik()
        Dim BaslangicAySayisi, BitisAySayisi, Toplam As Integer
        If YogusmaVarMi Then
            YogusmaBaslangicAyi = BaslangicAyiDondur()
            YogusmaBitisAyi = YogusmaBitisAyiGetir()
            ' A span that starts in Ocak runs on from Aralık, the month before it. Ocak alone is
            ' left at 0, which the three-month table handles itself.
            If YogusmaBaslangicAyi = 0 And YogusmaBitisAyi <> 0 Then YogusmaBaslangicAyi = 12
            ' A span within one calendar year holds its months and the two around them, and
            ' AySayisiDondur is not called.
            If YogusmaBaslangicAyi > YogusmaBitisAyi Then
                ' Span that crosses the year end: for example, start 11 and end 3 give 2 + 5 = 7,
                ' which picks the seven-month table.
                BaslangicAySayisi = AySayisiDondur(YogusmaBaslangicAyi, True)
                BitisAySayisi = AySayisiDondur(YogusmaBitisAyi, False)
                Toplam = BaslangicAySayisi + BitisAySayisi
            Else
                ' For example, start 2 and end 4 give 4 - 2 + 3 = 5.
                Toplam = YogusmaBitisAyi - YogusmaBaslangicAyi + 3
            End If
        Else
            ' Without condensation the months are fixed at 10 and 1. AySayisiDondur would also give 3 +
            ' 3 = 6 for these, which matches the six-month table.
            YogusmaBaslangicAyi = 10
            YogusmaBitisAyi = 1
            Toplam = 6
        End If

        ' Only totals 3 to 12 prepare a table. Any other total prepares none, for example 14 from
        ' start 1 and end 12.
        Select Case Toplam
            Case 3
                Cizelge3RaporuHazirla3Ay()
            Case 4
                Cizelge3RaporuHazirla4Ay()
            Case 5
                Cizelge3RaporuHazirla5Ay()
            Case 6
                Cizelge3RaporuHazirla6Ay()
            Case 7
                Cizelge3RaporuHazirla7Ay()
            Case 8
                Cizelge3RaporuHazirla8Ay()
            Case 9
                Cizelge3RaporuHazirla9Ay()
            Case 10
                Cizelge3RaporuHazirla10Ay()
            Case 11
                Cizelge3RaporuHazirla11Ay()
            Case 12
                Cizelge3RaporuHazirla12Ay()
        End Select
    End Sub

    Public Function AySayisiDondur(ByVal Ay As Integer, ByVal BaslangicMi As Boolean) As Integer
        Try
            If BaslangicMi Then
                ' For a start month this gives 13 - Ay, capped at 11, so Ay 10 gives 3. For an
                ' end month it gives Ay + 2, so Ay 1 gives 3.
                Return IIf(11 - Ay + 2 > 11, 11, 11 - Ay + 2)
            Else
                Return Ay + 2
            End If
        Catch ex As Exception
            Return 2
        End Try
    End Function

    ''' <summary>
    ''' Compares the interior temperature in lblTYic with one element of each month's Td array, at
    ''' index UBound - 1. After DizileriSetEt that index is BilesenSayisi + 1; for example, 3 rows
    ''' give arrays with upper bound 5, and index 4 is read. A month fails when the difference is
    ''' over 3, so 20 against 16.5 fails and 20 against 17 passes.
    ''' </summary>
    Public Function TyiDegerleriniKontrolEt() As String
        Dim Sonuc As String = ""
        ' CDbl parses the label with the current culture, and text it cannot read raises an
        ' exception that this function does not catch.
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananOcak(UBound(TdArrAylikHesaplananOcak) - 1) > 3 Then Sonuc += "Ocak|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananSubat(UBound(TdArrAylikHesaplananSubat) - 1) > 3 Then Sonuc += "Şubat|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananMart(UBound(TdArrAylikHesaplananMart) - 1) > 3 Then Sonuc += "Mart|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananNisan(UBound(TdArrAylikHesaplananNisan) - 1) > 3 Then Sonuc += "Nisan|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananMayis(UBound(TdArrAylikHesaplananMayis) - 1) > 3 Then Sonuc += "Mayıs|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananHaziran(UBound(TdArrAylikHesaplananHaziran) - 1) > 3 Then Sonuc += "Haziran|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananTemmuz(UBound(TdArrAylikHesaplananTemmuz) - 1) > 3 Then Sonuc += "Temmuz|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananAgustos(UBound(TdArrAylikHesaplananAgustos) - 1) > 3 Then Sonuc += "Ağustos|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananEylul(UBound(TdArrAylikHesaplananEylul) - 1) > 3 Then Sonuc += "Eylül|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananEkim(UBound(TdArrAylikHesaplananEkim) - 1) > 3 Then Sonuc += "Ekim|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananKasim(UBound(TdArrAylikHesaplananKasim) - 1) > 3 Then Sonuc += "Kasım|"
        If CDbl(lblTYic.Text) - TdArrAylikHesaplananAralik(UBound(TdArrAylikHesaplananAralik) - 1) > 3 Then Sonuc += "Aralık|"
        ' The trailing "|" is cut. The literal "True" means no month failed, which is what the
        ' caller tests for.
        If Sonuc <> "" Then
            Sonuc = Microsoft.VisualBasic.Left(Sonuc, Len(Sonuc) - 1)
        Else
            Sonuc = "True"
        End If

        Return Sonuc
    End Function

    ''' <summary>
    ''' Walks parent links until it reaches a node without a parent; a root passed in is returned as
    ''' it is.
    ''' </summary>
    Public Function TreeviewDugumGetir(ByVal tnTemp As TreeNode, ByVal Inn As Integer) As TreeNode
        Dim i As Integer = 0
        While Not tnTemp.Parent Is Nothing
            tnTemp = tnTemp.Parent
            i += 1
        End While
        Return tnTemp
    End Function

    ''' <summary>
    ''' Stores the group and table index in the shared fields that TabloyuCiz reads; no range check
    ''' is made here.
    ''' </summary>
    Public Sub VeriIndeksleri(ByVal Yapi As Integer, ByVal KacinciTable As Integer)
        KokIndeks = Yapi
        DugumIndeks = KacinciTable
    End Sub

    ''' <summary>
    ''' ReDim without Preserve discards the old contents, so every Td and Ps month array restarts at
    ''' default values with upper bound NewSize + 1. With NewSize = BilesenSayisi + 1 from
    ''' TabloyuCiz, 3 rows give 6 elements per array.
    ''' </summary>
    Public Sub DizileriSetEt(ByVal NewSize As Integer)
        Dim j As Integer = 0

        ReDim TdArrAylikHesaplananOcak(NewSize + 1), TdArrAylikHesaplananSubat(NewSize + 1), TdArrAylikHesaplananMart(NewSize + 1)
        ReDim TdArrAylikHesaplananNisan(NewSize + 1), TdArrAylikHesaplananMayis(NewSize + 1), TdArrAylikHesaplananHaziran(NewSize + 1)
        ReDim TdArrAylikHesaplananTemmuz(NewSize + 1), TdArrAylikHesaplananAgustos(NewSize + 1), TdArrAylikHesaplananEylul(NewSize + 1)
        ReDim TdArrAylikHesaplananEkim(NewSize + 1), TdArrAylikHesaplananKasim(NewSize + 1), TdArrAylikHesaplananAralik(NewSize + 1)
        ReDim PsArrAylikHesaplananOcak(NewSize + 1), PsArrAylikHesaplananSubat(NewSize + 1), PsArrAylikHesaplananMart(NewSize + 1)
        ReDim PsArrAylikHesaplananNisan(NewSize + 1), PsArrAylikHesaplananMayis(NewSize + 1), PsArrAylikHesaplananHaziran(NewSize + 1)
        ReDim PsArrAylikHesaplananTemmuz(NewSize + 1), PsArrAylikHesaplananAgustos(NewSize + 1), PsArrAylikHesaplananEylul(NewSize + 1)
        ReDim PsArrAylikHesaplananEkim(NewSize + 1), PsArrAylikHesaplananKasim(NewSize + 1), PsArrAylikHesaplananAralik(NewSize + 1)

    End Sub

    ''' <summary>
    ''' Counts the rows of the selected table and resizes the arrays to match. Any exception, such
    ''' as an index out of range from a -1 table index, skips DizileriSetEt and leaves the arrays as
    ''' they were.
    ''' </summary>
    Public Sub TabloyuCiz()
        Try
            If KokIndeks = 0 Then   'DISHVACIK
                BilesenSayisi = dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 1 Then               'duvartopragatemasediyor
                BilesenSayisi = dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 2 Then               'tavandisacik
                BilesenSayisi = dsTavanUzeriAcikY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 3 Then               'catili tavan kullanılan
                BilesenSayisi = dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 4 Then               'catili tavan kullanılmayan
                BilesenSayisi = dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 5 Then              'tabantopragatemasediyor
                BilesenSayisi = dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 6 Then               'DigerGazApartmanindaDiger
                BilesenSayisi = dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows.Count
            ElseIf KokIndeks = 7 Then               'DigerGazApartmanindaAcık gecit
                BilesenSayisi = dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows.Count
            End If
            ' A KokIndeks outside 0 to 7 keeps the earlier BilesenSayisi and still resizes with
            ' it.
            DizileriSetEt(BilesenSayisi + 1)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds column 4 of ArrBilesenler from row indis down to row 0. TEMP stays 0, so a "-" cell
    ''' adds nothing; for example, cells "2", "-", "3" in rows 0 to 2 with indis 2 give 5.
    ''' </summary>
    Public Function SDTDondur(ByVal indis As Integer) As Double
        'Satirda son bulunan eleman ise sicaklik degistirici tabaka sifir olur
        'Net sicaklik degistirici toplamini dondurur
        'Toplam degerini dondurur
        Dim TEMP As Double = 0, TEMP2 As Double = 0
        For i As Integer = indis To 0 Step -1
            If ArrBilesenler(i, 4) = "-" Then
                TEMP2 = TEMP2 + TEMP
            Else
                TEMP2 = TEMP2 + CDbl(ArrBilesenler(i, 4))
            End If
        Next
        Return TEMP2
    End Function

    ''' <summary>
    ''' Same walk as SDTDondur, over column 7. Any cell other than "-" must convert with CDbl, or
    ''' the exception reaches the caller.
    ''' </summary>
    Public Function RTDondur(ByVal index As Integer) As Double
        'Satirda son bulunan eleman ise isi direncini toplar
        'Net isi direnci toplamini dondurur
        'Toplam degerini dondurur
        Dim TEMP As Double = 0, TEMP2 As Double = 0
        For i As Integer = index To 0 Step -1
            If ArrBilesenler(i, 7) = "-" Then
                TEMP2 = TEMP2 + TEMP
            Else
                TEMP2 = TEMP2 + CDbl(ArrBilesenler(i, 7))
            End If
        Next
        Return TEMP2
    End Function


End Class
