' Turns the results of a two-interface condensation check into report text on the form, and prints
' the form as a picture. SonucDegerleriYaz fills lbl1 to lbl8 from members held elsewhere in the
' class: p_TicValue, ToplamYogusmaMiktari, YogusmaAylari, TumSuBuharlastimi, p_UserData1 and
' p_UserData2. Printing runs SayfayiBastir, then PrintFormYapisi, then GetFormImage, and then
' PrintDocument1.Print. GetFormImage stores the captured window in the formImage field, and the
' PrintPage handler draws that field.
Partial Public Class SonucCizelgesiCift
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region "Değişkenler ve Tanımlar"
#End Region

#Region "Ayar ve İşlemler"

#Region "Sonuç Değerleri"

    ''' <summary>
    ''' Each failed criterion sets aOnay to False, so lbl8 is only positive when no branch failed.
    ''' Labels that the code does not reach keep their previous text.
    ''' </summary>
    Private Sub SonucDegerleriYaz()

        ' aOnay starts True and only ever moves to False, so the order of the checks below does
        ' not change the final verdict.
        Dim aOnay As Boolean = True

        ' p_TicValue is compared as a string, so only the exact text "True" counts as passing. Any
        ' other value, including "true", takes the failing branch.
        If p_TicValue = "True" Then
            lbl1.Text = Tic1
        Else
            lbl1.Text = Tic2
            aOnay = False
        End If

        ' Zero combined condensation takes a short path. Only lbl1, lbl2 and lbl3 are written,
        ' with the verdict in lbl3 instead of lbl8.
        If ToplamYogusmaMiktari(1) + ToplamYogusmaMiktari(2) = 0 Then
            lbl2.Text = "* Yapı bileşeninde yoğuşma meydana gelmemiştir."

            ' On this path the verdict rests only on the p_TicValue result.
            If aOnay Then
                lbl3.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağladığından, standarta uygundur."
            Else
                lbl3.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağlamadığından, standarta uygun değildir."
            End If
            ' Returning here skips the evaporation and material checks, so lbl4 to lbl8 are not
            ' touched.
            Exit Sub
        End If

        Dim aSelectedMateryal2 As String
        Dim aSelectedMateryal1 As String

        ' The limit is strictly greater than 1 kg/m². An interface with exactly 1 falls into the
        ' Else text and does not fail.
        If ToplamYogusmaMiktari(1) > 1 Then
            aOnay = False
            lbl2.Text = "* Arayüzey 1'de " & YogusmaAylari(1) & " Aylarında " & FormatAyarla(ToplamYogusmaMiktari(1)) & _
                " kg/m² yoğuşma gerçekleşmiştir. Ancak bu miktar 1 kg/m² olan sınır değerden daha büyük olduğu için kabul edilebilir sınırlar içerisinde değildir."
        Else
            lbl2.Text = "* Arayüzey 1'de " & YogusmaAylari(1) & " Aylarında " & FormatAyarla(ToplamYogusmaMiktari(1)) & _
                " kg/m² yoğuşma gerçekleşmiştir. Ancak bu miktar 1 kg/m² olan sınır değerden daha küçük olduğu için kabul edilebilir sınırlar içerisinde kalmıştır."
        End If

        If ToplamYogusmaMiktari(2) > 1 Then
            aOnay = False
            lbl3.Text = "* Arayüzey 2'de " & YogusmaAylari(2) & " Aylarında " & FormatAyarla(ToplamYogusmaMiktari(2)) & _
                " kg/m² yoğuşma gerçekleşmiştir. Ancak bu miktar 1 kg/m² olan sınır değerden daha büyük olduğu için kabul edilebilir sınırlar içerisinde değildir."
        Else
            lbl3.Text = "* Arayüzey 2'de " & YogusmaAylari(2) & " Aylarında " & FormatAyarla(ToplamYogusmaMiktari(2)) & _
                " kg/m² yoğuşma gerçekleşmiştir. Ancak bu miktar 1 kg/m² olan sınır değerden daha küçük olduğu için kabul edilebilir sınırlar içerisinde kalmıştır."
        End If

        '' ARAYÜZEY1: YAZ AYLARINDA SUYUN TAMAMI BUHARLAŞMAMASI DURUMU
        If TumSuBuharlastimi(1) Then
            ' TumSuBuharlastimi(1) is taken as the result of whether condensed water dries out
            ' over summer. A False result fails the element.
            lbl4.Text = "* Arayüz 1'de yoğuşan suyun tamamı yaz aylarında buharlaşmıştır."
        Else
            ' Water that does not dry out fails the element even when the amount is under every
            ' limit.
            aOnay = False
            lbl4.Text = "* Arayüz 1'de yoğuşan su yaz ayları içerisinde tamamen buharlaşmamıştır."
        End If

        '' ARAYÜZEY2: YAZ AYLARINDA SUYUN TAMAMI BUHARLAŞMAMASI DURUMU
        If TumSuBuharlastimi(2) Then
            lbl5.Text = "* Arayüz 2'de yoğuşan suyun tamamı yaz aylarında buharlaşmıştır."
        Else
            aOnay = False
            lbl5.Text = "* Arayüz 2'de yoğuşan su yaz ayları içerisinde tamamen buharlaşmamıştır."
        End If

        ' p_UserData1 is a "|"-separated string. Field 0 is a material code from "1" to "4", and
        ' for codes "1" and "2" field 1 holds the limit in kg/m². Any other code leaves lbl6
        ' unchanged and adds no failure.
        aSelectedMateryal1 = (p_UserData1.Split("|"))(0)
        If aSelectedMateryal1 = "1" Then

            ' This compares a number with a string taken from the split. VB converts the string to
            ' a number for the comparison, so field 1 must parse as a number or the comparison
            ' throws. For example, an amount of 0.6 against a field 1 of "0.4" fails.
            If ToplamYogusmaMiktari(1) > (p_UserData1.Split("|"))(1) Then
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 5'nden (" & _
                    (p_UserData1.Split("|"))(1) & " kg/m²) daha fazla olduğu için standarta uygun değildir."

                aOnay = False
            Else
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 5'nden (" & _
                    (p_UserData1.Split("|"))(1) & " kg/m²) daha fazla olmamaktadır."
            End If
        ElseIf aSelectedMateryal1 = "2" Then

            If ToplamYogusmaMiktari(1) > (p_UserData1.Split("|"))(1) Then
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 3'nden (" & _
                    (p_UserData1.Split("|"))(1) & " kg/m²) daha fazla olduğu için standarta uygun değildir."

                aOnay = False
            Else
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 3'nden (" & _
                    (p_UserData1.Split("|"))(1) & " kg/m²) daha fazla olmamaktadır."
            End If
        ElseIf aSelectedMateryal1 = "3" Then

            ' Code "3" ignores field 1 and uses a fixed 0.5 kg/m². For example, 0.8 is greater
            ' than 0.5, so lbl6 reports non-conformance and aOnay becomes False. With 0.5 exactly,
            ' the check passes.
            If ToplamYogusmaMiktari(1) > 0.5 Then
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) 0.5 kg/m²'den daha fazla olduğu için standarta uygun değildir."

                aOnay = False
            Else
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) 0.5 kg/m²'den daha fazla olmamaktadır."
            End If
        ElseIf aSelectedMateryal1 = "4" Then
            ' Code "4" uses a fixed 1 kg/m², which is the same threshold as the general interface
            ' check above.
            If ToplamYogusmaMiktari(1) > 1 Then

                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) 1 kg/m²'den daha fazla olduğu için standarta uygun değildir."

                aOnay = False
            Else
                lbl6.Text = "* Arayüz 1'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(1)) _
                    & " kg/m²) 1 kg/m²'den daha fazla olmamaktadır."
            End If
        End If

        '' MATERYAL-2 KONTROLLERİ
        aSelectedMateryal2 = (p_UserData2.Split("|"))(0)

        ' Interface 2 repeats the interface 1 material rules, using p_UserData2 and writing to
        ' lbl7.
        If aSelectedMateryal2 = "1" Then

            If ToplamYogusmaMiktari(2) > (p_UserData2.Split("|"))(1) Then
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 5'nden (" & _
                    (p_UserData2.Split("|"))(1) & " kg/m²) daha fazla olduğu için standarta uygun değildir."

                aOnay = False
            Else
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 5'nden (" & _
                    (p_UserData2.Split("|"))(1) & " kg/m²) daha fazla olmamaktadır."
            End If
        ElseIf aSelectedMateryal2 = "2" Then
            If ToplamYogusmaMiktari(2) > (p_UserData2.Split("|"))(1) Then
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 3'nden (" & _
                    (p_UserData2.Split("|"))(1) & " kg/m²) daha fazla olduğu için standarta uygun değildir."

                aOnay = False
            Else
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) işlenmiş ahşap ürünü malzemesinin % 3'nden (" & _
                    (p_UserData2.Split("|"))(1) & " kg/m²) daha fazla olmamaktadır."
            End If
        ElseIf aSelectedMateryal2 = "3" Then

            If ToplamYogusmaMiktari(2) > 0.5 Then
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) 0.5 kg/m²'den daha fazla olduğu için standarta uygun değildir."
                aOnay = False
            Else
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) 0.5 kg/m²'den daha fazla olmamaktadır."
            End If
        ElseIf aSelectedMateryal2 = "4" Then
            If ToplamYogusmaMiktari(2) > 1 Then
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) 1 kg/m²'den daha fazla olduğu için standarta uygun değildir."
                aOnay = False
            Else
                lbl7.Text = "* Arayüz 2'de yoğuşan suyun kütlesi (" & FormatAyarla(ToplamYogusmaMiktari(2)) _
                    & " kg/m²) 1 kg/m²'den daha fazla olmamaktadır."
            End If
        End If

        ' lbl8 gathers every check in this method: the p_TicValue result, both 1 kg/m² limits,
        ' both evaporation results and both material limits.
        If aOnay Then
            lbl8.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağladığından, standarta uygundur."
        Else
            lbl8.Text = "* Yoğuşma tahkiki yapılan yapı elemanı standartta belirtilen tüm kriterleri sağlamadığından, standarta uygun değildir."
        End If
    End Sub

