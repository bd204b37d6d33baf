' Builds the monthly "Çizelge 3" report in two variants, one per method, and shows it in the
' shared CryRptCizelge3 viewer. Each variant fills its own form-level DataTable. It first adds one
' row per surface index 0..t holding the surface name, then writes month names into the Ay1..Ay10
' formula fields. It then fills each row with column pairs (temperature text and a PsGetir value)
' for month indices YogusmaBaslangicAyi - 1 through 11, followed by 0 through YogusmaBitisAyi + 1.
' Both methods overwrite the form's YogusmaBitisAyi field; when YogusmaVarMi is False they also
' overwrite YogusmaBaslangicAyi, so the changed values stay on the form afterwards.
#Region "Çizelge 3 Raporları"
Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

#Region "8 Aylık Çizelge 3 Raporu"
    ''' <summary>
    ''' Rebuilds dtCizelge3RPT8Ay from scratch on each call and binds a new RptCizelge3 to the
    ''' viewer, so repeated calls do not add extra rows.
    ''' </summary>
    Public Sub Cizelge3RaporuHazirla8Ay()
        Dim i As Integer = 0
        Dim ds As New DSCizelge3
        Dim Y As Integer
        Dim K As Integer
        Dim SD As Integer
        Dim SDI As Integer
        Dim Sut As Integer
        Dim Index As Integer
        Dim IlkNokta As Double
        Dim IkinciNokta As Double
        Dim rpt As New RptCizelge3
        Dim N As Integer
        Dim e As Integer
        Dim f As Integer
        ' Clearing first keeps row position Y equal to the surface index that the later loops use
        ' in Rows(Y); rows left over from an earlier run would shift every write.
        dtCizelge3RPT8Ay.Rows.Clear()
        ' Recomputed here because the no-condensation branch below may have left 2 in this field
        ' after a previous call.
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim m As Integer
        Dim Col As Integer
        Dim n9 As Integer

        ' t is the highest index of the monthly array, so the table gets t + 1 rows; an array with
        ' six elements gives t = 5 and rows 0..5.
        Dim t As Integer = UBound(TdArrAylikHesaplananOcak)

        IlkNokta = IlkNoktayiDondur()
        IkinciNokta = IkinciNoktayiDondur()
        ' SD and SDI are the row indices of the two points. Only these rows get the " (*)" marker,
        ' and if both points map to the same index, only that one row is marked.
        SD = SDIndisDegeriDondur(IlkNokta)
        SDI = SDIndisDegeriDondur(IkinciNokta)
        Kacinci = 1
        If YogusmaVarMi = True Then
            For Y = 0 To t
                Dim row As DataRow = dtCizelge3RPT8Ay.NewRow
                If (Y = SD Or Y = SDI) Then
                    row(0) = YuzeyAdiGetir(Y, t) + " (*)"
                Else
                    row(0) = YuzeyAdiGetir(Y, t)
                End If

                dtCizelge3RPT8Ay.Rows.Add(row)
                row = Nothing
            Next Y
        Else
            ' Both branches here write the plain name, so without condensation no row is marked,
            ' whatever SD and SDI are.
            For Y = 0 To t
                Dim row As DataRow = dtCizelge3RPT8Ay.NewRow
                If (Y = SD Or Y = SDI) Then
                    row(0) = YuzeyAdiGetir(Y, t)
                Else
                    row(0) = YuzeyAdiGetir(Y, t)
                End If

                dtCizelge3RPT8Ay.Rows.Add(row)
                row = Nothing
            Next Y
        End If

        Index = 1

        ' Without condensation the month window is forced to start 11 and end 2. With
        ' condensation, YogusmaBaslangicAyi is used exactly as the form already holds it.
        If Not YogusmaVarMi Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If

        Dim Tirnak As String
        ' A formula field's text is read as a formula expression, so a string value must be
        ' wrapped in Chr(34) double quotes to be taken as a literal.
        Tirnak = Chr(34)
        ' The legend for the " (*)" marker is set only when rows can be marked; otherwise the
        ' field gets an empty quoted literal.
        If YogusmaVarMi = True Then
            rpt.DataDefinition.FormulaFields("Msj").Text = Tirnak & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & Tirnak
        Else
            rpt.DataDefinition.FormulaFields("Msj").Text = Tirnak & "" & Tirnak
        End If

        'YogusmaBaslangicAyi kacinci olusunu bulacak. sonra o kacinci 1. oncesini 1.oncesine yazacak, sonra yıl sonuna kadar 1 artırarak yazacak
        'SONRA YILIN BAŞINDAN PERİYOTUN BİTİŞ AYINA KADAR TEKRARLAYACAK AYRI BİR DÖNGÜ İLE.
        f = 1
        ' f is the header slot and carries across both loops, so the columns run past the year
        ' end. With start 11 and end 2, e = 10 and 11 fill Ay1 and Ay2, then e = 0..3 fill
        ' Ay3..Ay6.
        For e = YogusmaBaslangicAyi - 1 To 11
            ' Any exception while setting a field is swallowed and that header keeps its existing
            ' text; the loop goes on to the next month.
            Try
                If f = 1 Then
                    rpt.DataDefinition.FormulaFields("Ay1").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 2 Then
                    rpt.DataDefinition.FormulaFields("Ay2").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 3 Then
                    rpt.DataDefinition.FormulaFields("Ay3").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 4 Then
                    rpt.DataDefinition.FormulaFields("Ay4").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 5 Then
                    rpt.DataDefinition.FormulaFields("Ay5").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 6 Then
                    rpt.DataDefinition.FormulaFields("Ay6").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 7 Then
                    rpt.DataDefinition.FormulaFields("Ay7").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 8 Then
                    rpt.DataDefinition.FormulaFields("Ay8").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 9 Then
                    rpt.DataDefinition.FormulaFields("Ay9").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 10 Then
                    rpt.DataDefinition.FormulaFields("Ay10").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                End If
            Catch ex As Exception
            End Try
            ' f advances even when the assignment failed, so each month keeps its own slot. Slots
            ' above 10 have no branch, so those months get no header.
            f = f + 1
        Next e

        ' Continues from the slot after the last one used above, starting at month index 0.
        For e = 0 To YogusmaBitisAyi + 1
            Try
                If f = 1 Then
                    rpt.DataDefinition.FormulaFields("Ay1").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 2 Then
                    rpt.DataDefinition.FormulaFields("Ay2").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 3 Then
                    rpt.DataDefinition.FormulaFields("Ay3").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 4 Then
                    rpt.DataDefinition.FormulaFields("Ay4").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 5 Then
                    rpt.DataDefinition.FormulaFields("Ay5").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 6 Then
                    rpt.DataDefinition.FormulaFields("Ay6").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 7 Then
                    rpt.DataDefinition.FormulaFields("Ay7").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 8 Then
                    rpt.DataDefinition.FormulaFields("Ay8").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 9 Then
                    rpt.DataDefinition.FormulaFields("Ay9").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 10 Then
                    rpt.DataDefinition.FormulaFields("Ay10").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                End If
            Catch ex As Exception
            End Try
            f = f + 1
        Next e

        ' VB identifiers are case-insensitive, so n and k here are the locals N and K declared
        ' above.
        n = 1
        For Y = 0 To t
            ' Column 0 holds the surface name, so month data starts at column 1. Each month takes
            ' two columns: Col for the temperature text and Col + 1 for PsGetir.
            Col = 1
            For k = YogusmaBaslangicAyi - 1 To 11
                ' If either write fails, the rest of that month's cells are left unset and the
                ' loop moves on to the next month.
                Try
                    ' A value containing a comma is cut to one digit after it: for "12,345", InStr
                    ' returns 3 and Left(…, 4) gives "12,3". Values without a comma are written
                    ' unchanged. IIf evaluates all of its arguments, so TdGetir runs for every
                    ' branch.
                    dtCizelge3RPT8Ay.Rows(Y)(Col) = IIf(InStr(TdGetir(k, Y), ",") <> 0, Strings.Left(TdGetir(k, Y), InStr(TdGetir(k, Y), ",") + 1), TdGetir(k, Y))
                    dtCizelge3RPT8Ay.Rows(Y)(1 + Col) = PsGetir(k, Y)
                Catch ex8 As Exception

                End Try
                Col = Col + 2
            Next k
        Next Y

        ' Continues the same rows past the year end. It relies on Col as left by the last pass of
        ' the loop above, which is the same for every row because the month count does not depend
        ' on Y.
        For Y = 0 To t
            ' m = Col - 1 makes the first write at m + 1 land on the next free column. With start
            ' 11, the loop above filled columns 1..4 and left Col = 5, so k = 0 goes to columns 5
            ' and 6 and k = 3 goes to columns 11 and 12.
            m = Col - 1
            For k = 0 To (YogusmaBitisAyi + 1)
                Try
                    dtCizelge3RPT8Ay.Rows(Y)(m + 1) = IIf(InStr(TdGetir(k, Y), ",") <> 0, Strings.Left(TdGetir(k, Y), InStr(TdGetir(k, Y), ",") + 1), TdGetir(k, Y))
                    dtCizelge3RPT8Ay.Rows(Y)(2 + m) = PsGetir(k, Y)
                Catch ex As Exception
                End Try
                m = m + 2
            Next k
        Next Y
        #Region "Son Olarak TPE hesaplandıysa Mesaja Eklenmesi İstendi. Doğrulama Yapılıyor"
        ' Finds the message field by its full formula name rather than by position. TiKontrol is
        ' compared as the string "True", so any other value selects RPTMesaji2.
        For Sut = 0 To rpt.DataDefinition.FormulaFields.Count - 1
            If rpt.DataDefinition.FormulaFields(Sut).FormulaName = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    rpt.DataDefinition.FormulaFields(Sut).Text = Tirnak & RPTMesaji1 & Tirnak
                Else
                    rpt.DataDefinition.FormulaFields(Sut).Text = Tirnak & RPTMesaji2 & Tirnak
                End If
            End If

        Next Sut

        #End Region

        ' The report is bound to ds.Tables(1), so any table already at that position is removed
        ' first, letting the added copy take index 1.
        If ds.Tables.Count > 1 Then ds.Tables.RemoveAt(1)
        ' Binding a copy gives the report a snapshot; later changes to dtCizelge3RPT8Ay do not
        ' reach it.
        ds.Tables.Add(dtCizelge3RPT8Ay.Copy)
        rpt.SetDataSource(ds.Tables(1))

        ' Both variants assign to this same viewer, so the report from whichever method ran last
        ' is the one displayed.
        CryRptCizelge3.ReportSource = rpt
    End Sub
