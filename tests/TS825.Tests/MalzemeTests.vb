Imports System.Globalization
Imports System.Threading
Imports TS825

' Walls, roofs and floors (pages 2-10): the Malzeme form that AnaForm's page methods open.
Public Class MalzemeTests
    Implements IDisposable

    ' Dialogs are answered as soon as they are up (at the first idle moment of their loop): message
    ' boxes are closed; the component-list dialog saves under KayitAdi; the rib slab dialog gets
    ' L1 0,4, L2 0,1, area 80 and the layers d/λ: before 0,02/0,51, block 0,25/0,5 and rib
    ' 0,25/2,5, after 0,05/2,5.
    Private KayitAdi As String

    Public Sub New()
        AddHandler Application.Idle, AddressOf DiyaloglariYanitla
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.Idle, AddressOf DiyaloglariYanitla
    End Sub

    Private Sub DiyaloglariYanitla(ByVal sender As Object, ByVal e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not frm.Modal OrElse Not frm.Visible Then Continue For
            If TypeOf frm Is Asmolen Then
                Dim a As Asmolen = frm
                If a.dtAdim2.Rows.Count > 0 Then Continue For
                Bul(a, "txtL1").Text = "0,4" : Bul(a, "txtL2").Text = "0,1" : Bul(a, "txtAlan").Text = "80"
                a.dtAdim1.Rows.Add(0.02, "1.3 Alçı sıva", 0.51, 10)
                a.dtAdim2.Rows.Add(0.25, "10.1 Asmolen blok", 0.5, 5)
                a.dtAdim2.Rows.Add(0.25, "5.1.1 Betonarme", 2.5, 80)
                a.dtAdim3.Rows.Add(0.05, "5.1.1 Betonarme", 2.5, 80)
                Cagir(a, "btnTamam_Click", Nothing, EventArgs.Empty)
            ElseIf TypeOf frm Is Save Then
                If KayitAdi Is Nothing Then Continue For
                Bul(frm, "txtKayitAdi").Text = KayitAdi
                KayitAdi = Nothing
                Cagir(frm, "btnKaydet_Click", Nothing, EventArgs.Empty)
            Else
                frm.Close()
            End If
        Next
    End Sub

    ' A new project's AnaForm; its page methods open the Malzeme form, whose Load runs here.
    Private Function SayfaAc(ByVal Sayfa As String, ByVal Dugum As Integer) As Malzeme
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Dim ana As New AnaForm
        ana.YeniProjeyeHazirlikYap()
        CallByName(ana, Sayfa, CallType.Method, Dugum)
        Dim frm As Malzeme = ana.MdiChildren.Last()
        Cagir(frm, "OnLoad", EventArgs.Empty)
        Return frm
    End Function

    Private Shared Sub CiftTikla(ByVal frm As Malzeme, ByVal Kod As String)
        Dim lw As ListView = Bul(frm, "lwMalzemeler")
        ' Mono's list keeps a selection only once its window exists.
        lw.CreateControl()
        Dim Pencere As IntPtr = lw.Handle
        Dim Oge As ListViewItem = lw.Items.Cast(Of ListViewItem)().First(Function(x) x.Text.Trim().StartsWith(Kod & " "))
        Oge.Selected = True
        Cagir(lw, "OnDoubleClick", EventArgs.Empty)
        Oge.Selected = False
    End Sub

    <Fact>
    Public Sub Duvar_LayersFromTheListGiveTheUValue_ComparedWithTheRegionLimit()
        Dim frm As Malzeme = SayfaAc("Duvar_1_2", 1)
        Dim Sinir As Double = IK_TNM.TanimFonksiyonlari.VarsayilanUDegeriGetir(IK_TNM.TanimFonksiyonlari.BolgeGetir(frm.IlceID), "Ud")
        Assert.Equal(Sinir, CDbl(Bul(frm, "lblU11").Text), 2)
        ' Each picture of the wall gets its own colour, so the one shown tells pass (1) from fail (0).
        Dim Resimler As ImageList = GetType(Malzeme).GetProperty("imgList", Gizli).GetValue(frm)
        Resimler.Images.Clear()
        For i As Integer = 0 To 29
            Dim b As New Bitmap(4, 4)
            Graphics.FromImage(b).Clear(Color.FromArgb(255, i * 8 + 4, 0, 0))
            Resimler.Images.Add(b)
        Next

        ' Group 1 opens, then plaster 1.1 (λ 0,87) and 1.3 (λ 0,51) become the layers.
        CiftTikla(frm, "+ 1")
        CiftTikla(frm, "1.1")
        CiftTikla(frm, "1.3")
        Dim Katmanlar As DataTable = frm.dsVeri.Tables(0)
        Assert.Equal(New Object() {2, 0.51, 10L}, New Object() {Katmanlar.Rows.Count, Katmanlar.Rows(1).Item("Lamda(W/mK)"), Katmanlar.Rows(1).Item("µ")})
        Katmanlar.Rows(0).Item("d(m)") = 0.02
        Katmanlar.Rows(1).Item("d(m)") = 0.2
        Bul(frm, "txtAlan").Text = "20"
        Cagir(frm, "btnHesapla_Click", Nothing, EventArgs.Empty)
        ' 1 / (0,13 + 0,02/0,87 + 0,2/0,51 + 0,04)
        Assert.Equal("1,709", Bul(frm, "txtUDegeri").Text)
        ' The area and U value stay with the list, for the calculation and for the next visit.
        Assert.Equal(20.0, frm.dsVeriAU.Tables(0).Rows(0).Item("Alan"))
        Assert.Equal(1.709, frm.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU"), 3)
        Assert.Equal(0, CType(CType(Bul(frm, "imgDuvar"), PictureBox).Image, Bitmap).GetPixel(1, 1).R \ 8)

        Katmanlar.Rows(1).Item("d(m)") = 1.0
        Cagir(frm, "btnHesapla_Click", Nothing, EventArgs.Empty)
        Assert.Equal("0,464", Bul(frm, "txtUDegeri").Text)
        Assert.True(0.464 < Sinir)
        Assert.Equal(1, CType(CType(Bul(frm, "imgDuvar"), PictureBox).Image, Bitmap).GetPixel(1, 1).R \ 8)

        ' A material picked while a layer is selected goes into an empty row, not over the layer.
        Katmanlar.Rows.Add(3)
        CType(Bul(frm, "dgYapiGirdileri"), DataGrid).Select(0)
        CiftTikla(frm, "1.2")
        Assert.Equal({"1.1", "1.2"}, {Split(Katmanlar.Rows(0).Item(2).ToString(), " ")(0), Split(Katmanlar.Rows(2).Item(2).ToString(), " ")(0)})

        ' A row inserted above an empty row moves every row below it down, the empty one too.
        Katmanlar.Rows.Add(4)
        frm.hitRow = 0
        frm.mnItemYeniEkleSub()
        Assert.Equal({"", "1.1", "1.3", "1.2", ""}, Katmanlar.Rows.Cast(Of DataRow)().Select(Function(r) Split(r.Item(2).ToString(), " ")(0)).ToArray())

        ' Leaving the page stores the layers; a material whose λ was cleared is marked as changed.
        Katmanlar.Rows(1).Item("Lamda(W/mK)") = DBNull.Value
        CType(frm.MdiParent, AnaForm).FormGizle()
        Dim Saklanan As SaveProjects.SaveFile = GetType(AnaForm).GetField("_SaveFile", Gizli).GetValue(frm.MdiParent)
        Assert.StartsWith("1.1 (*) ", Saklanan.Malzeme_DuvarDisHavayaAcik.Tables(0).Rows(1).Item(2).ToString())
    End Sub

    ' While a page is maximized, Mono's menu bar shows a copy of the main menu (CloneMenu): the
    ' copy of Satır Ekle adds a row on the open page, as the item itself does.
    <Fact>
    Public Sub DuzenMenusu_TheMenuBarsCopyOfAnItemActsOnTheOpenPage()
        Dim frm As Malzeme = SayfaAc("Duvar_1_2", 1)
        CType(frm.MdiParent, AnaForm).mnSatirEkle.CloneMenu().PerformClick()
        Assert.Equal(1, frm.dsVeri.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub Tavan_PagesOpenWithTheirOwnSets()
        Dim frm As Malzeme = SayfaAc("Tavan_1_5", 2)
        Assert.Equal(Malzeme.GirdiKisimlari.TavanUzeriAcik, frm.YapiKismi)
        Assert.Equal("Tavan1.1", frm.dsVeri.Tables(0).TableName)
        Assert.NotNull(frm.dsVeriASM)

        frm = SayfaAc("Tavan_2_6", 2)
        Assert.NotSame(frm.dsVeriAU, frm.dsVeriASM)
    End Sub

    <Fact>
    Public Sub Asmolen_RibSlabUValueIsKeptWithTheArea()
        Dim frm As Malzeme = SayfaAc("Taban_3_10", 3)
        ' Message-box closers left running by other test classes may close the dialog first.
        For i As Integer = 1 To 5
            If frm.dsVeriASM.Tables.Count = 0 Then Cagir(frm, "AsmolenIslemi", 0)
        Next
        ' Rth 0,5592 over the block, 0,1592 over the rib, weighted 0,8 / 0,2, plus the surface
        ' resistances of the floor.
        Dim Yuzey() As String = Split(Malzeme.YuzeyDirencleriniGetir(Malzeme.GirdiKisimlari.TabanAcikGecitUzeri), "|")
        Dim U As Double = 1 / (0.8 * (0.02 / 0.51 + 0.25 / 0.5 + 0.05 / 2.5) + 0.2 * (0.02 / 0.51 + 0.25 / 2.5 + 0.05 / 2.5) + CDbl(Yuzey(0)) + CDbl(Yuzey(1)))
        Assert.Equal(4, frm.dsVeri.Tables(0).Rows.Count)
        Assert.Equal(80.0, frm.dsVeriAU.Tables(0).Rows(0).Item("Alan"))
        Assert.Equal(U, frm.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU"), 6)
        Assert.Equal("0,4||0,1||80||1", frm.dsVeriASM.Tables("1").Rows(0).Item(0))
    End Sub

    <Fact>
    Public Sub Save_StoresTheLayers_ThenAnEmptyListLoadsThem()
        Dim frm As Malzeme = SayfaAc("Duvar_1_2", 1)
        frm.dsVeri.Tables(0).Rows.Add(1, 0.02, "1.1 Kireç harcı", 0.87, 20)
        frm.dsVeri.Tables(0).Rows.Add(2, 0.25, "2.1 Gazbeton", 0.23, 8)
        Dim Ad As String = "Test " & Guid.NewGuid().ToString("N")
        Dim Kayit As New Save
        Kayit.DtGetir(frm.dsVeri.Tables(0))
        For i As Integer = 1 To 5
            If IK_TNM.TanimFonksiyonlari.BilesenListesiAdKontrol(Ad) > 0 Then Exit For
            KayitAdi = Ad
            Kayit.ShowDialog()
        Next
        frm.dsVeri.Tables(0).Rows.Clear()
        frm.BilesenEkle(Ad)
        IK_TNM.TanimFonksiyonlari.BilesenSil(Ad)
        Assert.Equal(New Object() {2, 0.25, "2.1 Gazbeton", 0.23, 8L}, frm.dsVeri.Tables(0).Rows(1).ItemArray)
    End Sub

    <Fact>
    Public Sub DiziIcindeResimAra_FindsEveryCode()
        Using frm As New Malzeme
            Assert.Equal(5, frm.DiziIcindeResimAra("5.5"))
            Assert.Equal(14, frm.DiziIcindeResimAra("9.2.2"))
            Assert.Equal(100, frm.DiziIcindeResimAra("9.2.3"))
        End Using
        ' The cross-section sheet looks the codes up the same way.
        Using frm As New Cizelge
            frm.ResimleriYukle()
            Assert.Equal(5, frm.DiziIcindeResimAra("5.5"))
            Assert.Equal(14, frm.DiziIcindeResimAra("9.2.2"))
        End Using
    End Sub

    <Fact>
    Public Sub AsmolenUDegeriGetir_LeavesOutEvery10Layer()
        Dim frm As Malzeme = SayfaAc("Taban_3_10", 3)
        ' Two "10." layers before the strips, the block and the rib, two "10." layers and one
        ' other above.
        Dim Katmanlar As DataTable = frm.dsVeri.Tables(0)
        Katmanlar.Rows.Add(1, 0.02, "10.1 Asmolen", 0.5, 5)
        Katmanlar.Rows.Add(2, 0.03, "10.2 Asmolen", 0.5, 5)
        Katmanlar.Rows.Add(3, 0.2, "1.1 Kireç harcı", 0.5, 20)
        Katmanlar.Rows.Add(4, 0.2, "5.1.1 Betonarme", 2.5, 80)
        Katmanlar.Rows.Add(5, 0.01, "10.3 Asmolen", 0.5, 5)
        Katmanlar.Rows.Add(6, 0.01, "10.4 Asmolen", 0.5, 5)
        Katmanlar.Rows.Add(7, 0.02, "1.3 Alçı sıva", 0.51, 10)
        Dim Asm As New DataTable("1")
        Asm.Columns.Add("Li")
        Asm.Columns.Add("BilesenAdi")
        Asm.Rows.Add("0,4||0,1||80||2", "ASMOLEN")
        frm.dsVeriASM.Tables.Add(Asm)
        Dim Yuzey() As String = Split(Malzeme.YuzeyDirencleriniGetir(8), "|")
        Dim Ek As Double = CDbl(Yuzey(0)) + CDbl(Yuzey(1)) + 0.02 / 0.51
        Dim U As Double = 1 / (0.8 * (Ek + 0.2 / 0.5) + 0.2 * (Ek + 0.2 / 2.5))
        Assert.Equal(U, CType(frm.MdiParent, AnaForm).AsmolenUDegeriGetir(0, 0, 1), 6)
    End Sub

    <Fact>
    Public Sub AsmolenYardimiVeDipNotlar_OpenTheirPdfsInTheViewer()
        Dim frm As Malzeme = SayfaAc("Duvar_1_2", 1)
        Dim DipNot As MenuItem = GetType(Malzeme).GetProperty("mnDipNot", Gizli).GetValue(frm)
        Dim Verilenler() As String = YardimTests.GostericiyeVerilenler(2, Sub()
                                                                            Tikla(frm, "PictureBox1")
                                                                            DipNot.PerformClick()
                                                                        End Sub)
        ' The two viewers run side by side, so either may write first.
        Array.Sort(Verilenler)
        Dim Klasor As String = IK_TNM.TanimFonksiyonlari.AppPath()
        Assert.Equal({Klasor & "Help/SolrarexAsm.pdf", Klasor & "TipOfDay/DIPNOTLAR.pdf"}, Verilenler)
    End Sub

End Class
