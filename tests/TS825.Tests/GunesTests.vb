Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports TS825

' Solar gains (page 16): the detailed shading factor and the values kept per window.
Public Class GunesTests

    Private Shared Function Bul(ByVal frm As Form, ByVal Ad As String) As Control
        Return frm.Controls.Find(Ad, True)(0)
    End Function

    ' The program runs under tr-TR (AnaForm); each test sets it and gives the thread's back.
    Private Shared Function TurkceKultur() As IDisposable
        Dim Onceki As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Return New KulturGeriAl With {.Kultur = Onceki}
    End Function

    Private Class KulturGeriAl
        Implements IDisposable
        Public Kultur As CultureInfo
        Public Sub Dispose() Implements IDisposable.Dispose
            Thread.CurrentThread.CurrentCulture = Kultur
        End Sub
    End Class

    Private Shared Sub Tikla(ByVal frm As Form, ByVal Ad As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Bul(frm, Ad), New Object() {EventArgs.Empty})
    End Sub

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

End Class
