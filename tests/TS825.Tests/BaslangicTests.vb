Imports System.IO
Imports System.Threading
Imports TS825

' The program's start (main window, trees, first page) and the project information page.
Public Class BaslangicTests

    ' Starts AnaForm as the program does, with the tip of the day switched off so that no modal
    ' window stays open. A project file given is opened as the command line opens it. Messages are
    ' pumped until the splash thread has shown the window (Opacity 1) and, two seconds on, has read
    ' the setting: that thread waits on this one, and on a slow start it would otherwise outlive
    ' the test run.
    Friend Shared Function Baslat(Optional ByVal Proje As String = "") As AnaForm
        Dim Eski As String = GetSetting("SOLRAREX", "TipOfTheDay", "Deger", "1")
        SaveSetting("SOLRAREX", "TipOfTheDay", "Deger", "0")
        Dim frm As New AnaForm With {.OpenFileName = Proje}
        frm.Show()
        Dim Bitis As Date = Date.Now.AddSeconds(60)
        While frm.Opacity < 1 AndAlso Date.Now < Bitis
            Application.DoEvents()
            Thread.Sleep(100)
        End While
        For i As Integer = 1 To 20
            Application.DoEvents()
            Thread.Sleep(100)
        Next
        SaveSetting("SOLRAREX", "TipOfTheDay", "Deger", Eski)
        Return frm
    End Function

    <Fact>
    Public Sub Baslangic_ShowsMenusTreesHelpAndTheProjectPage()
        Dim frm As AnaForm = Baslat()
        Assert.Equal("&Dosya", frm.Menu.MenuItems(0).Text)
        Assert.Equal(7, frm.trvVeriGirisi.Nodes.Count)
        Assert.Equal(1, frm.trvCizelgeler.Nodes.Count)
        Assert.Equal("Help\TS825.htm", frm.hlpProvider1.HelpNamespace)
        Assert.IsType(Of Proje)(frm.ActiveMdiChild)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Proje_DistrictGivesTheRegionAndIsSavedWithTheProvince()
        Dim frm As AnaForm = Baslat()
        Dim sayfa As Proje = frm.ActiveMdiChild
        sayfa.txtSahibi.Text = "Ayşe"
        sayfa.cmbilID.SelectedIndex = sayfa.cmbilID.FindStringExact("Konya")
        sayfa.cmbilceID.SelectedIndex = 0
        Assert.Equal(CStr(IK_TNM.TanimFonksiyonlari.BolgeGetir(sayfa.cmbilceID.SelectedValue)), sayfa.lblBolge.Text)
        frm.ProjeDataAktar()
        MesajKutulariniKapat()
        Dim Yol As String = Path.GetTempFileName()
        frm.DosyayaYaz(Yol)
        Dim Satirlar() As String = File.ReadAllLines(Yol)
        Assert.Equal("Ayşe", Satirlar(2))
        Assert.Equal(CStr(sayfa.cmbilceID.SelectedValue), Satirlar(9))
        Assert.Equal("Konya", Satirlar(16))
        Assert.Equal(sayfa.cmbilceID.Text, Satirlar(17))
        frm.Dispose()
    End Sub

End Class
