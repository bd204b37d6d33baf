Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports TS825

' Condensation (page 19): the look-ups the Çizelge 3 reports and the result tables rest on.
Public Class YogusmaTests

    <Fact>
    Public Sub SDIndisDegeriDondur_GivesTheIndexOr1000()
        Using frm As New Yogusma
            ' The test expects the index of the first entry equal to the argument and 1000 when no
            ' entry matches. With {0, 0.2, 1.7, 1.7}, 0.2 gives 1, 1.7 gives 2 rather than the
            ' duplicate at 3, and -1000 matches nothing.
            frm.KumalatifSD = New Double() {0, 0.2, 1.7, 1.7}
            Assert.Equal(1, frm.SDIndisDegeriDondur(0.2))
            Assert.Equal(2, frm.SDIndisDegeriDondur(1.7))
            Assert.Equal(1000, frm.SDIndisDegeriDondur(-1000))
        End Using
    End Sub

    <Fact>
    Public Sub YogusmaBitisAyiGetir_GivesTheLastWinterMonthWithCondensation()
        Using frm As New Yogusma
            ' SatirIndeks is non-public, so it is reached by reflection. It holds one entry per
            ' month, with Ocak at index 0. A nonzero entry marks that month as condensing.
            Dim SatirIndeks As FieldInfo = GetType(Yogusma).GetField("SatirIndeks", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' November to February
            SatirIndeks.SetValue(frm, New Integer() {1, 2, 0, 0, 0, 0, 0, 0, 0, 0, 1, 1})
            ' Indexes are zero-based, so 10 is Kasım. The end month 1 (Şubat) shows the winter run
            ' is read across the turn of the year, not stopped at Aralık.
            Assert.Equal(10, frm.BaslangicAyiDondur())
            Assert.Equal(1, frm.YogusmaBitisAyiGetir())
            SatirIndeks.SetValue(frm, New Integer() {0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 0, 0})
            ' A single condensing month, Ekim at index 9, is both the start and the end of the
            ' run.
            Assert.Equal(9, frm.YogusmaBitisAyiGetir())
            ' New Integer(11) {} is twelve zeros. With no condensing month the method answers with
            ' 100 rather than a month index.
            SatirIndeks.SetValue(frm, New Integer(11) {})
            Assert.Equal(100, frm.YogusmaBitisAyiGetir())
        End Using
    End Sub

    ' The project file keeps one UserValue line per component table.
    <Fact>
    Public Sub SonucIcinTabloOlustur_AddsOneOneRowTablePerComponent()
        ' The first argument picks the result DataSet (0 for the outer-air wall set, 5 for the
        ' ground-floor set) and the second names the table.
        Using frm As New Yogusma
            frm.SonucIcinTabloOlustur(0, "Duvar1")
            ' The repeated call with the same name must leave one table with one row, so the
            ' method does not duplicate an existing table.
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
        ' Layer values are written with decimal commas and results are compared as tr-TR strings
        ' such as "2,393". The culture is switched here and restored in Finally so other tests on
        ' this thread keep theirs.
        Dim Onceki As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            Using frm As New Yogusma
                frm.IlceID = 13
                frm.YogusmaTi = 20
                frm.YogusmaDegerleri = "20|65|2337|1519"
                ' The columns match the layer fields of the project file. Rows run from inside to
                ' outside, and numbers are strings that are parsed under the tr-TR culture.
                Dim dt As New DataTable("Duvar1")
                For Each Kolon As String In New String() {"Kod", "D", "Ad", "Lamda", "Mu"}
                    dt.Columns.Add(Kolon)
                Next
                dt.Rows.Add("1", "0,02", "İç sıva", "0,87", "10")
                dt.Rows.Add("2", "0,08", "Taş yünü", "0,04", "1")
                dt.Rows.Add("3", "0,2", "Beton", "2,5", "100")
                frm.dsDuvarDisHavayaAcikY = New DataSet
                frm.dsDuvarDisHavayaAcikY.Tables.Add(dt)
                ' Every other component DataSet gets an empty DataSet, so the wall table is the
                ' only input to the steps below.
                For Each Ad As String In New String() {"dsDuvarTopragaTemasEdenY", "dsTavanCatiliKullanilanY", "dsTavanCatiliKullanilanASMY", "dsTavanCatiliKullanilmayanY", "dsTavanCatiliKullanilmayanASMY", "dsTavanUzeriAcikY", "dsTavanUzeriAcikASMY", _
                                                    "dsTabanTopragaTemasEdenY", "dsTabanTopragaTemasEdenASMY", "dsTabanIsititilmayanIcOrtamaBitisikY", "dsTabanIsititilmayanIcOrtamaBitisikASMY", "dsTabanAcikGecitUzeriY", "dsTabanAcikGecitUzeriASMY"}
                    GetType(Yogusma).GetField(Ad).SetValue(frm, New DataSet)
                Next
                frm.Show()
                ' These steps run in the order the selection handler uses: data indexes, table
                ' drawing, values, points, condensate mass values and mass, Çizelge 3 preparation,
                ' then report output.
                frm.VeriIndeksleri(0, 0)
                frm.TabloyuCiz()
                frm.DegerleriTabloyaYaz()
                frm.NoktalariDoldur()
                frm.YogusmaSuyuKutlesiDegerleriBul()
                frm.YogusmaSuyuKutlesiHesapla()
                frm.Cizelge3RptHazirlik()
                frm.RaporlariBas()

                ' Find searches nested controls. The viewer is held as Object so its ReportSource
                ' is read late-bound.
                Dim Gosterici1 As Object = frm.Controls.Find("CryRptCizelge1", True)(0)
                Dim Cizelge1 As DataTable = Gosterici1.ReportSource.DataSource
                Assert.Equal(5, Cizelge1.Rows.Count)
                ' The three layers' d/λ values come to about 2.103 (0.023 + 2 + 0.08). The checked
                ' figure is 0.29 above that sum.
                Assert.Equal("2,393", Cizelge1.Rows(4).Item("RT"))
                Dim Gosterici3 As Object = frm.Controls.Find("CryRptCizelge3", True)(0)
                Dim Cizelge3 As Object = Gosterici3.ReportSource
                Assert.Equal("1.Yuzey (*)", Cizelge3.DataSource.Rows(2).Item(0))
                ' The formula field holds a quoted string literal, so the expected text includes
                ' the quote marks. The first month column here is Eylül.
                Assert.Equal("""Eylül""", Cizelge3.DataDefinition.FormulaFields("Ay1").Text)
                Dim Aylik As DataTable = GetType(Yogusma).GetField("dtCizelge4RPT", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
                Assert.Equal("Ocak", Aylik.Rows(0).Item("AyAdi"))
                ' The precision argument 3 rounds both values to three decimals before comparing.
                Assert.Equal(2.009, CDbl(Aylik.Rows(0).Item("Miktar")), 3)
                Assert.True(CDbl(Aylik.Rows(6).Item("Miktar")) < 0)
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = Onceki
        End Try
    End Sub

    ' Page 19 as the user reaches it: the program is started on a project with one wall open to
    ' outside air, by default in a region-4 district (inner plaster, mineral wool, concrete
    ' outside), page 19 opened and the wall chosen in the component tree, which runs the
    ' calculation.
    Private Shared Function DuvarSecili(Optional ByVal Il As String = "7", Optional ByVal Ilce As String = "13", Optional ByVal DisKatman As String = "0::0::3::0,2::Beton::2,5::100::?", Optional ByVal Listeler As String = "dsDuvarDisHavayaAcik::1") As Yogusma
        ' The lines follow the project file layout: a header, then the ProjeBilgileri section with
        ' Il and Ilce in the ninth and tenth places, then Formlar. After that come the list name
        ' with its table count, then each table name with its layer count. Three further lines
        ' follow, then the layers as Kod, D, Ad, Lamda and Mu after two leading fields, and last
        ' the YogusmaParametreleri line.
        Dim Satirlar() As String = {"yogusma.izo::valtevan", "ProjeBilgileri", "Ali", "3", "Veli", "Mimar", "12", "Kurum", Il, Ilce, "Mahalle", "Sokak", "P", "A", "Parsel", "Imza", "Erzurum", "Yakutiye", "0", "Normal", "Formlar",
            Listeler, "Duvar1::3", "10", "0,45", "1",
            "0::0::1::0,02::İç sıva::0,87::10::?", "0::0::2::0,08::Taş yünü::0,04::1::?", DisKatman,
            "YogusmaParametreleri", "2337::65::1519::20"}
        ' Lines are joined with CRLF into a fresh temp file, which is passed to the start-up
        ' helper as the project path.
        Dim Yol As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Yol, String.Join(vbCrLf, Satirlar))
        Dim frm As AnaForm = BaslangicTests.Baslat(Yol)
        MesajKutulariniKapat()
        ' Opening page 19 must add exactly one Yogusma MDI child, otherwise Single throws.
        frm.Yogusma_19()
        Dim frmYogusma As Yogusma = frm.MdiChildren.OfType(Of Yogusma)().Single()
        ' Setting SelectedNode raises AfterSelect on the tree, which runs the calculation for the
        ' first component of the first list.
        frmYogusma.trvYapiBilesenleri.SelectedNode = frmYogusma.trvYapiBilesenleri.Nodes(0).Nodes(0)
        Return frmYogusma
    End Function

    ' The "Yoğuşma Grafikleri" button hands the report every point of the Glaser chart.
    <Fact>
    Public Sub GrafikRaporu_ChartsEveryPoint()
        Dim Onceki As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            Dim frm As Yogusma = DuvarSecili()
            ' OnClick is protected, so it is invoked by reflection. This raises the button's Click
            ' as a press would.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.btnGraphicReport, New Object() {EventArgs.Empty})
            ' Last takes the most recently opened preview, which is the one this click created.
            Dim Onizleme As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Text = "Önizleme")
            ' The chart is found by its type name, so the test needs no compile-time reference to
            ' the chart library.
            Dim Grafik As Object = Onizleme.Controls(0).Controls.Cast(Of Control)().First(Function(c) c.GetType().Name = "ChartControl")
            Dim Noktalar As DataTable = GetType(Yogusma).GetField("dtNoktalar2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
            Dim Rapor As DataTable = Grafik.DataSource
            Onizleme.Close()
            Assert.True(Noktalar.Rows.Count > 0)
            Assert.Equal(Noktalar.Rows.Count, Rapor.Rows.Count)
            For i As Integer = 0 To Noktalar.Rows.Count - 1
                ' Comparing each ItemArray checks that the values match and that the points keep
                ' their order.
                Assert.Equal(Noktalar.Rows(i).ItemArray, Rapor.Rows(i).ItemArray)
            Next
            ' Disposing the main form also disposes its MDI children before the next project is
            ' started.
            frm.MdiParent.Dispose()
            ' The same wall listed after an empty list is the one chosen and charted.
            frm = DuvarSecili(Listeler:="dsDuvarDisHavayaAcik::2" & vbCrLf & "Duvar0::0" & vbCrLf & "10" & vbCrLf & "0,45" & vbCrLf & "1")
            Assert.Equal(1, frm.trvYapiBilesenleri.Nodes(0).Nodes(0).ImageIndex)
            ' The same point count as the single-wall run shows the calculation used the wall with
            ' layers.
            Assert.Equal(Noktalar.Rows.Count, CType(GetType(Yogusma).GetField("dtNoktalar2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), DataTable).Rows.Count)
            frm.MdiParent.Dispose()
        Finally
            Thread.CurrentThread.CurrentCulture = Onceki
        End Try
    End Sub

    ' Çizelge 3 over twelve months (Mayıs to Nisan) has a temperature and a pressure for each month.
    <Fact>
    Public Sub Cizelge3RaporuHazirla12Ay_FillsBothColumnsOfEveryMonth()
        Dim Onceki As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            Dim frm As Yogusma = DuvarSecili()
            ' The wall condenses until Mart; a start in Haziran makes the span twelve months.
            GetType(Yogusma).GetField("YogusmaBaslangicAyi", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(frm, 5)
            ' The method is private and invoked by reflection. It rebuilds the report from the
            ' start month just set, without rerunning the calculation.
            GetType(Yogusma).GetMethod("Cizelge3RaporuHazirla12Ay", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
            Dim Gosterici3 As Object = frm.Controls.Find("CryRptCizelge3", True)(0)
            Dim Cizelge3 As Object = Gosterici3.ReportSource
            ' The columns start one month before the start month. With index 5 (Haziran) as the
            ' start, Ay1 is Mayıs and twelve columns end at Nisan.
            Assert.Equal("""Nisan""", Cizelge3.DataDefinition.FormulaFields("Ay12").Text)
            For Each Satir As DataRow In CType(Cizelge3.DataSource, DataTable).Rows
                ' Column 0 is the row label, and each month fills two columns, so twelve months
                ' give columns 1 to 24. The failure message names the row and column.
                For k As Integer = 1 To 24
                    Assert.False(IsDBNull(Satir(k)), Satir(0) & ", sütun " & k)
                Next
            Next
            frm.MdiParent.Dispose()
        Finally
            Thread.CurrentThread.CurrentCulture = Onceki
        End Try
    End Sub

    ' A wall in Antalya that condenses in Ocak and Şubat only: Çizelge 2 runs from Aralık to Mart.
    <Fact>
    Public Sub Cizelge2_CondensationFromOcak_RunsFromAralikToMart()
        Dim Onceki As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            ' Il and Ilce both become "1", and the outer layer becomes 0,1 thick with Lamda 1 and
            ' Mu 20.
            Dim frm As Yogusma = DuvarSecili("1", "1", "0::0::3::0,1::Dış katman::1::20::?")
            Dim Gosterici3 As Object = frm.Controls.Find("CryRptCizelge3", True)(0)
            Dim Cizelge3 As Object = Gosterici3.ReportSource
            Assert.NotNull(Cizelge3)
            ' Condensing in Ocak and Şubat gives columns from one month before to one month after,
            ' four in all.
            Assert.Equal("""Aralık""", Cizelge3.DataDefinition.FormulaFields("Ay1").Text)
            Assert.Equal("""Mart""", Cizelge3.DataDefinition.FormulaFields("Ay4").Text)
            ' Month k fills columns 2k-1 and 2k, so column 1 is Aralık's first value and column 7
            ' is Mart's first value.
            Assert.Equal("12,3", Cizelge3.DataSource.Rows(0).Item(1))
            Assert.Equal("13,1", Cizelge3.DataSource.Rows(0).Item(7))
            ' Condensation in Şubat and Mart only: Ocak to Nisan. In Ocak to Mart: Aralık to Nisan.
            Dim SatirIndeks As FieldInfo = GetType(Yogusma).GetField("SatirIndeks", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Only the month array changes. Calling Cizelge3RptHazirlik again rebuilds the
            ' headings from it without recalculating.
            SatirIndeks.SetValue(frm, New Integer() {0, 1, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0})
            frm.Cizelge3RptHazirlik()
            Assert.Equal("""Ocak""", Gosterici3.ReportSource.DataDefinition.FormulaFields("Ay1").Text)
            Assert.Equal("""Nisan""", Gosterici3.ReportSource.DataDefinition.FormulaFields("Ay4").Text)
            ' Ocak to Mart widens the span to five columns, Aralık to Nisan, so the last heading
            ' is Ay5.
            SatirIndeks.SetValue(frm, New Integer() {1, 1, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0})
            frm.Cizelge3RptHazirlik()
            Assert.Equal("""Aralık""", Gosterici3.ReportSource.DataDefinition.FormulaFields("Ay1").Text)
            Assert.Equal("""Nisan""", Gosterici3.ReportSource.DataDefinition.FormulaFields("Ay5").Text)
            ' The main form is disposed here so that its windows do not carry over into later
            ' tests.
            frm.MdiParent.Dispose()
        Finally
            Thread.CurrentThread.CurrentCulture = Onceki
        End Try
    End Sub

End Class