#End Region

#Region "Sayfayı Yazdır"

    ''' <summary>
    ''' Any printing error is caught and passed on to the caller, so a failed print can be reported.
    ''' </summary>
    Sub SayfayiBastir()

        Try

            Me.PrintFormYapisi()
        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its original stack trace.
            Throw

        End Try
    End Sub

    ''' <summary>
    ''' The image must be captured before Print is called, because the PrintPage handler draws
    ''' whatever formImage holds at that moment.
    ''' </summary>
    Sub PrintFormYapisi()

        ' Capturing at this point snapshots the window exactly as it is on screen, including the
        ' label texts written by SonucDegerleriYaz.
        Me.GetFormImage()
        ' Print raises PrintDocument1.PrintPage, which is handled by PrintDocument1_PrintPage
        ' below.
        Me.PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Copies the whole window, title bar and borders included, into formImage. It works through
    ''' raw device contexts, because the form's client-area Graphics cannot draw the frame by
    ''' itself.
    ''' </summary>
    Private Sub GetFormImage()
        ' Make a Graphics object for the form.
        Dim form_graphics As Graphics = Me.CreateGraphics

        ' Make the bitmap.
        Dim form_size As Size = Me.Size
        ' The earlier bitmap is disposed before it is replaced, so repeated prints do not pile up
        ' undisposed images.
        If Me.formImage IsNot Nothing Then Me.formImage.Dispose()
        ' The bitmap is the full outer window size, not the client size, so there is room for the
        ' frame.
        Me.formImage = New Bitmap(form_size.Width, form_size.Height, form_graphics)

        ' Make a Graphics object for the result Bitmap.
        Dim bm_graphics As Graphics = Graphics.FromImage(Me.formImage)

        ' Get the form's Graphics object's device context.
        Dim form_dc As IntPtr = form_graphics.GetHdc

        ' Get the Bitmap's Graphics object's device context.
        Dim bm_dc As IntPtr = bm_graphics.GetHdc

        'Get title bar and side widths
        Dim width_diff As Integer = Me.Width - Me.ClientRectangle.Width
        Dim height_diff As Integer = Me.Height - Me.ClientRectangle.Height
        ' Integer division splits the horizontal frame evenly. For example, Width 816 and client
        ' width 800 give width_diff 16 and border_width 8.
        Dim border_width As Integer = width_diff \ 2
        ' The remaining vertical frame is the title bar plus the top border. For example, Height
        ' 639 and client height 600 give height_diff 39 and top_edge 31. The copy then starts at
        ' (-8, -31) relative to the client origin.
        Dim top_edge As Integer = height_diff - border_width

        ' Copy from the form to the Bitmap.
        Call BitBlt(bm_dc, 0, 0, Me.ClientRectangle.Width + width_diff, Me.ClientRectangle.Height + height_diff, form_dc, -border_width, -top_edge, 13369376)

        ' Release the device contexts.
        form_graphics.ReleaseHdc(form_dc)
        ' Both device contexts are released before the Graphics objects are disposed. GetHdc locks
        ' a Graphics object until ReleaseHdc is called on it.
        bm_graphics.ReleaseHdc(bm_dc)
        bm_graphics.Dispose()
        form_graphics.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the stored window image as one page, offset 100 units from the page's top-left corner.
    ''' No further pages are requested.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Print the picture.
        e.Graphics.DrawImage(Me.formImage, 100, 100)
    End Sub

#End Region

#End Region

End Class
