Imports System.Threading
Imports TS825

' The condensation sheet of a component with two interfaces.
Public Class SonucCizelgesiTests

    ' Interface 1 condenses in January and dries out in July; interface 2 condenses in February
    ' and never dries out.
    <Fact>
    Public Sub Cift_ReadsEachInterfaceFromItsOwnColumn()
        Dim EskiKultur As Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
        Try
            Dim Aylar() As String = {"Ocak", "Şubat", "Mart", "Nisan", "Mayıs", "Haziran", "Temmuz", "Ağustos", "Eylül", "Ekim", "Kasım", "Aralık"}
            Dim Dizi(11, 4) As String
            For i As Integer = 0 To 11
                Dizi(i, 0) = Aylar(i) : Dizi(i, 1) = "10" : Dizi(i, 2) = "60" : Dizi(i, 3) = "0" : Dizi(i, 4) = "0"
            Next
            Dizi(0, 3) = "0,2" : Dizi(6, 3) = "-0,2" : Dizi(1, 4) = "0,3"
            Dim frm As New SonucCizelgesiCift
            frm.p_YogusmaSuKutlesi = Dizi
            frm.p_TicValue = "True"
            frm.p_UserData1 = "0|0"
            frm.p_UserData2 = "0|0"
            frm.Show()
            Assert.Contains("Arayüzey 2'de Şubat Aylarında", frm.lbl3.Text)
            Assert.Contains("Arayüz 1'de yoğuşan suyun tamamı", frm.lbl4.Text)
            Assert.Contains("Arayüz 2'de yoğuşan su yaz ayları içerisinde tamamen buharlaşmamıştır", frm.lbl5.Text)
            Assert.Equal(Drawing.Color.LightGray, frm.lblmyII2.BackColor)
            Assert.NotEqual(Drawing.Color.LightGray, frm.lblmyII1.BackColor)
            frm.Dispose()

            ' No condensation at interface 2 at all: the sheet still opens. A mass so small that its
            ' text is in scientific notation keeps its exponent, also in the running total read back
            ' from that text; the one-point sheet alike.
            Dizi(1, 4) = "0"
            Dizi(0, 3) = "0,0000123456"
            frm = New SonucCizelgesiCift
            frm.p_YogusmaSuKutlesi = Dizi
            frm.p_TicValue = "True"
            frm.p_UserData1 = "0|0"
            frm.p_UserData2 = "0|0"
            frm.Show()
            Assert.Contains("Arayüzey 2'de  Aylarında", frm.lbl3.Text)
            Assert.Equal("1,23456E-05", frm.lblmyT2.Text)
            frm.Dispose()
            Dim Tek As New SonucCizelgesiTek
            Tek.p_YogusmaSuKutlesi = Dizi
            Tek.p_TicValue = "True"
            Tek.p_UserData = "0|0"
            Tek.Show()
            Assert.Equal("1,23456E-05", Tek.lblmyT2.Text)
            Tek.Dispose()
        Finally
            Thread.CurrentThread.CurrentCulture = EskiKultur
        End Try
    End Sub

End Class
