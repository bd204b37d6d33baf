' Builds one report in two forms, a six-month table and a five-month table, using the same steps
' for both. Each method refills a form-level table with one row per surface and, when YogusmaVarMi
' is set, marks the two surfaces found from the point lookups. It then writes month titles into
' the report's formula fields and fills two columns per month with the shortened Td text and the
' Ps value. Month indexes run from YogusmaBaslangicAyi - 1 through 11, then from 0 through
' YogusmaBitisAyi + 1, and the title loops and the data loops use the same order so titles line up
' with columns. A copy of the table is bound to a new report instance, which is shown in
' CryRptCizelge3.
Imports System.Math
Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

#Region "Çizgeler"

#Region "Çizge 3'ü Raporla"

    ''' <summary>
    ''' Rebuilds dtCizelge3RPT6Ay on each call, so repeated calls do not add rows. It reads form
    ''' state (YogusmaVarMi, the start and end months, TiKontrol and the two report messages). It
    ''' writes Kacinci, and when there is no condensation it also overwrites the start and end
    ''' months.
    ''' </summary>
    Public Sub Cizelge3RaporuHazirla6Ay()

        Dim intCounter As Integer = 0
        Dim DSCizelge6Ay As New DSCizelge6Ay
        Dim Yuzey, AyNo, YuzeySay, d, yy As Integer
        Dim Kontrol As Integer
        Dim j As Integer
        Dim RptCizelge6Ay As New RptCizelge6Ay()
        Dim iSDNoIlk, iSDNOIki As Integer
        Dim IlkNoktaX, ikiNoktaX As Double
        ' Only the rows are cleared and the columns stay. Rows are added again in surface order,
        ' so row index equals surface index, which the data loops below rely on.
        dtCizelge3RPT6Ay.Rows.Clear()
        ' The end month is refreshed here, but the start month is used as it already stands on the
        ' form.
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim i As Integer
        Dim ua As Integer
        Dim S As String
        Dim Sutun As Integer
        ' YuzeySay is the highest index, not a count. Every surface loop runs 0 To YuzeySay, so an
        ' array with five entries gives five rows.
        YuzeySay = UBound(TdArrAylikHesaplananOcak)
        IlkNoktaX = IlkNoktayiDondur() 'Sıcaklık düşüren nokta ve yüzey
        ikiNoktaX = IkinciNoktayiDondur()
        ' Both x positions are turned into surface indexes. A row is marked when its index equals
        ' either one, so if both give the same surface only one row is marked.
        iSDNoIlk = SDIndisDegeriDondur(IlkNoktaX)
        iSDNOIki = SDIndisDegeriDondur(ikiNoktaX)

        Kacinci = 1
        Dim YDR As DataRow
        If YogusmaVarMi Then
            For i = 0 To YuzeySay
                YDR = dtCizelge3RPT6Ay.NewRow
                If i = iSDNoIlk Or i = iSDNOIki Then
                    YDR.Item(0) = YuzeyAdiGetir(i, YuzeySay) & " (*)"
                Else
                    YDR.Item(0) = YuzeyAdiGetir(i, YuzeySay)
                End If

                dtCizelge3RPT6Ay.Rows.Add(YDR)
                YDR = Nothing
            Next
        Else
            ' Both arms here write the plain name, so no row gets the marker when there is no
            ' condensation.
            For i = 0 To YuzeySay
                Dim YDR1 As DataRow = dtCizelge3RPT6Ay.NewRow
                If i = iSDNoIlk Or i = iSDNOIki Then
                    YDR1.Item(0) = YuzeyAdiGetir(i, YuzeySay)
                Else
                    YDR1.Item(0) = YuzeyAdiGetir(i, YuzeySay)
                End If

                dtCizelge3RPT6Ay.Rows.Add(YDR1)
                YDR1 = Nothing
            Next
        End If

        'Yogusma
        AyNo = 1
        ' These shared fields stay changed after this method returns. With 11 and 2, the header
        ' and data loops cover indexes 10, 11, 0, 1, 2 and 3.
        If Not YogusmaVarMi Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If

        ' S holds one double-quote character. Wrapping text in it makes a string literal for the
        ' report formula, and S & S is an empty literal.
        S = """"
        If YogusmaVarMi Then
            RptCizelge6Ay.DataDefinition.FormulaFields.Item("Msj").Text = S & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & S
        Else
            RptCizelge6Ay.DataDefinition.FormulaFields.Item("Msj").Text = S & S
        End If

        Kontrol = 1
        ' Kontrol numbers the header slots Ay1 to Ay10 across both loops. It keeps counting past
        ' 10, where nothing is written. With start month 11, index 10 fills Ay1 and index 11 fills
        ' Ay2.
        For yy = YogusmaBaslangicAyi - 1 To 11
            ' If the field is missing or the month name fails, the error is ignored and the slot
            ' counter still advances, so later months keep their places.
            Try
                If Kontrol = 1 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay1").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 2 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay2").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 3 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay3").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 4 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay4").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 5 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay5").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 6 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay6").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 7 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay7").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 8 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay8").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 9 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay9").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 10 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay10").Text = S & AyAdiGetirTR(yy) & S
                End If
            Catch ex As Exception
            End Try
            Kontrol = Kontrol + 1

        Next
        ' Continues the slot count from the loop above. With end month 2, yy runs 0 to 3 and fills
        ' Ay3 to Ay6.
        For yy = 0 To YogusmaBitisAyi + 1
            Try
                If Kontrol = 1 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay1").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 2 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay2").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 3 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay3").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 4 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay4").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 5 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay5").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 6 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay6").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 7 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay7").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 8 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay8").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 9 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay9").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 10 Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item("Ay10").Text = S & AyAdiGetirTR(yy) & S
                End If
            Catch ex As Exception
            End Try
            Kontrol = Kontrol + 1

        Next

        'Gizlenecek
        Kontrol = 1
        ' Each surface starts again at column 1, because column 0 holds the name. Month j takes
        ' columns Sutun and Sutun + 1, so the first month goes to columns 1–2 and the next to 3–4.
        For Yuzey = 0 To YuzeySay
            Sutun = 1
            For j = YogusmaBaslangicAyi - 1 To 11
                Try
                    ' The Td text is cut one character after its first comma. For "12,345" the
                    ' comma is at position 3, so Left keeps 4 characters, giving "12,3". Text with
                    ' no comma is kept whole. A write past the table's last column throws and is
                    ' skipped.
                    dtCizelge3RPT6Ay.Rows(Yuzey).Item(Sutun) = IIf(InStr(TdGetir(j, Yuzey), ",") = 0, TdGetir(j, Yuzey), Strings.Left(TdGetir(j, Yuzey), InStr(TdGetir(j, Yuzey), ",") + 1))
                    dtCizelge3RPT6Ay.Rows(Yuzey).Item(1 + Sutun) = PsGetir(j, Yuzey)
                Catch ex As Exception
                End Try

                Sutun = Sutun + 2
            Next
        Next

        For Yuzey = 0 To YuzeySay
            ' Sutun still holds its value from the last surface's pass, which is 1 + 2 × the number
            ' of months before index 0. For example, with start month 11 the indexes are 10 and
            ' 11, so Sutun = 5, d = 4, and index 0 goes to columns 5 and 6.
            d = Sutun - 1
            ' d moves two columns per month. With start month 11, indexes 0 to 3 land in columns
            ' 5–6, 7–8, 9–10 and 11–12.
            For j = 0 To YogusmaBitisAyi + 1
                Try
                    dtCizelge3RPT6Ay.Rows(Yuzey).Item(d + 1) = IIf(InStr(TdGetir(j, Yuzey), ",") = 0, TdGetir(j, Yuzey), Strings.Left(TdGetir(j, Yuzey), InStr(TdGetir(j, Yuzey), ",") + 1))
                    dtCizelge3RPT6Ay.Rows(Yuzey).Item(2 + d) = PsGetir(j, Yuzey)
                Catch ex As Exception
                End Try
                d = d + 2
            Next
        Next

        ' The message field is found by its formula name. TiKontrol is compared with the text
        ' "True", so any other value picks RPTMesaji2.
        For i = 0 To RptCizelge6Ay.DataDefinition.FormulaFields.Count - 1
            If RptCizelge6Ay.DataDefinition.FormulaFields.Item(i).FormulaName = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item(i).Text = S & RPTMesaji1 & S
                Else
                    RptCizelge6Ay.DataDefinition.FormulaFields.Item(i).Text = S & RPTMesaji2 & S
                End If
            End If
        Next

        ' The report reads Tables(1), so any existing second table is removed first to keep that
        ' index pointing at the copy added next. The copy gives the report its own data, so the
        ' next Rows.Clear does not empty it.
        If DSCizelge6Ay.Tables.Count > 1 Then DSCizelge6Ay.Tables.RemoveAt(1)
        DSCizelge6Ay.Tables.Add(dtCizelge3RPT6Ay.Copy)
        RptCizelge6Ay.SetDataSource(DSCizelge6Ay.Tables(1))
        ' Both methods assign to this same viewer, so the one that ran last is the one shown.
        CryRptCizelge3.ReportSource = RptCizelge6Ay

    End Sub

    ''' <summary>
    ''' Follows the same steps as the six-month version, but fills dtCizelge3RPT5Ay and binds to the
    ''' five-month report types. The month span still comes from the shared start and end months.
    ''' Slots or columns the five-month types lack throw and are silently skipped.
    ''' </summary>
    Public Sub Cizelge3RaporuHazirla5Ay()

        Dim intCounter As Integer = 0
        Dim DSCizelge5Ay As New DSCizelge5Ay
        Dim Yuzey, AyNo, YuzeySay, d, yy As Integer
        Dim Kontrol As Integer
        Dim j As Integer
        Dim RptCizelge5Ay As New RptCizelge5Ay()
        Dim iSDNoIlk, iSDNOIki As Integer
        Dim IlkNoktaX, ikiNoktaX As Double
        dtCizelge3RPT5Ay.Rows.Clear()
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim i As Integer
        Dim ua As Integer
        Dim S As String
        Dim Sutun As Integer
        YuzeySay = UBound(TdArrAylikHesaplananOcak)
        IlkNoktaX = IlkNoktayiDondur() 'Sıcaklık düşüren nokta ve yüzey
        ikiNoktaX = IkinciNoktayiDondur()
        iSDNoIlk = SDIndisDegeriDondur(IlkNoktaX)
        iSDNOIki = SDIndisDegeriDondur(ikiNoktaX)

        ' Kacinci is a shared field set to 1 before YuzeyAdiGetir is called for each row.
        Kacinci = 1
        Dim YDR As DataRow
        If YogusmaVarMi Then
            For i = 0 To YuzeySay
                YDR = dtCizelge3RPT5Ay.NewRow
                If i = iSDNoIlk Or i = iSDNOIki Then
                    YDR.Item(0) = YuzeyAdiGetir(i, YuzeySay) & " (*)"
                Else
                    YDR.Item(0) = YuzeyAdiGetir(i, YuzeySay)
                End If

                dtCizelge3RPT5Ay.Rows.Add(YDR)
                YDR = Nothing
            Next
        Else
            For i = 0 To YuzeySay
                Dim YDR1 As DataRow = dtCizelge3RPT5Ay.NewRow
                If i = iSDNoIlk Or i = iSDNOIki Then
                    YDR1.Item(0) = YuzeyAdiGetir(i, YuzeySay)
                Else
                    YDR1.Item(0) = YuzeyAdiGetir(i, YuzeySay)
                End If

                dtCizelge3RPT5Ay.Rows.Add(YDR1)
                YDR1 = Nothing
            Next
        End If

        'Yogusma
        AyNo = 1
        ' As in the six-month version, this overwrites the shared months used by any later call.
        If Not YogusmaVarMi Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If

        S = """"
        If YogusmaVarMi Then
            RptCizelge5Ay.DataDefinition.FormulaFields.Item("Msj").Text = S & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & S
        Else
            RptCizelge5Ay.DataDefinition.FormulaFields.Item("Msj").Text = S & S
        End If

        Kontrol = 1
        ' Slot numbering and error handling match the six-month loops, so Ay1 always holds the
        ' start month's index.
        For yy = YogusmaBaslangicAyi - 1 To 11
            Try
                If Kontrol = 1 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay1").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 2 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay2").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 3 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay3").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 4 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay4").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 5 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay5").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 6 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay6").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 7 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay7").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 8 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay8").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 9 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay9").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 10 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay10").Text = S & AyAdiGetirTR(yy) & S
                End If
            Catch ex As Exception
            End Try
            Kontrol = Kontrol + 1

        Next
        ' yy goes two indexes past YogusmaBitisAyi, using the same span as the data loop further
        ' down.
        For yy = 0 To YogusmaBitisAyi + 1
            Try
                If Kontrol = 1 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay1").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 2 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay2").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 3 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay3").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 4 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay4").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 5 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay5").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 6 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay6").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 7 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay7").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 8 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay8").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 9 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay9").Text = S & AyAdiGetirTR(yy) & S
                ElseIf Kontrol = 10 Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item("Ay10").Text = S & AyAdiGetirTR(yy) & S
                End If
            Catch ex As Exception
            End Try
            Kontrol = Kontrol + 1

        Next

        'Gizlenecek
        Kontrol = 1
        For Yuzey = 0 To YuzeySay
            Sutun = 1
            For j = YogusmaBaslangicAyi - 1 To 11
                Try
                    ' The same one-digit cut after the comma applies here, and an error on one
                    ' month leaves the other columns of the row as they are.
                    dtCizelge3RPT5Ay.Rows(Yuzey).Item(Sutun) = IIf(InStr(TdGetir(j, Yuzey), ",") = 0, TdGetir(j, Yuzey), Strings.Left(TdGetir(j, Yuzey), InStr(TdGetir(j, Yuzey), ",") + 1))
                    dtCizelge3RPT5Ay.Rows(Yuzey).Item(1 + Sutun) = PsGetir(j, Yuzey)
                Catch ex As Exception
                End Try

                Sutun = Sutun + 2
            Next
        Next

        For Yuzey = 0 To YuzeySay
            ' Sutun depends only on the start month, so it is the same for every surface and each
            ' row starts this second block at the same column.
            d = Sutun - 1
            For j = 0 To YogusmaBitisAyi + 1
                Try
                    dtCizelge3RPT5Ay.Rows(Yuzey).Item(d + 1) = IIf(InStr(TdGetir(j, Yuzey), ",") = 0, TdGetir(j, Yuzey), Strings.Left(TdGetir(j, Yuzey), InStr(TdGetir(j, Yuzey), ",") + 1))
                    dtCizelge3RPT5Ay.Rows(Yuzey).Item(2 + d) = PsGetir(j, Yuzey)
                Catch ex As Exception
                End Try
                d = d + 2
            Next
        Next

        ' Sets only the field named {@Mesaj}. If the report has no such formula, nothing is
        ' changed.
        For i = 0 To RptCizelge5Ay.DataDefinition.FormulaFields.Count - 1
            If RptCizelge5Ay.DataDefinition.FormulaFields.Item(i).FormulaName = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item(i).Text = S & RPTMesaji1 & S
                Else
                    RptCizelge5Ay.DataDefinition.FormulaFields.Item(i).Text = S & RPTMesaji2 & S
                End If
            End If
        Next

        ' The five-month dataset and table follow the same remove-then-add order, so Tables(1) is
        ' the fresh copy.
        If DSCizelge5Ay.Tables.Count > 1 Then DSCizelge5Ay.Tables.RemoveAt(1)
        DSCizelge5Ay.Tables.Add(dtCizelge3RPT5Ay.Copy)
        RptCizelge5Ay.SetDataSource(DSCizelge5Ay.Tables(1))
        ' Replaces whatever report the viewer was showing, including one from the six-month
        ' method.
        CryRptCizelge3.ReportSource = RptCizelge5Ay

    End Sub
#End Region

#End Region

End Class
