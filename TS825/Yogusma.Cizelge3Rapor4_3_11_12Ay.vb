' Fills the per-surface monthly table and month headers of one chart report in four column
' layouts, then binds a copy of that table to the form's report viewer CryRptCizelge3. Each
' builder clears its form-level DataTable and adds one row per index 0 to the upper bound of
' TdArrAylikHesaplananOcak's first dimension. When YogusmaVarMi is set, it marks with " (*)" the
' rows whose index matches either point from IlkNoktayiDondur or IkinciNoktayiDondur. It writes
' quoted month names into formula fields Ay1, Ay2 and so on, and puts two values per month into
' paired columns. The month window wraps past index 11 back to 0. When YogusmaVarMi is false the
' builders overwrite the shared YogusmaBaslangicAyi and YogusmaBitisAyi with 11 and 2, so later
' readers of those fields see the fixed window.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class Yogusma
	Inherits System.Windows.Forms.Form
#Region "CIZELGE3 RAPORU"
    ''' <summary>
    ''' Builds the layout with up to ten month header positions. Rows are added first with only
    ''' their name column set; later loops fill the value columns by row index, so the row order
    ''' here must match the surface index order used by TdGetir and PsGetir.
    ''' </summary>
    Sub Cizelge3RaporuHazirla4Ay()
        Dim k As Integer
        Dim SirN, YuzN, Ay1N, f As Integer
        Dim temprow As DataRow
        Dim IlkNkt, IkinciNkt As Double
        Dim IlkSDIndis, IkiSDIndis, Ay2N As Integer

        Dim dsRptCizelge3 As New DSCizelge4Ay
        Dim Cizelge3Rpt As New RptCizelge4Ay
        k = 0
        ' Rows are later addressed as Rows(YuzN), so the table must start empty for row n to hold
        ' surface n.
        dtCizelge3RPT4Ay.Rows.Clear()
        ' The end month is read here before the fixed override further down, so with no flag set
        ' this value is discarded.
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        ' The row count is this upper bound plus one, because the loops run from 0 to YuzeySayisi
        ' inclusive.
        Dim YuzeySayisi As Integer = UBound(TdArrAylikHesaplananOcak, 1)
        IlkNkt = IlkNoktayiDondur()
        IkinciNkt = IkinciNoktayiDondur()
        ' Both point values are turned into row indices here; a row whose index equals either one
        ' gets the " (*)" marker below.
        IlkSDIndis = SDIndisDegeriDondur(IlkNkt)
        IkiSDIndis = SDIndisDegeriDondur(IkinciNkt)
        Kacinci = 1
        If YogusmaVarMi = True Then
            For SirN = 0 To YuzeySayisi
                temprow = dtCizelge3RPT4Ay.NewRow
                ' If both indices are equal, only that one row is marked.
                If SirN = IlkSDIndis Or SirN = IkiSDIndis Then
                    temprow(0) = (YuzeyAdiGetir(SirN, YuzeySayisi)) & " (*)"
                Else
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                End If
                dtCizelge3RPT4Ay.Rows.Add(temprow)
                temprow = Nothing
            Next
        Else
            For SirN = 0 To YuzeySayisi
                temprow = dtCizelge3RPT4Ay.NewRow
                If SirN = IlkSDIndis Or SirN = IkiSDIndis Then
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                Else
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                End If
                dtCizelge3RPT4Ay.Rows.Add(temprow)
                temprow = Nothing
            Next

        End If
        Ay1N = 1
        ' With the fixed values, the window runs from index 10 through 11 and then 0 through 3,
        ' which is six months in all.
        If YogusmaVarMi = False Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If
        'QUOTE
        Dim qte As String = """"
        ' Formula text is parsed as a formula, so literal text is wrapped in double quotes; a pair
        ' of quotes with nothing between gives an empty string.
        If YogusmaVarMi = True Then
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & qte
        Else
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "" & qte
        End If
        ' Ay2N is the header position, and it keeps counting across both month loops so the second
        ' loop continues where the first stopped.
        Ay2N = 1
        ' Example: a start of 11 gives indices 10 and 11 at positions 1 and 2.
        For Ay1N = YogusmaBaslangicAyi - 1 To 11
            Try
                If Ay2N = 1 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay1").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 2 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay2").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 3 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay3").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 4 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay4").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 5 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay5").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 6 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay6").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 7 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay7").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 8 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay8").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 9 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay9").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 10 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay10").Text = qte & AyAdiGetirTR(Ay1N) & qte
                End If
            Catch ex As Exception
            End Try
            ' Ay2N is incremented whether or not the write succeeded, so each month keeps the
            ' position that matches its data columns.
            Ay2N = Ay2N + 1
        Next
        ' Example: an end of 2 gives indices 0 to 3, which take positions 3 to 6 after a two-month
        ' first loop. Positions above 10 match no branch and set nothing.
        For Ay1N = 0 To YogusmaBitisAyi + 1
            Try
                If Ay2N = 1 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay1").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 2 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay2").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 3 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay3").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 4 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay4").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 5 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay5").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 6 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay6").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 7 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay7").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 8 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay8").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 9 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay9").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 10 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay10").Text = qte & AyAdiGetirTR(Ay1N) & qte
                End If
            Catch ex As Exception
            End Try
            Ay2N = Ay2N + 1
        Next
        SirN = 1
        ' Column 0 holds the name, and each month takes two columns after it: k for the TdGetir
        ' text and k + 1 for the PsGetir value.
        For YuzN = 0 To YuzeySayisi
            k = 1
            For Ay1N = YogusmaBaslangicAyi - 1 To 11
                Try
                    ' The text is cut one character past its first comma, so "12,345" (comma at
                    ' position 3) becomes Left(s, 4) = "12,3". Text without a comma is kept whole.
                    ' IIf evaluates both branches, but the Left on a comma-free string is simply
                    ' discarded.
                    dtCizelge3RPT4Ay.Rows(YuzN).Item(k) = IIf(InStr(TdGetir(Ay1N, YuzN), ",") <> 0, Strings.Left(TdGetir(Ay1N, YuzN), InStr(TdGetir(Ay1N, YuzN), ",") + 1), TdGetir(Ay1N, YuzN))
                    dtCizelge3RPT4Ay.Rows(YuzN).Item(1 + k) = PsGetir(Ay1N, YuzN)
                Catch ex As Exception
                End Try
                ' After each surface, k ends at 1 plus twice the number of months in the first
                ' range. For indices 10 and 11, k ends at 5.
                k = k + 2
            Next
        Next
        For YuzN = 0 To YuzeySayisi
            ' The column offset comes from k as left by the last surface of the previous loop.
            ' Every surface leaves the same k, so the second range starts right after the first:
            ' with k = 5, index 0 goes to columns 5 and 6 and index 1 to columns 7 and 8.
            SirN = k - 1
            For Ay1N = 0 To YogusmaBitisAyi + 1
                Try
                    dtCizelge3RPT4Ay.Rows(YuzN).Item(SirN + 1) = IIf(InStr(TdGetir(Ay1N, YuzN), ",") <> 0, Strings.Left(TdGetir(Ay1N, YuzN), InStr(TdGetir(Ay1N, YuzN), ",") + 1), TdGetir(Ay1N, YuzN))
                    dtCizelge3RPT4Ay.Rows(YuzN).Item(2 + SirN) = PsGetir(Ay1N, YuzN)
                Catch ex As Exception
                End Try
                SirN = SirN + 2
            Next
        Next
        ' Formula names are compared in their braced "{@Name}" form, so this loop finds the Mesaj
        ' field by scanning all fields.
        For f = 0 To Cizelge3Rpt.DataDefinition.FormulaFields.Count - 1
            If (Cizelge3Rpt.DataDefinition.FormulaFields(f).FormulaName) = "{@Mesaj}" Then
                ' TiKontrol is compared as text, so only the exact string "True" selects
                ' RPTMesaji1.
                If TiKontrol = "True" Then
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji1 & qte
                Else
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji2 & qte
                End If
            End If
        Next
        ' The typed dataset is new, so this only matters if its constructor already defined more
        ' than one table. The table added next must end up at index 1.
        If dsRptCizelge3.Tables.Count > 1 Then
            dsRptCizelge3.Tables.RemoveAt(1)
        End If
        ' A copy is bound, so clearing the form-level table on the next build leaves the report's
        ' data untouched.
        dsRptCizelge3.Tables.Add(dtCizelge3RPT4Ay.Copy)
        Cizelge3Rpt.SetDataSource(dsRptCizelge3.Tables(1))
        ' Assigning the report to the viewer shows it with the formula texts and data set above.
        CryRptCizelge3.ReportSource = Cizelge3Rpt
    End Sub
    ''' <summary>
    ''' Builds the three-month layout. Its window is chosen only from the start month by the Select
    ''' Case below, and YogusmaBitisAyi does not affect its columns.
    ''' </summary>
    Sub Cizelge3RaporuHazirla3Ay()
        Dim k As Integer
        Dim SirN, YuzN, Ay1N, f As Integer
        Dim temprow As DataRow
        Dim IlkNkt, IkinciNkt As Double
        Dim IlkSDIndis, IkiSDIndis, Ay2N As Integer
        Dim AyB1, AyS1 As Integer
        Dim Cizelge3Rpt As New RptCizelge3Ay
        Dim dsRptCizelge3 As New DSCizelge3Ay

        k = 0
        ' As in the other builders, rows are addressed by index later, so the table must start
        ' empty.
        dtCizelge3RPT3Ay.Rows.Clear()
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim YuzeySayisi As Integer = UBound(TdArrAylikHesaplananOcak, 1)
        IlkNkt = IlkNoktayiDondur()
        IkinciNkt = IkinciNoktayiDondur()
        IlkSDIndis = SDIndisDegeriDondur(IlkNkt)
        IkiSDIndis = SDIndisDegeriDondur(IkinciNkt)
        Kacinci = 1
        If YogusmaVarMi = True Then
            For SirN = 0 To YuzeySayisi
                temprow = dtCizelge3RPT3Ay.NewRow
                If SirN = IlkSDIndis Or SirN = IkiSDIndis Then
                    temprow(0) = (YuzeyAdiGetir(SirN, YuzeySayisi)) & " (*)"
                Else
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                End If
                dtCizelge3RPT3Ay.Rows.Add(temprow)
                temprow = Nothing
            Next
        Else
            For SirN = 0 To YuzeySayisi
                temprow = dtCizelge3RPT3Ay.NewRow
                If SirN = IlkSDIndis Or SirN = IkiSDIndis Then
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                Else
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                End If
                dtCizelge3RPT3Ay.Rows.Add(temprow)
                temprow = Nothing
            Next
        End If
        Ay1N = 1
        ' With no flag set, the start becomes 11, and the Select Case below then picks indices 10,
        ' 11 and 0.
        If YogusmaVarMi = False Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If
        'QUOTE
        Dim qte As String = """"
        Ay2N = 1
        If YogusmaVarMi = True Then
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & qte
        Else
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "" & qte
        End If
        AyS1 = 0
        AyB1 = 0
        ' Cases: a start of 0 gives AyS1 = 11 and AyB1 = 1 (indices 11, 0, 1); a start of 11 gives
        ' 10 and 0 (indices 10, 11, 0); a start of 5 gives 4 and 6.
        Select Case YogusmaBaslangicAyi
            Case 0
                AyS1 = 11
                AyB1 = 1
            Case 11
                AyS1 = 10
                AyB1 = 0
            Case Else
                AyS1 = YogusmaBaslangicAyi - 1
                AyB1 = YogusmaBaslangicAyi + 1
        End Select
        ' Only positions 1 to 3 are written. For a start of 5, the first loop already sets Ay1 to
        ' Ay3 to indices 4, 5 and 6, and every later iteration changes nothing. These writes have
        ' no Try, so an exception here leaves the method.
        For Ay1N = AyS1 To 11
            If Ay2N = 1 Then
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay1").Text = qte & AyAdiGetirTR(Ay1N) & qte
            ElseIf Ay2N = 2 Then
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay2").Text = qte & AyAdiGetirTR(Ay1N) & qte
            ElseIf Ay2N = 3 Then
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay3").Text = qte & AyAdiGetirTR(Ay1N) & qte
            End If
            Ay2N = Ay2N + 1
        Next
        ' For start 0 this loop adds indices 0 and 1 at positions 2 and 3; for start 11 it adds
        ' index 0 at position 3.
        For Ay1N = 0 To AyB1
            If Ay2N = 1 Then
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay1").Text = qte & AyAdiGetirTR(Ay1N) & qte
            ElseIf Ay2N = 2 Then
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay2").Text = qte & AyAdiGetirTR(Ay1N) & qte
            ElseIf Ay2N = 3 Then
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay3").Text = qte & AyAdiGetirTR(Ay1N) & qte
            End If
            Ay2N = Ay2N + 1
        Next
        SirN = 1
        For YuzN = 0 To YuzeySayisi
            k = 1
            For Ay1N = AyS1 To 11
                Try
                    dtCizelge3RPT3Ay.Rows(YuzN).Item(k) = IIf(InStr(TdGetir(Ay1N, YuzN), ",") <> 0, Strings.Left(TdGetir(Ay1N, YuzN), InStr(TdGetir(Ay1N, YuzN), ",") + 1), TdGetir(Ay1N, YuzN))
                    dtCizelge3RPT3Ay.Rows(YuzN).Item(1 + k) = PsGetir(Ay1N, YuzN)
                Catch ex As Exception
                End Try
                ' For start 0 the first range is index 11 alone, so k ends at 3 and the second
                ' range begins at column 3.
                k = k + 2
            Next
        Next
        For YuzN = 0 To YuzeySayisi
            ' SirN is derived from the final k exactly as in the ten-position builder, so the
            ' column pairs stay contiguous across the year wrap.
            SirN = k - 1
            For Ay1N = 0 To AyB1
                Try
                    dtCizelge3RPT3Ay.Rows(YuzN).Item(SirN + 1) = IIf(InStr(TdGetir(Ay1N, YuzN), ",") <> 0, Strings.Left(TdGetir(Ay1N, YuzN), InStr(TdGetir(Ay1N, YuzN), ",") + 1), TdGetir(Ay1N, YuzN))
                    dtCizelge3RPT3Ay.Rows(YuzN).Item(2 + SirN) = PsGetir(Ay1N, YuzN)
                Catch ex As Exception
                End Try
                SirN = SirN + 2
            Next
        Next
        For f = 0 To Cizelge3Rpt.DataDefinition.FormulaFields.Count - 1
            If (Cizelge3Rpt.DataDefinition.FormulaFields(f).FormulaName) = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji1 & qte
                Else
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji2 & qte
                End If
            End If
        Next
        ' The copied table must sit at index 1, because that is the table passed to SetDataSource.
        If dsRptCizelge3.Tables.Count > 1 Then
            dsRptCizelge3.Tables.RemoveAt(1)
        End If
        dsRptCizelge3.Tables.Add(dtCizelge3RPT3Ay.Copy)
        Cizelge3Rpt.SetDataSource(dsRptCizelge3.Tables(1))
        CryRptCizelge3.ReportSource = Cizelge3Rpt
    End Sub
    ''' <summary>
    ''' Builds the layout with up to twelve month header positions. The rows, columns and window
    ''' follow the ten-position builder, with positions 11 and 12 added.
    ''' </summary>
    Private Sub Cizelge3RaporuHazirla11Ay()
        Dim k As Integer = 0
        Dim SirN, YuzN, Ay1N, f As Integer
        Dim temprow As DataRow
        Dim IlkNkt, IkinciNkt As Double
        Dim IlkSDIndis, IkiSDIndis, Ay2N As Integer
        Dim dsRptCizelge3 As New DSCizelge11Ay
        Dim Cizelge3Rpt As New RptCizelge11Ay

        ' The shared field is given a new table if it is still Nothing, so the Rows.Clear below
        ' has an object to act on.
        If dtCizelge3RPT11Ay Is Nothing Then
            dtCizelge3RPT11Ay = New DataTable()
        End If

        dtCizelge3RPT11Ay.Rows.Clear()
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim YuzeySayisi As Integer = UBound(TdArrAylikHesaplananOcak, 1)
        IlkNkt = IlkNoktayiDondur()
        IkinciNkt = IkinciNoktayiDondur()
        IlkSDIndis = SDIndisDegeriDondur(IlkNkt)
        IkiSDIndis = SDIndisDegeriDondur(IkinciNkt)
        Kacinci = 1
        If YogusmaVarMi = True Then
            For SirN = 0 To YuzeySayisi
                temprow = dtCizelge3RPT11Ay.NewRow
                If SirN = IlkSDIndis Or SirN = IkiSDIndis Then
                    temprow(0) = (YuzeyAdiGetir(SirN, YuzeySayisi)) & " (*)"
                Else
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                End If
                dtCizelge3RPT11Ay.Rows.Add(temprow)
                temprow = Nothing
            Next
        Else
            For SirN = 0 To YuzeySayisi
                temprow = dtCizelge3RPT11Ay.NewRow
                If SirN = IlkSDIndis Or SirN = IkiSDIndis Then
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                Else
                    temprow(0) = YuzeyAdiGetir(SirN, YuzeySayisi)
                End If
                dtCizelge3RPT11Ay.Rows.Add(temprow)
                temprow = Nothing
            Next
        End If
        Ay1N = 1
        ' The fixed window gives six months, so positions 7 to 12 keep whatever text the report
        ' defines for them.
        If YogusmaVarMi = False Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If
        'QUOTE
        Dim qte As String = """"
        If YogusmaVarMi = True Then
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & qte
        Else
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "" & qte
        End If
        Ay2N = 1
        ' Each header write is inside Try, so one failed lookup or name fetch skips only that
        ' position.
        For Ay1N = YogusmaBaslangicAyi - 1 To 11
            Try
                If Ay2N = 1 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay1").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 2 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay2").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 3 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay3").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 4 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay4").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 5 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay5").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 6 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay6").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 7 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay7").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 8 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay8").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 9 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay9").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 10 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay10").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 11 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay11").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 12 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay12").Text = qte & AyAdiGetirTR(Ay1N) & qte
                End If
            Catch ex As Exception
            End Try
            Ay2N = Ay2N + 1
        Next
        For Ay1N = 0 To YogusmaBitisAyi + 1
            Try
                If Ay2N = 1 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay1").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 2 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay2").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 3 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay3").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 4 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay4").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 5 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay5").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 6 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay6").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 7 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay7").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 8 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay8").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 9 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay9").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 10 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay10").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 11 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay11").Text = qte & AyAdiGetirTR(Ay1N) & qte
                ElseIf Ay2N = 12 Then
                    Cizelge3Rpt.DataDefinition.FormulaFields("Ay12").Text = qte & AyAdiGetirTR(Ay1N) & qte
                End If

            Catch ex As Exception
            End Try
            Ay2N = Ay2N + 1
        Next
        SirN = 1
        ' k restarts at 1 for each surface, so every row uses the same columns for the same month.
        For YuzN = 0 To YuzeySayisi
            k = 1
            For Ay1N = YogusmaBaslangicAyi - 1 To 11
                Try
                    dtCizelge3RPT11Ay.Rows(YuzN).Item(k) = IIf(InStr(TdGetir(Ay1N, YuzN), ",") <> 0, Strings.Left(TdGetir(Ay1N, YuzN), InStr(TdGetir(Ay1N, YuzN), ",") + 1), TdGetir(Ay1N, YuzN))
                    dtCizelge3RPT11Ay.Rows(YuzN).Item(1 + k) = PsGetir(Ay1N, YuzN)
                Catch ex As Exception
                End Try
                k = k + 2
            Next
        Next
        For YuzN = 0 To YuzeySayisi
            ' The offset for the second range again comes from the k left by the last surface of
            ' the previous loop.
            SirN = k - 1
            For Ay1N = 0 To YogusmaBitisAyi + 1
                Try
                    dtCizelge3RPT11Ay.Rows(YuzN).Item(SirN + 1) = IIf(InStr(TdGetir(Ay1N, YuzN), ",") <> 0, Strings.Left(TdGetir(Ay1N, YuzN), InStr(TdGetir(Ay1N, YuzN), ",") + 1), TdGetir(Ay1N, YuzN))
                    dtCizelge3RPT11Ay.Rows(YuzN).Item(2 + SirN) = PsGetir(Ay1N, YuzN)
                Catch ex As Exception
                End Try
                SirN = SirN + 2
            Next
        Next
        For f = 0 To Cizelge3Rpt.DataDefinition.FormulaFields.Count - 1
            If (Cizelge3Rpt.DataDefinition.FormulaFields(f).FormulaName) = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji1 & qte
                Else
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji2 & qte
                End If
            End If
        Next

        If dsRptCizelge3.Tables.Count > 1 Then
            dsRptCizelge3.Tables.RemoveAt(1)
        End If
        ' A copy is bound so the form-level table can be cleared and refilled on the next call
        ' without changing this report's data.
        dsRptCizelge3.Tables.Add(dtCizelge3RPT11Ay.Copy)
        Cizelge3Rpt.SetDataSource(dsRptCizelge3.Tables(1))
        CryRptCizelge3.ReportSource = Cizelge3Rpt

    End Sub

    ' As the 11-month table: the months run from the one before the start to the one after the end.
    Private Sub Cizelge3RaporuHazirla12Ay()
        ' Collects the month indices once into a list, then fills headers and rows in single
        ' passes from it. This keeps header position i + 1 and data columns 2i + 1 and 2i + 2
        ' aligned by construction.
        Dim Cizelge3Rpt As New RptCizelge12Ay
        Dim dsRptCizelge3 As New DSCizelge12Ay
        Dim qte As String = """"
        Dim Aylar As New ArrayList
        Dim temprow As DataRow

        ' Rows are added only after all their columns are filled, but the table still has to start
        ' empty so each call does not append duplicates.
        dtCizelge3RPT12Ay.Rows.Clear()
        YogusmaBitisAyi = YogusmaBitisAyiGetir()
        Dim YuzeySayisi As Integer = UBound(TdArrAylikHesaplananOcak, 1)
        ' The point values are converted to row indices directly; they are compared against YuzN
        ' when each row is built.
        Dim IlkSDIndis As Integer = SDIndisDegeriDondur(IlkNoktayiDondur())
        Dim IkiSDIndis As Integer = SDIndisDegeriDondur(IkinciNoktayiDondur())
        Kacinci = 1
        ' The override comes before the list is built, so with no flag set the list holds 10, 11,
        ' 0, 1, 2, 3.
        If YogusmaVarMi = False Then
            YogusmaBaslangicAyi = 11
            YogusmaBitisAyi = 2
        End If
        For Ay1N As Integer = YogusmaBaslangicAyi - 1 To 11
            Aylar.Add(Ay1N)
        Next
        ' Example: a start of 11 and an end of 2 give the list 10, 11, 0, 1, 2, 3, which is six
        ' entries and therefore headers Ay1 to Ay6.
        For Ay1N As Integer = 0 To YogusmaBitisAyi + 1
            Aylar.Add(Ay1N)
        Next
        If YogusmaVarMi = True Then
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "(*) Yoğuşmanın meydana geldiği yuzeyi göstermektedir." & qte
        Else
            Cizelge3Rpt.DataDefinition.FormulaFields("Msj").Text = qte & "" & qte
        End If
        For i As Integer = 0 To Aylar.Count - 1
            Try
                ' In Visual Basic, + binds tighter than &, so "Ay" & i + 1 gives "Ay1" for i = 0,
                ' not "Ay01". The list holds Objects, and they reach AyAdiGetirTR through late
                ' binding under Option Strict Off.
                Cizelge3Rpt.DataDefinition.FormulaFields("Ay" & i + 1).Text = qte & AyAdiGetirTR(Aylar(i)) & qte
            Catch ex As Exception
            End Try
        Next
        For YuzN As Integer = 0 To YuzeySayisi
            temprow = dtCizelge3RPT12Ay.NewRow
            ' This is the same rule as the other builders: the marker appears only when the flag
            ' is set and the row index matches either point.
            If YogusmaVarMi = True And (YuzN = IlkSDIndis Or YuzN = IkiSDIndis) Then
                temprow(0) = YuzeyAdiGetir(YuzN, YuzeySayisi) & " (*)"
            Else
                temprow(0) = YuzeyAdiGetir(YuzN, YuzeySayisi)
            End If
            For i As Integer = 0 To Aylar.Count - 1
                Try
                    ' Entry i goes to columns 2i + 1 and 2i + 2. For the six-entry list, index 3
                    ' (i = 5) lands in columns 11 and 12.
                    temprow(2 * i + 1) = IIf(InStr(TdGetir(Aylar(i), YuzN), ",") <> 0, Strings.Left(TdGetir(Aylar(i), YuzN), InStr(TdGetir(Aylar(i), YuzN), ",") + 1), TdGetir(Aylar(i), YuzN))
                    temprow(2 * i + 2) = PsGetir(Aylar(i), YuzN)
                Catch ex As Exception
                End Try
            Next
            ' The row is appended after its columns are set. A failed column write is caught per
            ' month, so the row is still added with that pair left empty.
            dtCizelge3RPT12Ay.Rows.Add(temprow)
        Next
        For f As Integer = 0 To Cizelge3Rpt.DataDefinition.FormulaFields.Count - 1
            If (Cizelge3Rpt.DataDefinition.FormulaFields(f).FormulaName) = "{@Mesaj}" Then
                If TiKontrol = "True" Then
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji1 & qte
                Else
                    Cizelge3Rpt.DataDefinition.FormulaFields(f).Text = qte & RPTMesaji2 & qte
                End If
            End If
        Next

        If dsRptCizelge3.Tables.Count > 1 Then
            dsRptCizelge3.Tables.RemoveAt(1)
        End If
        ' The copy goes to index 1 of the dataset, which is the index passed to SetDataSource on
        ' the next line.
        dsRptCizelge3.Tables.Add(dtCizelge3RPT12Ay.Copy)
        Cizelge3Rpt.SetDataSource(dsRptCizelge3.Tables(1))
        CryRptCizelge3.ReportSource = Cizelge3Rpt
    End Sub
#End Region

End Class
