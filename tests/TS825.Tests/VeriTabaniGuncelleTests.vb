Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports IK_TNM
Imports TS825

' Database update (Veri Tabanı Güncelle): a .use file made from the program's own database with
' sqlite3 and changed, merged into the program's database.
Public Class VeriTabaniGuncelleTests

    Private Shared ReadOnly VeriTabani As String = TanimFonksiyonlari.AppPath() & "DB/solrarex.use"

    ' A copy of the program's database (built from solrarex.sql) with the given SQL run on it.
    Private Shared Function GuncelDosyasi(ByVal Sql As String) As String
        Dim Yol As String = Path.GetTempFileName()
        File.Copy(VeriTabani, Yol, True)
        Dim Komut As New ProcessStartInfo("sqlite3", """" & Yol & """ """ & Sql & """") With {.UseShellExecute = False}
        Process.Start(Komut).WaitForExit()
        Return Yol
    End Function

    ' The form as btnDosyaBul leaves it for the chosen file; then Güncelle is pressed.
    Private Shared Function Guncelle(ByVal Yol As String) As String
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Using frm As New VeriTabaniGuncelle
            frm.Show()
            GetType(VeriTabaniGuncelle).GetField("DosyaYolu", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(frm, Yol)
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.Controls.Find("btnGuncelle", True)(0), New Object() {EventArgs.Empty})
            Return frm.Controls.Find("lblSonucYazisi", True)(0).Text
        End Using
    End Function

    <Fact>
    Public Sub Guncelle_WritesChangedAndNewRowsIntoTheProgramsDatabase()
        Dim Yedek As String = Path.GetTempFileName()
        File.Copy(VeriTabani, Yedek, True)
        Try
            Dim Yol As String = GuncelDosyasi("UPDATE BolgeUDegeri SET Ud = 0.55 WHERE BolgeID = 3; INSERT INTO Iller VALUES (99, 'Deneme'); UPDATE Malzemeler SET Iletkenlik = '0.031' WHERE Kod = '8.1'; INSERT INTO Malzemeler VALUES (999, 1, 1, 'Deneme sıvası', '1500', '0.7', '15', '1.9', 5);")
            ' A local row with an empty BaglantiIliskisi is updated, not added a second time.
            TanimFonksiyonlari.KayitEkle("UPDATE AVQParametreleri SET BaglantiIliskisi = '' WHERE ID = 1")
            Dim Satir As Double = TanimFonksiyonlari.ScalarDondur("SELECT COUNT(*) FROM AVQParametreleri")
            Assert.Equal("Güncellme işlemi tamamlandı. Formu kapatabilirsiniz.", Guncelle(Yol))
            Assert.Equal(Satir, TanimFonksiyonlari.ScalarDondur("SELECT COUNT(*) FROM AVQParametreleri"))
            ' The region's U read under the program's culture (0,55) is written back as the number.
            Assert.Equal(0.55, TanimFonksiyonlari.VarsayilanUDegeriGetir(3, "Ud"), 6)
            Assert.Single(TanimFonksiyonlari.IlleriGetir().Select("IlID = 99 AND Il = 'Deneme'"))
            Assert.Equal("0.031", TanimFonksiyonlari.ScalarDondurTxt(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT Iletkenlik FROM Malzemeler WHERE Kod = '8.1'"))
            Assert.False(File.Exists(TanimFonksiyonlari.AppPath() & "DB/backup.use"))
            ' The material page's list (groups with their unit weight left empty by the update)
            ' shows every group, and the first group the new material.
            Dim Malzemeler As DataTable = TanimFonksiyonlari.MalzemeListesi()
            Dim Liste As New ListView
            MalzemeFonksiyonlari.MalzemeDoldur(MalzemeFonksiyonlari.KodIDGetir(Malzemeler), Liste, 0, 0, Malzemeler)
            Assert.Equal(Malzemeler.Select("KokID = 0").Length, Liste.Items.Count)
            MalzemeFonksiyonlari.MalzemeDoldur(MalzemeFonksiyonlari.KodIDGetir(Malzemeler), Liste, 1, 1, Malzemeler)
            Assert.Contains(Liste.Items.Cast(Of ListViewItem)(), Function(x) x.Text.Trim() = "1.9   Deneme sıvası")
        Finally
            File.Copy(Yedek, VeriTabani, True)
        End Try
    End Sub

    <Fact>
    Public Sub Guncelle_ARowThatCannotBeWritten_RestoresTheDatabaseAsItWas()
        Dim Yedek As String = Path.GetTempFileName()
        File.Copy(VeriTabani, Yedek, True)
        ' The message of the failed row is closed once it is up.
        Dim t As Windows.Forms.Timer = MesajKutulariniKapat()
        Try
            ' Iller is merged before YogusmaSinirlari, whose last row has no Ti.
            Dim Yol As String = GuncelDosyasi("INSERT INTO Iller VALUES (99, 'Deneme'); UPDATE YogusmaSinirlari SET Ti = NULL WHERE ID = (SELECT MAX(ID) FROM YogusmaSinirlari);")
            Assert.NotEqual("Güncellme işlemi tamamlandı. Formu kapatabilirsiniz.", Guncelle(Yol))
            Assert.Empty(TanimFonksiyonlari.IlleriGetir().Select("IlID = 99"))
            Assert.False(File.Exists(TanimFonksiyonlari.AppPath() & "DB/backup.use"))
        Finally
            t.Stop()
            File.Copy(Yedek, VeriTabani, True)
        End Try
    End Sub

End Class
