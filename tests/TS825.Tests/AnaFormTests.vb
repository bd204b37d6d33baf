Imports System.IO

' AnaForm's jobs: the envelope calculation from the entered values, and a project saved and reopened.
Public Class AnaFormTests

    ' A project as DosyadanOku reads it: a wall open to outside air (10 m², U 1), a wall next to an
    ' unheated space (4 m², U 2), an outer window (2 m², U 3) and a window page left empty, V brüt
    ' 100, nh 0,8 and 1 W/K of heat bridges.
    Private Shared Function ProjeDosyasi() As String
        Dim Satirlar() As String = {"deneme.izo::valtevan", "ProjeBilgileri", "Ali", "3", "Veli", "Mimar", "12", "Kurum", "1", "2", "Mahalle", "Sokak", "P", "A", "Parsel", "Imza", "Ankara", "Cankaya", "0", "Normal", "Formlar",
            "dsDuvarDisHavayaAcik::1", "Duvar1::1", "10", "1", "1", "0::0::1::0,2::1.1 Beton::2::100::?",
            "dsDuvarIsitilmayanIcOrtamaBitisik::1", "Duvar2::1", "4", "2", "1", "0::0::1::0,1::1.1 Beton::2::100::?",
            "Ozguldegerler", "0", "1", "0", "1", "0", "100", "0", "19", "0", CStr(0.8), "0", "0", "0", "Konut",
            "dsPencere::2", "Pencere1::1", "2", "3", "0", "Pencere1", "0", "0", "Dış Pencere1::0",
            "Isikoprusu", "", "", "1"}
        Dim Yol As String = Path.GetTempFileName()
        File.WriteAllText(Yol, String.Join(vbCrLf, Satirlar))
        Return Yol
    End Function

    <Fact>
    Public Sub Hesap_TakesEnteredAreasAndUValues_HalfForUnheatedSide()
        MesajKutulariniKapat()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        Dim Parametreler() As String = Split(frm.ParametreleriGetir(), "|")
        Assert.Equal(16.0, CDbl(Parametreler(0)), 6)
        Assert.Equal(10 + 0.5 * 8 + 6, CDbl(Parametreler(1)), 6)
        Assert.Equal(21.0, frm.HiGetir(), 6)
        Assert.Equal(0.33 * 0.8 * 0.8 * 100, frm.HhGetir(), 6)
    End Sub

    <Fact>
    Public Sub HiYalitimsiz_TakesTheRegionDefaultsAndTheUninsulatedWindowU()
        MesajKutulariniKapat()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        Dim Ud As Double = IK_TNM.TanimFonksiyonlari.VarsayilanUDegeriGetir(IK_TNM.TanimFonksiyonlari.BolgeGetir(2), "Ud")
        Assert.Equal(10 * Ud + 0.5 * 4 * Ud + 2 * 3 + 1, frm.HiYalitimsizGetir(), 6)
        Assert.Equal(10 * Ud + 0.5 * 4 * Ud + 2 * 5 + 1, frm.HiYalitimsizGetirRdb2(5), 6)
    End Sub

    <Fact>
    Public Sub ProjeListesineEkle_AddsAFileOnce()
        Dim frm As New Global.TS825.AnaForm
        Dim Yol As String = Path.GetTempFileName()
        frm.ProjeListesineEkle(Yol)
        frm.ProjeListesineEkle(Yol)
        Assert.Equal(1, IK_TNM.TanimFonksiyonlari.ProjeListesiGetir().Select("fProjeAdi = '" & Yol & "'").Length)
    End Sub

    ' Dosya > Aç and the start on a file that is not a project (another first line, also one without
    ' "::", or no project header after it): after the message the project stays empty, without a
    ' file name or a recent entry.
    <Fact>
    Public Sub ProjeDosyasiniAc_AFileThatIsNotAProjectIsNotOpened()
        Dim t As Timer = MesajKutulariniKapat()
        For Each Icerik As String In {"eski::surum" & vbCrLf & "ProjeBilgileri", "eski surum" & vbCrLf & "ProjeBilgileri", "deneme.izo::valtevan" & vbCrLf & "Formlar"}
            Dim Yol As String = Path.GetTempFileName()
            File.WriteAllText(Yol, Icerik)
            Dim frm As New Global.TS825.AnaForm With {.ProjeTuruNedir = 1}
            frm.ProjeDosyasiniAc(Yol)
            Assert.Equal(New Object() {"IXTENO TS 825", Nothing, 0S}, New Object() {frm.Text, frm.DosyaAdiGetir, frm.ProjeTuruNedir})
            ' Given at the start (OpenFileName), the file leaves the same empty project.
            Dim frm2 As Global.TS825.AnaForm = BaslangicTests.Baslat(Yol)
            Assert.Equal(New Object() {Nothing, 0S}, New Object() {frm2.DosyaAdiGetir, frm2.ProjeTuruNedir})
            Assert.DoesNotContain(Yol, frm2.Text)
            Assert.IsType(Of Global.TS825.Proje)(frm2.ActiveMdiChild)
            frm2.Dispose()
            Assert.Empty(IK_TNM.TanimFonksiyonlari.ProjeListesiGetir().Select("fProjeAdi = '" & Yol & "'"))
        Next
        t.Stop()
    End Sub

    <Fact>
    Public Sub Proje_SavedAndReopened_KeepsItsValues()
        MesajKutulariniKapat()
        Dim frm As Global.TS825.AnaForm = ProjeAc(ProjeDosyasi())
        Dim Kayit1 As String = Path.GetTempFileName()
        frm.DosyayaYaz(Kayit1)
        Dim frm2 As Global.TS825.AnaForm = ProjeAc(Kayit1)
        Dim Kayit2 As String = Path.GetTempFileName()
        frm2.DosyayaYaz(Kayit2)
        Assert.Equal(frm.ParametreleriGetir(), frm2.ParametreleriGetir())
        Assert.Equal(frm.HiGetir(), frm2.HiGetir())
        Assert.Equal(File.ReadAllLines(Kayit1).Skip(1), File.ReadAllLines(Kayit2).Skip(1))
        ' A save that fails (a sun-gain table without rows) releases the file, so it saves again.
        Dim Gunes As DataSet = CType(GetType(Global.TS825.AnaForm).GetField("_SaveFile", Gizli).GetValue(frm2), Global.TS825.SaveProjects.SaveFile).dsGunesIsiKazanci
        Gunes.Tables.Add()
        Assert.ThrowsAny(Of Exception)(Sub() frm2.DosyayaYaz(Kayit2))
        Gunes.Tables.Clear()
        frm2.DosyayaYaz(Kayit2)
    End Sub

    ' Dialogs of the Dosya menu, answered as soon as they are up: a message box is noted and gets
    ' the next of Yanitlar (or is closed); the file dialog saves as KayitYolu, or is cancelled.
    Private ReadOnly Mesajlar As New List(Of String)
    Private ReadOnly Yanitlar As New Queue(Of DialogResult)
    Private KayitYolu As String
    Private Ana As Global.TS825.AnaForm

    Private Sub DiyaloglariYanitla(ByVal sender As Object, ByVal e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not frm.Modal OrElse Not frm.Visible Then Continue For
            If frm.GetType().Name = "MessageBoxForm" Then
                Mesajlar.Add(frm.GetType().GetField("msgbox_text", Gizli).GetValue(frm))
                frm.DialogResult = If(Yanitlar.Count > 0, Yanitlar.Dequeue(), DialogResult.Cancel)
            ElseIf frm.GetType().Name = "DialogForm" AndAlso KayitYolu IsNot Nothing Then
                Dim Diyalog As FileDialog = GetType(Global.TS825.AnaForm).GetProperty("SaveFileDialog1", Gizli).GetValue(Ana)
                CType(GetType(FileDialog).GetField("fileNameComboBox", Gizli).GetValue(Diyalog), ComboBox).Text = KayitYolu
                KayitYolu = Nothing
                CType(GetType(FileDialog).GetField("openSaveButton", Gizli).GetValue(Diyalog), Button).PerformClick()
            ElseIf frm.GetType().Name = "DialogForm" Then
                frm.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ' A save that fails (a sun-gain table without rows) is shown, and the project stays open with
    ' its file; so does a project whose open dialog is cancelled after the save prompt.
    <Fact>
    Public Sub DosyaMenusu_AFailedSaveIsShownAndTheProjectStays()
        MesajKapaticilariniDurdur()
        AddHandler Application.Idle, AddressOf DiyaloglariYanitla
        Try
            Ana = ProjeAc(ProjeDosyasi())
            Dim Yol As String = Path.GetTempFileName()
            Ana.DosyaAdiGetir = Yol
            Ana.ProjeTuruNedir = 1
            CType(GetType(Global.TS825.AnaForm).GetField("_SaveFile", Gizli).GetValue(Ana), Global.TS825.SaveProjects.SaveFile).dsGunesIsiKazanci.Tables.Add()
            Cagir(Ana, "mnKaydet_Click", Nothing, EventArgs.Empty)
            Assert.StartsWith("Dosya kaydedilirken hata oluştu.", Mesajlar.Last())
            Assert.NotEmpty(Ana.MdiChildren)
            Yanitlar.Enqueue(DialogResult.Yes)
            Ana.mnYeniprojeOlusturSub()
            Assert.Equal(New Object() {Yol, 1S}, New Object() {Ana.DosyaAdiGetir, Ana.ProjeTuruNedir})

            Yanitlar.Enqueue(DialogResult.No)
            Ana.mnDosyadanOkuSub()
            Assert.Equal(New Object() {Yol, 1S}, New Object() {Ana.DosyaAdiGetir, Ana.ProjeTuruNedir})

            ' Without a file name, Kaydet and Farklı Kaydet ask for one.
            Ana.ProjeTuruNedir = 0
            Mesajlar.Clear()
            KayitYolu = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".izo")
            Cagir(Ana, "mnKaydet_Click", Nothing, EventArgs.Empty)
            Assert.StartsWith("Dosya kaydedilirken hata oluştu.", Mesajlar.Single())
            ' Asked for on the way out, it keeps the program open.
            Dim Kapanis As New ComponentModel.CancelEventArgs()
            Yanitlar.Enqueue(DialogResult.Yes)
            KayitYolu = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".izo")
            Cagir(Ana, "AnaForm_Closing", Nothing, Kapanis)
            Assert.True(Kapanis.Cancel)
            Mesajlar.Clear()
            KayitYolu = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".izo")
            Ana.mnFarkliKaydetSub()
            Assert.StartsWith("Dosya kaydedilirken hata oluştu.", Mesajlar.Single())
        Finally
            RemoveHandler Application.Idle, AddressOf DiyaloglariYanitla
        End Try
    End Sub

End Class