#End Region

#Region "9 Aylık Çizelge 3 Raporunun Hazırlanması"
    ''' <summary>
    ''' Follows the same steps as Cizelge3RaporuHazirla8Ay, with the same month window and column
    ''' layout, but it fills dtCizelge3RPT9Ay and binds a copy held in DSCizelge9Ay to an
    ''' RptCizelge9Ay.
    ''' </summary>
    Public Sub Cizelge3RaporuHazirla9Ay()
        Dim i As Integer = 0
        Dim ds As New DSCizelge9Ay
        Dim Y As Integer
        Dim K As Integer
        Dim SD As Integer
        Dim SDI As Integer
        Dim Sut As Integer
        Dim Index As Integer
        Dim IlkNokta As Double
        Dim IkinciNokta As Double
        Dim rpt As New RptCizelge9Ay
        Dim N As Integer
        Dim e As Integer
        Dim f As Integer
        dtCizelge3RPT9Ay.Rows.Clear()
        ' Same reset as in the other variant, since this method may also overwrite the end month
        ' below.
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim m As Integer
        Dim Col As Integer
        Dim n9 As Integer

        Dim t As Integer = UBound(TdArrAylikHesaplananOcak)

        IlkNokta = IlkNoktayiDondur()
        IkinciNokta = IkinciNoktayiDondur()
        SD = SDIndisDegeriDondur(IlkNokta)
        SDI = SDIndisDegeriDondur(IkinciNokta)
        Kacinci = 1
        ' Row setup must finish before the month loops, because those loops index rows by Y and
        ' cannot add them.
        If YogusmaVarMi = True Then
            For Y = 0 To t
                Dim row As DataRow = dtCizelge3RPT9Ay.NewRow
                If (Y = SD Or Y = SDI) Then
                    row(0) = YuzeyAdiGetir(Y, t) + " (*)"
                Else
                    row(0) = YuzeyAdiGetir(Y, t)
                End If

                dtCizelge3RPT9Ay.Rows.Add(row)
                row = Nothing
            Next Y
        Else
            For Y = 0 To t
                Dim row As DataRow = dtCizelge3RPT9Ay.NewRow
                If (Y = SD Or Y = SDI) Then
                    row(0) = YuzeyAdiGetir(Y, t)
                Else
                    row(0) = YuzeyAdiGetir(Y, t)
                End If

                dtCizelge3RPT9Ay.Rows.Add(row)
                row = Nothing
            Next Y
        End If

        Index = 1

        ' These overrides are written to the shared form fields, so they also affect the next call
        ' of either variant when YogusmaVarMi is True again.
        If Not YogusmaVarMi Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If

        Dim Tirnak As String
        Tirnak = Chr(34)
        If YogusmaVarMi = True Then
            rpt.DataDefinition.FormulaFields("Msj").Text = Tirnak & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & Tirnak
        Else
            rpt.DataDefinition.FormulaFields("Msj").Text = Tirnak & "" & Tirnak
        End If

        'YogusmaBaslangicAyi kacinci olusunu bulacak. sonra o kacinci 1. oncesini 1.oncesine yazacak, sonra yıl sonuna kadar 1 artırarak yazacak
        'SONRA YILIN BAŞINDAN PERİYOTUN BİTİŞ AYINA KADAR TEKRARLAYACAK AYRI BİR DÖNGÜ İLE.
        f = 1
        ' Header slots are filled in the same order as the data column pairs below, so the header
        ' in slot f describes columns 2f - 1 and 2f.
        For e = YogusmaBaslangicAyi - 1 To 11
            Try
                If f = 1 Then
                    rpt.DataDefinition.FormulaFields("Ay1").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 2 Then
                    rpt.DataDefinition.FormulaFields("Ay2").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 3 Then
                    rpt.DataDefinition.FormulaFields("Ay3").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 4 Then
                    rpt.DataDefinition.FormulaFields("Ay4").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 5 Then
                    rpt.DataDefinition.FormulaFields("Ay5").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 6 Then
                    rpt.DataDefinition.FormulaFields("Ay6").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 7 Then
                    rpt.DataDefinition.FormulaFields("Ay7").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 8 Then
                    rpt.DataDefinition.FormulaFields("Ay8").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 9 Then
                    rpt.DataDefinition.FormulaFields("Ay9").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 10 Then
                    rpt.DataDefinition.FormulaFields("Ay10").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                End If
            Catch ex As Exception
            End Try
            f = f + 1
        Next e

        For e = 0 To YogusmaBitisAyi + 1
            Try
                If f = 1 Then
                    rpt.DataDefinition.FormulaFields("Ay1").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 2 Then
                    rpt.DataDefinition.FormulaFields("Ay2").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 3 Then
                    rpt.DataDefinition.FormulaFields("Ay3").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 4 Then
                    rpt.DataDefinition.FormulaFields("Ay4").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 5 Then
                    rpt.DataDefinition.FormulaFields("Ay5").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 6 Then
                    rpt.DataDefinition.FormulaFields("Ay6").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 7 Then
                    rpt.DataDefinition.FormulaFields("Ay7").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 8 Then
                    rpt.DataDefinition.FormulaFields("Ay8").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 9 Then
                    rpt.DataDefinition.FormulaFields("Ay9").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                ElseIf f = 10 Then
                    rpt.DataDefinition.FormulaFields("Ay10").Text = Tirnak & AyAdiGetirTR(e) & Tirnak
                End If
            Catch ex As Exception
            End Try
            f = f + 1
        Next e

        n = 1
        For Y = 0 To t
            ' The truncation and two-column layout match the other variant; only the target table
            ' differs.
            Col = 1
            For k = YogusmaBaslangicAyi - 1 To 11
                Try

                    dtCizelge3RPT9Ay.Rows(Y)(Col) = IIf(InStr(TdGetir(k, Y), ",") <> 0, Strings.Left(TdGetir(k, Y), InStr(TdGetir(k, Y), ",") + 1), TdGetir(k, Y))
                    dtCizelge3RPT9Ay.Rows(Y)(1 + Col) = PsGetir(k, Y)
                Catch ex8 As Exception

                End Try
                Col = Col + 2
            Next k
        Next Y

        For Y = 0 To t
            ' Col here is the value left by the previous block for this table; it is not shared
            ' with the other method, since Col is a local.
            m = Col - 1
            For k = 0 To (YogusmaBitisAyi + 1)
                Try
                    dtCizelge3RPT9Ay.Rows(Y)(m + 1) = IIf(InStr(TdGetir(k, Y), ",") <> 0, Strings.Left(TdGetir(k, Y), InStr(TdGetir(k, Y), ",") + 1), TdGetir(k, Y))
                    dtCizelge3RPT9Ay.Rows(Y)(2 + m) = PsGetir(k, Y)
                Catch ex As Exception
                End Try
                m = m + 2
            Next k
        Next Y
#Region "Son Olarak TPE hesaplandıysa Mesaja Eklenmesi İstendi. Doğrulama Yapılıyor"
        ' The message is chosen from TiKontrol each time the report is built, so a change to
        ' TiKontrol shows only after the next rebuild.
        For Sut = 0 To rpt.DataDefinition.FormulaFields.Count - 1
            If rpt.DataDefinition.FormulaFields(Sut).FormulaName = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    rpt.DataDefinition.FormulaFields(Sut).Text = Tirnak & RPTMesaji1 & Tirnak
                Else
                    rpt.DataDefinition.FormulaFields(Sut).Text = Tirnak & RPTMesaji2 & Tirnak
                End If
            End If

        Next Sut

#End Region

        ' The dataset is new on every call, so this check only matters if its definition already
        ' holds more than one table.
        If ds.Tables.Count > 1 Then ds.Tables.RemoveAt(1)
        ds.Tables.Add(dtCizelge3RPT9Ay.Copy)
        rpt.SetDataSource(ds.Tables(1))

        ' Replaces whatever report the viewer was showing, including one set by the 8-month
        ' variant.
        CryRptCizelge3.ReportSource = rpt
    End Sub
#End Region

End Class
#End Region
