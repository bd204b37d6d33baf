' Shows one wall element's condensation check as a 12-month table and writes the verdict lines,
' then prints the form as a screenshot. The caller fills p_YogusmaSuKutlesi, p_TicValue and
' p_UserData before the form loads. On Load, the label arrays are built first, then the table is
' filled and shaded, then the verdict texts are written. ToplamYogusmaMiktari, TumSuBuharlastimi
' and YogusmaAylari all read column 3 of the same array. Printing copies the window into
' formImage, and the PrintPage handler draws that bitmap on the page.
Imports System.Runtime.InteropServices 'DLL kütüphanelerini kullanabilmek için gerekli kütüphane
Public Class SonucCizelgesiTek
    Inherits System.Windows.Forms.Form

    Dim PrintForm As Windows.Forms.PrintDialog
    Dim formImage As Bitmap

    ''' <summary>
    ''' The five label arrays map month index 0 to 11 onto the table's five columns, so the rest of
    ''' the code can loop over them instead of naming 60 labels.
    ''' </summary>
    Dim ArrAy(11) As Label 'Ayların atılacağı label arrayi
    Dim ArrT(11) As Label 'Sıcaklıkların atılacağı label arrayi
    Dim ArrN(11) As Label 'Nisbi nemlerin atılacağı label arrayi
    Dim ArrMy(11) As Label 'Yoğuşma kütlelerinin atılacağı label arrayi
    Dim ArrMyT(11) As Label 'Kümülatif yoğuşma kütlelerinin atılacağı label arrayi

    Dim Tic1 As String = "* İç Yüzey Sıcaklığı 17 °C'nin üzerinde olduğundan iç yüzeyde küf oluşma riski yoktur."
    Dim Tic2 As String = "* İç Yüzey Sıcaklığı 17 °C'nin altında olduğundan iç yüzeyde küf oluşma riski vardır." & _
                        "Standarta uygun değildir."

    Dim s_UserData As String
    ''' <summary>
    ''' The 12x4 result table has one row per month. Column 0 holds the month name, 1 the
    ''' temperature, 2 the relative humidity and 3 the monthly condensate mass in kg/m² (negative
    ''' means evaporation). The values are stored as strings and converted with CDbl wherever
    ''' arithmetic is done.
    ''' </summary>
    Dim d_SonucDizisi(11, 3) As String
    Dim s_TicValue As String

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Moisture Tic Value-Col0 For Ay-Col1 For T-Col2 For N-Col3 For My
    Public Property p_TicValue() As String
        Get
            Return s_TicValue
        End Get
        Set(ByVal Value As String)
            s_TicValue = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter replaces the whole table, so the array passed in must be at least 12x4. It has to
    ''' be assigned before Load, because DataAktar reads it then.
    ''' </summary>
    Public Property p_YogusmaSuKutlesi() As Array
        Get
            Return d_SonucDizisi
        End Get
        Set(ByVal value As Array)
            d_SonucDizisi = value
        End Set
    End Property

    ''' <summary>
    ''' The user data is read as "type|limit". The type selects the rule in SonucDegerleriYaz, and
    ''' for types 1 and 2 the second part is the allowed mass in kg/m².
    ''' </summary>
    Public Property p_UserData() As String
        Get
            Return (s_UserData)
        End Get
        Set(ByVal Value As String)
            s_UserData = Value
        End Set
    End Property

    Private Sub SonucCizelgesiTek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LabelAktar must run first, because DataAktar and the shading index the label arrays it
        ' fills.
        LabelAktar()
        DataAktar()
        SonucDegerleriYaz()
    End Sub

    ''' <summary>
    ''' Shortens a number's text instead of rounding it, keeping 7 characters for negatives (sign
    ''' included) and 6 otherwise. For example, 0.123456789 becomes "0.1234" and -0.123456 becomes
    ''' "-0.1234". Non-negative texts containing "E" are kept whole so the exponent is not cut off.
    ''' </summary>
    Private Function FormatAyarla(ByVal value As Double) As String 'Formatlama yapılıyor
        If value < 0 Then
            If (CStr(value).Length > 6) Then
                Return CStr(value).Substring(0, 7)
            Else
                Return CStr(value)
            End If
        Else
            If (CStr(value).Length > 5) AndAlso Not CStr(value).Contains("E") Then
                Return CStr(value).Substring(0, 6)
            Else
                Return CStr(value)
            End If
        End If
    End Function

    Private Sub DataAktar() 'Oluşturulan Table var değerleri Array dizilere atıyoruz
        Dim i As Integer
        For i = 0 To 11 'Sıcaklık ve Nispi nemleri dizilere atıyoruz
            ArrAy(i).Text = p_YogusmaSuKutlesi(i, 0)
            ArrT(i).Text = p_YogusmaSuKutlesi(i, 1)
            ArrN(i).Text = p_YogusmaSuKutlesi(i, 2)
            ArrMy(i).Text = FormatAyarla(p_YogusmaSuKutlesi(i, 3))
        Next
        Dim j As Integer
        For j = 0 To 11
            If j = 0 Then
                ArrMyT(j).Text = ArrMy(j).Text
            Else
                ' The running total adds the raw monthly mass to the previous label's already
                ' shortened text, so any truncation carries forward. For monthly values 0.3 and
                ' 0.2, month 1 shows 0.5.
                ArrMyT(j).Text = FormatAyarla((CDbl(ArrMyT(j - 1).Text) + CDbl(p_YogusmaSuKutlesi(j, 3))))
            End If
        Next

        Dim negativeFlag As Boolean = False
        Dim negativePoint As Integer

        ' Finds the first month whose running total drops below zero, meaning the stored
        ' condensate has fully evaporated. For monthly values 0.3, 0.2 and -0.6, the totals are
        ' 0.3, 0.5 and -0.1, so negativePoint is 2.
        For k As Integer = 0 To 11
            If CDbl(ArrMyT(k).Text) < 0 Then
                negativePoint = k
                negativeFlag = True
                Exit For
            End If
        Next

        If negativeFlag Then
            ' Every month after the first negative total is shown as "0", since there is no
            ' accumulated water left to carry. In the example above, months 3 to 11 read "0".
            For m As Integer = negativePoint + 1 To 11
                ArrMyT(m).Text = "0"
            Next
        End If

        ' Months with positive condensation are shaded in the first four columns. Evaporation
        ' months stay white.
        For i = 0 To 11 'Yoğuşma olan aylar işaretleniyor
            If CDbl(p_YogusmaSuKutlesi(i, 3)) > 0 Then
                ArrAy(i).BackColor = Color.LightGray
                ArrT(i).BackColor = Color.LightGray
                ArrN(i).BackColor = Color.LightGray
                ArrMy(i).BackColor = Color.LightGray
            End If
        Next

        ' The cumulative column is shaded up to and including the month where it first went
        ' negative, or fully when it never goes negative.
        If negativeFlag Then
            For n As Integer = 0 To negativePoint
                ArrMyT(n).BackColor = Color.LightGray
            Next
        Else
            For n As Integer = 0 To 11
                ArrMyT(n).BackColor = Color.LightGray
            Next
        End If

    End Sub

    Private Sub SonucDegerleriYaz() 'Sonuçlar bu bölümde atılıyor
        ' This flag collects the overall pass or fail result. Any failed criterion below sets it
        ' to False, and the final line (lbl3 or lbl5) reports it.
        Dim TamamıBuharlastimi As Boolean = True
        ' p_TicValue is compared as the text "True", so the caller has to set exactly that string
        ' for the no-mould message.
        If p_TicValue = "True" Then
            Me.lbl1.Text = Tic1
        Else
            Me.lbl1.Text = Tic2
            TamamıBuharlastimi = False
        End If

        ' With zero total condensation, only the surface-temperature result decides the verdict.
        ' In that case lbl4 and lbl5 are not written.
        If ToplamYogusmaMiktari() = 0 Then 'Yoğuşma meydana gelmemişse
            lbl2.Text = "* Yapı bileşeninde yoğuşma meydana gelmemiştir."
            If TamamıBuharlastimi Then
                Me.lbl3.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağladığından, standarta uygundur."
            Else
                Me.lbl3.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağlamadığından, standarta uygun değildir."
            End If
        Else 'Meydana geldiyse
            ' A total above 1 kg/m² fails the general limit, but the remaining checks still run so
            ' every message is filled.
            If ToplamYogusmaMiktari() > 1 Then
                TamamıBuharlastimi = False
                lbl2.Text = "* " & YogusmaAylari() & " Aylarında " & FormatAyarla(ToplamYogusmaMiktari) & " kg/m² yoğuşma gerçekleşmiştir. Ancak bu miktar 1 kg/m² olan sınır değerden daha büyük olduğu için kabul edilebilir sınırlar içerisinde değildir."
            Else
                lbl2.Text = "* " & YogusmaAylari() & " Aylarında " & FormatAyarla(ToplamYogusmaMiktari) & " kg/m² yoğuşma gerçekleşmiştir. Ancak bu miktar 1 kg/m² olan sınır değerden daha küçük olduğu için kabul edilebilir sınırlar içerisinde kalmıştır."
            End If

            If TumSuBuharlastimi() = True Then 'Tamamı buharlaştıysa
                lbl3.Text = "* Yoğuşan suyun tamamı yaz aylarında buharlaşmıştır."
            Else
                TamamıBuharlastimi = False
                lbl3.Text = "* Yoğuşan su yaz ayları içerisinde tamamen buharlaşmamıştır."
            End If

            ' s_dataArr(0) picks the rule. Types 1 and 2 compare against the user-given limit in
            ' s_dataArr(1); type 3 uses a fixed 0.5 kg/m² and type 4 a fixed 1 kg/m². Any other
            ' type leaves lbl4 unchanged. For example, with "1|0.8" and a total of 0.9, the check
            ' fails.
            Dim s_dataArr() As String = p_UserData.Split("|")
            Select Case s_dataArr(0)
                Case 1
                    If ToplamYogusmaMiktari() > s_dataArr(1) Then
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 5'nden (" & p_UserData.Split("|")(1) & " kg/m²) daha fazla olduğu için standarta uygun değildir."
                        TamamıBuharlastimi = False
                    Else
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 5'nden (" & p_UserData.Split("|")(1) & " kg/m²) daha fazla olmamaktadır."
                    End If
                Case 2
                    If ToplamYogusmaMiktari() > s_dataArr(1) Then
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 3'nden (" & p_UserData.Split("|")(1) & " kg/m²) daha fazla olduğu için standarta uygun değildir."
                        TamamıBuharlastimi = False
                    Else
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 3'nden (" & p_UserData.Split("|")(1) & " kg/m²) daha fazla olmamaktadır."
                    End If
                Case 3
                    If ToplamYogusmaMiktari() > 0.5 Then
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) 0.5 kg/m²'den daha fazla olduğu için standarta uygun değildir."
                        TamamıBuharlastimi = False
                    Else
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) 0.5 kg/m²'den daha fazla olmamaktadır."
                    End If
                Case 4
                    If ToplamYogusmaMiktari() > 1 Then
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) 1 kg/m²'den daha fazla olduğu için standarta uygun değildir."
                        TamamıBuharlastimi = False
                    Else
                        lbl4.Text = "* Yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari) & " kg/m²) 1 kg/m²'den daha fazla olmamaktadır."
                    End If
            End Select
            If TamamıBuharlastimi Then
                Me.lbl5.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağladığından, standarta uygundur."
            Else
                Me.lbl5.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağlamadığından, standarta uygun değildir."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joins the names of the months with positive condensation, separated by commas, then drops
    ''' the trailing comma. It is only called when ToplamYogusmaMiktari is above zero, so at least
    ''' one month is present and the string is never empty at the trim.
    ''' </summary>
    Private Function YogusmaAylari() As String 'Yoğuşma olan aylar alınıyor
        Dim s_yogAylar As String = ""
        For i As Integer = 0 To 11
            If CDbl(p_YogusmaSuKutlesi(i, 3)) > 0 Then
                s_yogAylar = s_yogAylar + p_YogusmaSuKutlesi(i, 0) + ","
            End If
        Next
        s_yogAylar = s_yogAylar.Substring(0, s_yogAylar.Length - 1)
        Return s_yogAylar
    End Function

    ''' <summary>
    ''' Adds all twelve monthly masses, negatives included, and returns True only when the net
    ''' result is zero or less, meaning evaporation has cancelled the condensation. For example, 0.3
    ''' + 0.2 - 0.6 = -0.1 gives True.
    ''' </summary>
    Private Function TumSuBuharlastimi() As Boolean 'Kümülatif su buharlaşmışmı 1.sınır değer
        Dim d_toplamKutle As Double = 0
        Dim b_fl As Boolean = True
        For i As Integer = 0 To 11
            d_toplamKutle += CDbl(p_YogusmaSuKutlesi(i, 3))
        Next
        If d_toplamKutle > 0 Then b_fl = False
        Return b_fl
    End Function

    ''' <summary>
    ''' Unlike TumSuBuharlastimi, this sums only the positive months, so evaporation does not reduce
    ''' the reported condensate. For 0.3, 0.2 and -0.6, it returns 0.5.
    ''' </summary>
    Private Function ToplamYogusmaMiktari() As Double 'yoğuşma miktarı
        Dim d_toplamKutle As Double = 0
        For i As Integer = 0 To 11
            If p_YogusmaSuKutlesi(i, 3) > 0 Then
                d_toplamKutle += CDbl(p_YogusmaSuKutlesi(i, 3))
            End If
        Next
        Return d_toplamKutle
    End Function

    Private Sub LabelAktar() 'Bu Labeller bir arraye alınıyor
        ArrAy(0) = lblAy1
        ArrAy(1) = lblAy2
        ArrAy(2) = lblAy3
        ArrAy(3) = lblAy4
        ArrAy(4) = lblAy5
        ArrAy(5) = lblAy6
        ArrAy(6) = lblAy7
        ArrAy(7) = lblAy8
        ArrAy(8) = lblAy9
        ArrAy(9) = lblAy10
        ArrAy(10) = lblAy11
        ArrAy(11) = lblAy12

        ArrT(0) = lblT1
        ArrT(1) = lblT2
        ArrT(2) = lblT3
        ArrT(3) = lblT4
        ArrT(4) = lblT5
        ArrT(5) = lblT6
        ArrT(6) = lblT7
        ArrT(7) = lblT8
        ArrT(8) = lblT9
        ArrT(9) = lblT10
        ArrT(10) = lblT11
        ArrT(11) = lblT12

        ArrN(0) = lblN1
        ArrN(1) = lblN2
        ArrN(2) = lblN3
        ArrN(3) = lblN4
        ArrN(4) = lblN5
        ArrN(5) = lblN6
        ArrN(6) = lblN7
        ArrN(7) = lblN8
        ArrN(8) = lblN9
        ArrN(9) = lblN10
        ArrN(10) = lblN11
        ArrN(11) = lblN12

        ArrMy(0) = lblmy1
        ArrMy(1) = lblmy2
        ArrMy(2) = lblmy3
        ArrMy(3) = lblmy4
        ArrMy(4) = lblmy5
        ArrMy(5) = lblmy6
        ArrMy(6) = lblmy7
        ArrMy(7) = lblmy8
        ArrMy(8) = lblmy9
        ArrMy(9) = lblmy10
        ArrMy(10) = lblmy11
        ArrMy(11) = lblmy12

        ArrMyT(0) = lblmyT1
        ArrMyT(1) = lblmyT2
        ArrMyT(2) = lblmyT3
        ArrMyT(3) = lblmyT4
        ArrMyT(4) = lblmyT5
        ArrMyT(5) = lblmyT6
        ArrMyT(6) = lblmyT7
        ArrMyT(7) = lblmyT8
        ArrMyT(8) = lblmyT9
        ArrMyT(9) = lblmyT10
        ArrMyT(10) = lblmyT11
        ArrMyT(11) = lblmyT12
    End Sub

    Private Sub btnYazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYazdir.Click 'Yazıcıya gönder yapıldı
        ' The button and the window frame are hidden so they do not appear in the captured image.
        ' Both are restored after the Try block, whether printing succeeded or not.
        btnYazdir.Visible = False 'Yazdır butonu kaybolsun
        Me.FormBorderStyle = FormBorderStyle.None 'Border style yok edildi

        Try
            SayfayiBastir() 'fonksiyon çağırılıyor
        Catch ex As Exception
            MessageBox.Show("Yazdırma işlemi sırasında hata oluştu.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        btnYazdir.Visible = True 'Yazdırma butonu geri geliyor
        Me.FormBorderStyle = FormBorderStyle.FixedDialog 'Pencere kenarlığı geri getiriliyor (hata olsa da bu yapılır)
    End Sub

    Public Sub SayfayiBastir() 'yazdırma fonksiyonudur
        ' Any failure is passed up unchanged to the caller, which in the button handler shows the
        ' error box.
        Try
            PrintFormYapisi() 'Fonksiyon çağırılıp çalıştırılıyor
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Sub PrintFormYapisi() 'işte asıl burada yazdırma kodları işleniyor
        ' The form must be captured before Print, because the PrintPage handler draws whatever
        ' formImage holds at that moment.
        GetFormImage()
        PrintDocument1.Print()
    End Sub

    Private Sub GetFormImage() 'Burada da formun görüntüsü alınıyor ve resmetiriliyor
        Dim g As Graphics = Me.CreateGraphics
        ' The previous capture is disposed before it is replaced, so repeated prints do not keep
        ' old bitmaps alive.
        If formImage IsNot Nothing Then formImage.Dispose()
        formImage = New Bitmap(Me.Size.Width, Me.Size.Height, g)
        Dim mg As Graphics = Graphics.FromImage(formImage)
        Dim dc1, dc2 As IntPtr
        dc1 = g.GetHdc
        dc2 = mg.GetHdc()
        Dim var_top As Integer
        Dim var_left As Integer
        Dim veri_top As Integer
        Dim veri_left As Integer
        ' var_left and var_top are the total frame widths around the client area. veri_left is one
        ' side border. veri_top is the title bar plus top border, taking the bottom border to
        ' equal the side border. With the border removed before printing, all of these are zero.
        var_left = Me.Width - Me.ClientRectangle.Width
        var_top = Me.Height - Me.ClientRectangle.Height
        veri_left = var_left \ 2
        veri_top = var_top - veri_left
        ' Negative source offsets start the copy above and to the left of the client origin, so
        ' the frame area is included when a border exists.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + var_left, Me.ClientRectangle.Height + var_top, dc1, -veri_left, -veri_top, 13369376)
        ' Both device contexts are released before their Graphics objects are disposed, and before
        ' the bitmap is used in PrintPage.
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        mg.Dispose()
        g.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage 'Oluşturduğumuz Resim Print Document'tan çağırılarak sayfaya yerleştiriliyor.
        ' Draws the captured bitmap once, at an offset of 100 page units from the left and top. No
        ' further pages are requested.
        e.Graphics.DrawImage(formImage, 100, 100)
    End Sub
End Class
