' Builds the condensation table report in a 10-month and a 7-month layout, through two methods
' with the same steps that differ only in the typed dataset, the report class and the form-level
' DataTable they use. Each method adds one row per index of TdArrAylikHesaplananOcak, labelled by
' YuzeyAdiGetir, and marks the rows at the two points from IlkNoktayiDondur and
' IkinciNoktayiDondur when YogusmaVarMi is True. It then writes month text into the report's Ay
' formula fields and a value pair per month into each row. Finally it binds a copy of the table to
' the report and shows it in CryRptCizelge3. Months run from YogusmaBaslangicAyi to the end of the
' year and then wrap to the start, so YogusmaBaslangicAyi and the per-month data must be set
' before either method is called.
Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps must stay in this order: the wrap-around header and column loops continue the counters
    ''' G2 and G3 that the loops before them leave behind.
    ''' </summary>
    Public Sub Cizelge3RaporuHazirla10Ay()
        Dim sayac As Integer
        Dim CizelgeTipi As Integer = 0
        Dim dsrapor10ay As New DSCizelge10Ay
        Dim i, G2, G1, ilk_nokta_indisi, ikinci_nokta_indisi, j As Integer
        Dim ilk_tmin, iki_tmin As Double
        Dim rpt As New RptCizelge10Ay
        ' Rows are appended on every call, so without clearing first a second call would double
        ' the rows.
        dtCizelge3RPT10Ay.Rows.Clear()

        ' YogusmaBitisAyi is rewritten on every call, and again below with a default when
        ' YogusmaVarMi is False.
        YogusmaBitisAyi = YogusmaBitisAyiGetir()         'BU FONKSİYON YOĞUŞMANIN BİTİŞ AYINI GÖSTERİYOR
        Dim G4, gec As Integer
        Dim kr As String
        Dim G3 As Integer
        Dim sag As Integer
        ' sag is the last index, so the table gets sag + 1 rows, and the same i is later passed as
        ' the second argument of TdGetir and PsGetir.
        sag = UBound(TdArrAylikHesaplananOcak)
        ilk_tmin = IlkNoktayiDondur()
        iki_tmin = IkinciNoktayiDondur()
        ' The two point values become row indices so they can be compared with i below.
        ilk_nokta_indisi = SDIndisDegeriDondur(ilk_tmin)
        ikinci_nokta_indisi = SDIndisDegeriDondur(iki_tmin)
        Kacinci = 1

        ' With condensation, column 0 of a row at either point index gets the suffix " (*)", which
        ' matches the footnote set into Msj; otherwise every row gets only the name.
        If YogusmaVarMi = True Then
            For i = 0 To sag
                Dim yeniSatir As DataRow
                yeniSatir = dtCizelge3RPT10Ay.NewRow
                If i = ilk_nokta_indisi Or i = ikinci_nokta_indisi Then
                    yeniSatir(0) = YuzeyAdiGetir(i, sag) & " (*)"
                Else
                    yeniSatir(0) = YuzeyAdiGetir(i, sag)
                End If
                dtCizelge3RPT10Ay.Rows.Add(yeniSatir)
                yeniSatir = Nothing
            Next i
        Else
            For i = 0 To sag
                Dim yeniSatir As DataRow
                yeniSatir = dtCizelge3RPT10Ay.NewRow
                If i = ilk_nokta_indisi Or i = ikinci_nokta_indisi Then
                    yeniSatir(0) = YuzeyAdiGetir(i, sag)
                Else
                    yeniSatir(0) = YuzeyAdiGetir(i, sag)
                End If
                dtCizelge3RPT10Ay.Rows.Add(yeniSatir)
                yeniSatir = Nothing
            Next i
        End If
        G1 = 1
        If YogusmaVarMi = False Then
            ' Without condensation the range defaults to start 11 and end 2, and these shared
            ' fields keep the new values after the call; the header loops then run i = 10, 11 and
            ' then 0 to 3.
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If

        ' kr is a double quote, because Crystal formula text must be a quoted string literal; the
        ' empty case yields two quotes, an empty string.
        kr = ChrW(34)
        If YogusmaVarMi = True Then
            rpt.DataDefinition.FormulaFields.Item("Msj").Text = kr & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & kr
        Else
            rpt.DataDefinition.FormulaFields.Item("Msj").Text = kr & "" & kr
        End If
        ' G2 numbers the header slots Ay1 to Ay10 in display order and keeps counting across both
        ' loops; a slot above 10 matches no branch and is dropped.
        G2 = 1
        ' First part of the range, from the zero-based index of YogusmaBaslangicAyi through 11:
        ' start 11 gives i = 10 and 11, fills Ay1 and Ay2 and leaves G2 at 3.
        For i = YogusmaBaslangicAyi - 1 To 11
            ' Any exception while setting a header is swallowed, so that slot keeps the report's
            ' own text and the loop goes on.
            Try
                If G2 = 1 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay1").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 2 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay2").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 3 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay3").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 4 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay4").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 5 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay5").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 6 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay6").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 7 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay7").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 8 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay8").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 9 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay9").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 10 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay10").Text = kr & AyAdiGetirTR(i) & kr
                End If
            Catch ex As Exception
            End Try

            G2 = G2 + 1
        Next i

        ' Wrap-around part, indices 0 through YogusmaBitisAyi + 1: continuing the example with end
        ' 2, i = 0 to 3 fills Ay3 to Ay6.
        For i = 0 To YogusmaBitisAyi + 1
            Try
                If G2 = 1 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay1").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 2 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay2").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 3 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay3").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 4 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay4").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 5 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay5").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 6 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay6").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 7 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay7").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 8 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay8").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 9 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay9").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 10 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay10").Text = kr & AyAdiGetirTR(i) & kr
                End If
            Catch ex As Exception
            End Try
            G2 = G2 + 1
        Next i

        G4 = 1

        ' Each month gets a pair of columns, G3 and G3 + 1, so the first month lands in columns 1
        ' and 2, the next in 3 and 4.
        For i = 0 To sag
            G3 = 1
            For j = YogusmaBaslangicAyi - 1 To 11
                Try
                    ' When the TdGetir text holds a comma, Left keeps up to one character past it:
                    ' "12,345" has the comma at position 3, so Left(…, 4) gives "12,3". Text
                    ' without a comma is stored unchanged. IIf evaluates all its arguments, so
                    ' TdGetir runs several times per cell.
                    dtCizelge3RPT10Ay.Rows(i)(G3) = IIf(InStr(TdGetir(j, i), ",") <> 0, Strings.Left(TdGetir(j, i), InStr(TdGetir(j, i), ",") + 1), TdGetir(j, i))
                    ' If the first assignment throws, this one is skipped and the pair stays
                    ' partly empty.
                    dtCizelge3RPT10Ay.Rows(i)(1 + G3) = PsGetir(j, i)
                Catch ex As Exception
                End Try
                G3 = G3 + 2
            Next j
        Next i


        ' sayac starts from the G3 left by the last pass above, so the wrap-around months follow
        ' the last pair written. For example, start 11 writes months 10 and 11 into columns 1 to 4
        ' and leaves G3 at 5, so sayac is 4 and month 0 goes into columns 5 and 6.
        For i = 0 To sag
            sayac = G3 - 1
            For j = 0 To YogusmaBitisAyi + 1
                Try
                    dtCizelge3RPT10Ay.Rows(i)(sayac + 1) = IIf(InStr(TdGetir(j, i), ",") <> 0, Strings.Left(TdGetir(j, i), InStr(TdGetir(j, i), ",") + 1), TdGetir(j, i))
                    dtCizelge3RPT10Ay.Rows(i)(2 + sayac) = PsGetir(j, i)
                Catch ex As Exception
                End Try
                sayac = sayac + 2
            Next j
        Next i

        ' The field is found by scanning every formula field and comparing FormulaName, which
        ' carries the braces and @ sign; TiKontrol is a string, so only the exact text "True"
        ' selects RPTMesaji1.
        For i = 0 To rpt.DataDefinition.FormulaFields.Count - 1
            If (rpt.DataDefinition.FormulaFields.Item(i).FormulaName = "{@Mesaj}") Then
                If TiKontrol = "True" Then
                    rpt.DataDefinition.FormulaFields.Item(i).Text = kr & RPTMesaji1 & kr
                Else
                    rpt.DataDefinition.FormulaFields.Item(i).Text = kr & RPTMesaji2 & kr
                End If
            End If
        Next i

        ' The report is bound to index 1, which is where the copy lands when one table is present
        ' before the add.
        If dsrapor10ay.Tables.Count > 1 Then
            dsrapor10ay.Tables.RemoveAt(1)
        End If

        ' Copy gives the report its own snapshot, so the next call's Rows.Clear on the form table
        ' leaves the bound data as it was.
        dsrapor10ay.Tables.Add(dtCizelge3RPT10Ay.Copy)
        rpt.SetDataSource(dsrapor10ay.Tables(1))

        ' The viewer shows the report only if no unguarded step threw before this point.
        CryRptCizelge3.ReportSource = rpt

    End Sub

    ''' <summary>
    ''' Same steps as Cizelge3RaporuHazirla10Ay with DSCizelge7Ay, RptCizelge7Ay and
    ''' dtCizelge3RPT7Ay; header and column placement follow the same month range, so a change to
    ''' the range logic in one method needs the same change here.
    ''' </summary>
    Public Sub Cizelge3RaporuHazirla7Ay()
        Dim sayac As Integer
        Dim CizelgeTipi As Integer = 0
        Dim dsrapor7ay As New DSCizelge7Ay
        Dim i, G2, G1, ilk_nokta_indisi, ikinci_nokta_indisi, j As Integer
        Dim ilk_tmin, iki_tmin As Double
        Dim rpt As New RptCizelge7Ay
        ' Cleared for the same reason as the 10-month table: rows are appended on every call.
        dtCizelge3RPT7Ay.Rows.Clear()

        YogusmaBitisAyi = YogusmaBitisAyiGetir()         'BU FONKSİYON YOĞUŞMANIN BİTİŞ AYINI GÖSTERİYOR
        Dim G4, gec As Integer
        Dim kr As String
        Dim G3 As Integer
        Dim sag As Integer
        sag = UBound(TdArrAylikHesaplananOcak)
        ilk_tmin = IlkNoktayiDondur()
        iki_tmin = IkinciNoktayiDondur()
        ilk_nokta_indisi = SDIndisDegeriDondur(ilk_tmin)
        ikinci_nokta_indisi = SDIndisDegeriDondur(iki_tmin)
        Kacinci = 1

        If YogusmaVarMi = True Then
            For i = 0 To sag
                Dim yeniSatir As DataRow
                yeniSatir = dtCizelge3RPT7Ay.NewRow
                ' Same marking rule as the 10-month method: a " (*)" suffix only when YogusmaVarMi
                ' is True.
                If i = ilk_nokta_indisi Or i = ikinci_nokta_indisi Then
                    yeniSatir(0) = YuzeyAdiGetir(i, sag) & " (*)"
                Else
                    yeniSatir(0) = YuzeyAdiGetir(i, sag)
                End If
                dtCizelge3RPT7Ay.Rows.Add(yeniSatir)
                yeniSatir = Nothing
            Next i
        Else
            For i = 0 To sag
                Dim yeniSatir As DataRow
                yeniSatir = dtCizelge3RPT7Ay.NewRow
                If i = ilk_nokta_indisi Or i = ikinci_nokta_indisi Then
                    yeniSatir(0) = YuzeyAdiGetir(i, sag)
                Else
                    yeniSatir(0) = YuzeyAdiGetir(i, sag)
                End If
                dtCizelge3RPT7Ay.Rows.Add(yeniSatir)
                yeniSatir = Nothing
            Next i
        End If
        G1 = 1
        If YogusmaVarMi = False Then
            ' Same defaults as the 10-month method, again left in the shared fields after the
            ' call.
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If

        kr = ChrW(34)
        If YogusmaVarMi = True Then
            rpt.DataDefinition.FormulaFields.Item("Msj").Text = kr & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & kr
        Else
            rpt.DataDefinition.FormulaFields.Item("Msj").Text = kr & "" & kr
        End If
        G2 = 1
        ' Header slots fill as in the 10-month method; with the default range they reach Ay6, and
        ' an exception on any slot is swallowed.
        For i = YogusmaBaslangicAyi - 1 To 11
            Try
                If G2 = 1 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay1").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 2 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay2").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 3 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay3").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 4 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay4").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 5 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay5").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 6 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay6").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 7 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay7").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 8 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay8").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 9 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay9").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 10 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay10").Text = kr & AyAdiGetirTR(i) & kr
                End If
            Catch ex As Exception
            End Try

            G2 = G2 + 1
        Next i

        ' Continues G2 from the first loop, wrapping to index 0 exactly as in the 10-month method.
        For i = 0 To YogusmaBitisAyi + 1
            Try
                If G2 = 1 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay1").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 2 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay2").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 3 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay3").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 4 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay4").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 5 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay5").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 6 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay6").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 7 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay7").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 8 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay8").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 9 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay9").Text = kr & AyAdiGetirTR(i) & kr
                ElseIf G2 = 10 Then
                    rpt.DataDefinition.FormulaFields.Item("Ay10").Text = kr & AyAdiGetirTR(i) & kr
                End If
            Catch ex As Exception
            End Try
            G2 = G2 + 1
        Next i

        G4 = 1

        For i = 0 To sag
            G3 = 1
            For j = YogusmaBaslangicAyi - 1 To 11
                Try
                    ' Cut to one character past the comma, as traced in the 10-month method.
                    dtCizelge3RPT7Ay.Rows(i)(G3) = IIf(InStr(TdGetir(j, i), ",") <> 0, Strings.Left(TdGetir(j, i), InStr(TdGetir(j, i), ",") + 1), TdGetir(j, i))
                    dtCizelge3RPT7Ay.Rows(i)(1 + G3) = PsGetir(j, i)
                Catch ex As Exception
                End Try
                G3 = G3 + 2
            Next j
        Next i


        ' sayac again picks up right after the last column pair written above.
        For i = 0 To sag
            sayac = G3 - 1
            For j = 0 To YogusmaBitisAyi + 1
                Try
                    dtCizelge3RPT7Ay.Rows(i)(sayac + 1) = IIf(InStr(TdGetir(j, i), ",") <> 0, Strings.Left(TdGetir(j, i), InStr(TdGetir(j, i), ",") + 1), TdGetir(j, i))
                    dtCizelge3RPT7Ay.Rows(i)(2 + sayac) = PsGetir(j, i)
                Catch ex As Exception
                End Try
                sayac = sayac + 2
            Next j
        Next i

        For i = 0 To rpt.DataDefinition.FormulaFields.Count - 1
            If (rpt.DataDefinition.FormulaFields.Item(i).FormulaName = "{@Mesaj}") Then
                ' Only the exact string "True" selects RPTMesaji1.
                If TiKontrol = "True" Then
                    rpt.DataDefinition.FormulaFields.Item(i).Text = kr & RPTMesaji1 & kr
                Else
                    rpt.DataDefinition.FormulaFields.Item(i).Text = kr & RPTMesaji2 & kr
                End If
            End If
        Next i

        If dsrapor7ay.Tables.Count > 1 Then
            dsrapor7ay.Tables.RemoveAt(1)
        End If

        ' The copy is bound through index 1 of the fresh DSCizelge7Ay, on the same assumption as
        ' the 10-month method.
        dsrapor7ay.Tables.Add(dtCizelge3RPT7Ay.Copy)
        rpt.SetDataSource(dsrapor7ay.Tables(1))

        CryRptCizelge3.ReportSource = rpt

    End Sub

End Class
