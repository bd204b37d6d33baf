' Builds a table of points for each of the twelve months by comparing a straight line with that
' month's Ps values, and then finds the rows where the two meet. NoktalariDoldur turns column 5 of
' ArrBilesenler into x positions and fits one line per month from scaled Ps end values. It writes
' one dtNoktalar row per position plus padding rows at both ends, then calls Tablo2iDoldur to copy
' the inner rows into dtNoktalar2. YogusmaSuyuKutlesiDegerleriBul scans dtNoktalar for rows where
' a month's two columns are equal and keeps up to two such points per month in
' AylikSuKutlesiParametreleri, which IlkNoktayiDondur and IkinciNoktayiDondur read back. These
' methods share form-level arrays and tables, so they must run in that order.
Imports System.Math
Imports IK_TNM

Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

    Public Sub NoktalariDoldur()
        ' KumalatifSD gets slot 0 plus one slot per ArrBilesenler row, so N below equals the row
        ' count; for example, 4 rows give indices 0 to 4 and N = 4.
        ReDim KumalatifSD(UBound(ArrBilesenler, 1) + 1)
        Dim N As Int32 = 0

        N = UBound(KumalatifSD)
        Dim ma(11), ka(11) As Double
        Dim yuz As Double
        Dim A As Int32 = 0

        ' Clearing both tables makes a rerun replace the earlier results instead of appending to
        ' them; dtNoktalar2 is refilled by Tablo2iDoldur at the end.
        dtNoktalar.Rows.Clear()
        dtNoktalar2.Rows.Clear()

        Dim drNoktalar As DataRow
        ' The label text is read as a percentage, so "65" gives 0.65; CDbl parses it with the
        ' current culture and throws InvalidCastException on non-numeric text.
        yuz = CDbl(lblNemYic.Text) / 100

        Dim Oi As Int32
        ' The last index of January's array is used as the end index for every month, so all
        ' twelve monthly arrays are expected to have January's length.
        Oi = UBound(PsArrAylikHesaplananOcak)
        Dim sd As Double
        KumalatifSD(0) = 0
        ' Slot A stores row A-1's column 5 as parsed, with "-" counted as 0; no running sum is
        ' added here, so the positions only increase if that column already does.
        For A = 1 To N
            If ArrBilesenler(A - 1, 5) = "-" Then
                sd = 0
            Else
                sd = CDbl(ArrBilesenler(A - 1, 5))
            End If
            KumalatifSD(A) = sd
            ' Slot N repeats slot N-1, so the last row's value is parsed but not kept; for
            ' example, column values 0.1, 0.3, 0.5, 0.6 give slots 0, 0.1, 0.3, 0.5, 0.5, and the
            ' line's end position becomes 0.5.
            If A = N Then
                KumalatifSD(A) = KumalatifSD(A - 1)
            End If
        Next

        ' Each month's line runs from (0, ka) to (KumalatifSD(N), scaled Ps at Oi), so ma is its
        ' slope. When KokIndeks is 1, both ends use the fixed factor 0.9. Example: Ps(0) = 1000,
        ' Ps(Oi) = 2000 and KumalatifSD(N) = 0.5 give ka = 900 and ma = (1800 - 900) / 0.5 = 1800.
        If KokIndeks = 1 Then
            ka(0) = PsArrAylikHesaplananOcak(0) * 0.9
            ma(0) = (PsArrAylikHesaplananOcak(Oi) * 0.9 - ka(0)) / KumalatifSD(N)

            ka(1) = PsArrAylikHesaplananSubat(0) * 0.9
            ma(1) = (PsArrAylikHesaplananSubat(Oi) * 0.9 - ka(1)) / KumalatifSD(N)

            ka(2) = PsArrAylikHesaplananMart(0) * 0.9
            ma(2) = (PsArrAylikHesaplananMart(Oi) * 0.9 - ka(2)) / KumalatifSD(N)

            ka(3) = PsArrAylikHesaplananNisan(0) * 0.9
            ma(3) = (PsArrAylikHesaplananNisan(Oi) * 0.9 - ka(3)) / KumalatifSD(N)

            ka(4) = PsArrAylikHesaplananMayis(0) * 0.9
            ma(4) = (PsArrAylikHesaplananMayis(Oi) * 0.9 - ka(4)) / KumalatifSD(N)

            ka(5) = PsArrAylikHesaplananHaziran(0) * 0.9
            ma(5) = (PsArrAylikHesaplananHaziran(Oi) * 0.9 - ka(5)) / KumalatifSD(N)

            ka(6) = PsArrAylikHesaplananTemmuz(0) * 0.9
            ma(6) = (PsArrAylikHesaplananTemmuz(Oi) * 0.9 - ka(6)) / KumalatifSD(N)

            ka(7) = PsArrAylikHesaplananAgustos(0) * 0.9
            ma(7) = (PsArrAylikHesaplananAgustos(Oi) * 0.9 - ka(7)) / KumalatifSD(N)

            ka(8) = PsArrAylikHesaplananEylul(0) * 0.9
            ma(8) = (PsArrAylikHesaplananEylul(Oi) * 0.9 - ka(8)) / KumalatifSD(N)

            ka(9) = PsArrAylikHesaplananEkim(0) * 0.9
            ma(9) = (PsArrAylikHesaplananEkim(Oi) * 0.9 - ka(9)) / KumalatifSD(N)

            ka(10) = PsArrAylikHesaplananKasim(0) * 0.9
            ma(10) = (PsArrAylikHesaplananKasim(Oi) * 0.9 - ka(10)) / KumalatifSD(N)

            ka(11) = PsArrAylikHesaplananAralik(0) * 0.9
            ma(11) = (PsArrAylikHesaplananAralik(Oi) * 0.9 - ka(11)) / KumalatifSD(N)
        Else
            ' Index 0 is scaled by that month's value for IlceID and index Oi by yuz.
            ka(0) = PsArrAylikHesaplananOcak(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Ocak")
            ma(0) = (PsArrAylikHesaplananOcak(Oi) * yuz - ka(0)) / KumalatifSD(N)

            ka(1) = PsArrAylikHesaplananSubat(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Subat")
            ma(1) = (PsArrAylikHesaplananSubat(Oi) * yuz - ka(1)) / KumalatifSD(N)

            ka(2) = PsArrAylikHesaplananMart(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Mart")
            ma(2) = (PsArrAylikHesaplananMart(Oi) * yuz - ka(2)) / KumalatifSD(N)

            ka(3) = PsArrAylikHesaplananNisan(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Nisan")
            ma(3) = (PsArrAylikHesaplananNisan(Oi) * yuz - ka(3)) / KumalatifSD(N)

            ka(4) = PsArrAylikHesaplananMayis(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Mayis")
            ma(4) = (PsArrAylikHesaplananMayis(Oi) * yuz - ka(4)) / KumalatifSD(N)

            ka(5) = PsArrAylikHesaplananHaziran(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Haziran")
            ma(5) = (PsArrAylikHesaplananHaziran(Oi) * yuz - ka(5)) / KumalatifSD(N)

            ka(6) = PsArrAylikHesaplananTemmuz(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Temmuz")
            ma(6) = (PsArrAylikHesaplananTemmuz(Oi) * yuz - ka(6)) / KumalatifSD(N)

            ka(7) = PsArrAylikHesaplananAgustos(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Agustos")
            ma(7) = (PsArrAylikHesaplananAgustos(Oi) * yuz - ka(7)) / KumalatifSD(N)

            ka(8) = PsArrAylikHesaplananEylul(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Eylul")
            ma(8) = (PsArrAylikHesaplananEylul(Oi) * yuz - ka(8)) / KumalatifSD(N)

            ka(9) = PsArrAylikHesaplananEkim(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Ekim")
            ma(9) = (PsArrAylikHesaplananEkim(Oi) * yuz - ka(9)) / KumalatifSD(N)

            ka(10) = PsArrAylikHesaplananKasim(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Kasim")
            ma(10) = (PsArrAylikHesaplananKasim(Oi) * yuz - ka(10)) / KumalatifSD(N)

            ka(11) = PsArrAylikHesaplananAralik(0) * TanimFonksiyonlari.NemOraniGetir(IlceID, "Aralik")
            ma(11) = (PsArrAylikHesaplananAralik(Oi) * yuz - ka(11)) / KumalatifSD(N)
        End If

        Dim a1, a2 As Double
        ' Writes N rows; row A sits at x = KumalatifSD(A), except row 0, which is placed at -0.01
        ' instead of 0. Month index m fills columns 2m+1 and 2m+2.
        For A = 0 To N - 1 'Tablo 1 e degerlerin yazilmasi
            drNoktalar = dtNoktalar.NewRow
            If A = 0 Then
                drNoktalar(0) = -0.01
            Else
                drNoktalar(0) = KumalatifSD(A)
            End If
            ' The line value at this x is rounded by CInt (to the nearest integer, halves to even)
            ' and compared with the month's Ps at A. Continuing the example at x = 0.25: 1800 *
            ' 0.25 + 900 = 1350. If Ps(A) = 1500, the columns get 1350 and 1500. If Ps(A) = 1200,
            ' both columns get 1200.
            a1 = CInt(ma(0) * KumalatifSD(A) + ka(0)) : a2 = PsArrAylikHesaplananOcak(A)
            ' Equal odd and even columns mark a row where the line is not below Ps, including an
            ' exact tie; YogusmaSuyuKutlesiDegerleriBul looks for exactly that equality. CInt
            ' throws OverflowException if the line value leaves the Int32 range.
            If a1 < a2 Then
                drNoktalar(1) = a1 : drNoktalar(2) = a2
            Else
                drNoktalar(1) = a2 : drNoktalar(2) = a2
            End If
            a1 = CInt(ma(1) * KumalatifSD(A) + ka(1)) : a2 = PsArrAylikHesaplananSubat(A)
            If a1 < a2 Then
                drNoktalar(3) = a1 : drNoktalar(4) = a2
            Else
                drNoktalar(3) = a2 : drNoktalar(4) = a2
            End If
            a1 = CInt(ma(2) * KumalatifSD(A) + ka(2)) : a2 = PsArrAylikHesaplananMart(A)
            If a1 < a2 Then
                drNoktalar(5) = a1 : drNoktalar(6) = a2
            Else
                drNoktalar(5) = a2 : drNoktalar(6) = a2
            End If
            a1 = CInt(ma(3) * KumalatifSD(A) + ka(3)) : a2 = PsArrAylikHesaplananNisan(A)
            If a1 < a2 Then
                drNoktalar(7) = a1 : drNoktalar(8) = a2
            Else
                drNoktalar(7) = a2 : drNoktalar(8) = a2
            End If
            a1 = CInt(ma(4) * KumalatifSD(A) + ka(4)) : a2 = PsArrAylikHesaplananMayis(A)
            If a1 < a2 Then
                drNoktalar(9) = a1 : drNoktalar(10) = a2
            Else
                drNoktalar(9) = a2 : drNoktalar(10) = a2
            End If
            a1 = CInt(ma(5) * KumalatifSD(A) + ka(5)) : a2 = PsArrAylikHesaplananHaziran(A)
            If a1 < a2 Then
                drNoktalar(11) = a1 : drNoktalar(12) = a2
            Else
                drNoktalar(11) = a2 : drNoktalar(12) = a2
            End If
            a1 = CInt(ma(6) * KumalatifSD(A) + ka(6)) : a2 = PsArrAylikHesaplananTemmuz(A)
            If a1 < a2 Then
                drNoktalar(13) = a1 : drNoktalar(14) = a2
            Else
                drNoktalar(13) = a2 : drNoktalar(14) = a2
            End If
            a1 = CInt(ma(7) * KumalatifSD(A) + ka(7)) : a2 = PsArrAylikHesaplananAgustos(A)
            If a1 < a2 Then
                drNoktalar(15) = a1 : drNoktalar(16) = a2
            Else
                drNoktalar(15) = a2 : drNoktalar(16) = a2
            End If
            a1 = CInt(ma(8) * KumalatifSD(A) + ka(8)) : a2 = PsArrAylikHesaplananEylul(A)
            If a1 < a2 Then
                drNoktalar(17) = a1 : drNoktalar(18) = a2
            Else
                drNoktalar(17) = a2 : drNoktalar(18) = a2
            End If
            a1 = CInt(ma(9) * KumalatifSD(A) + ka(9)) : a2 = PsArrAylikHesaplananEkim(A)
            If a1 < a2 Then
                drNoktalar(19) = a1 : drNoktalar(20) = a2
            Else
                drNoktalar(19) = a2 : drNoktalar(20) = a2
            End If
            a1 = CInt(ma(10) * KumalatifSD(A) + ka(10)) : a2 = PsArrAylikHesaplananKasim(A)
            If a1 < a2 Then
                drNoktalar(21) = a1 : drNoktalar(22) = a2
            Else
                drNoktalar(21) = a2 : drNoktalar(22) = a2
            End If
            ' Aralik fills the last pair, columns 23 and 24, so every row has 25 columns: the
            ' position, then two per month.
            a1 = CInt(ma(11) * KumalatifSD(A) + ka(11)) : a2 = PsArrAylikHesaplananAralik(A)
            If a1 < a2 Then
                drNoktalar(23) = a1 : drNoktalar(24) = a2
            Else
                drNoktalar(23) = a2 : drNoktalar(24) = a2
            End If

            ' Rows are added in position order, which the first and last row checks in
            ' Tablo2iDoldur rely on.
            dtNoktalar.Rows.Add(drNoktalar)
            drNoktalar = Nothing
        Next

        ' YogusmaDegerleri must hold at least two "|" separated fields, or yuzA(1) throws
        ' IndexOutOfRangeException; the second field is read as a percentage, so "80" gives 0.8.
        Dim yuzA() As String = Split(YogusmaDegerleri, "|")
        Dim yuzAsd As Double = CDbl(yuzA(1)) / 100

        ' This closing row makes N + 1 rows in all. Every month's odd column takes that month's
        ' own Ps at Oi times yuzAsd, and each even column takes that month's own
        ' Ps at Oi.
        drNoktalar = dtNoktalar.NewRow
        ' The closing row sits 0.01 past the last data row's position, mirroring the -0.01 of the
        ' first row. Its two columns are equal only when yuzAsd is 1 or the Ps value is 0.
        drNoktalar(0) = KumalatifSD(N - 1) + 0.01
        drNoktalar(1) = PsArrAylikHesaplananOcak(Oi) * yuzAsd : drNoktalar(2) = PsArrAylikHesaplananOcak(Oi)
        drNoktalar(3) = PsArrAylikHesaplananSubat(Oi) * yuzAsd : drNoktalar(4) = PsArrAylikHesaplananSubat(Oi)
        drNoktalar(5) = PsArrAylikHesaplananMart(Oi) * yuzAsd : drNoktalar(6) = PsArrAylikHesaplananMart(Oi)
        drNoktalar(7) = PsArrAylikHesaplananNisan(Oi) * yuzAsd : drNoktalar(8) = PsArrAylikHesaplananNisan(Oi)
        drNoktalar(9) = PsArrAylikHesaplananMayis(Oi) * yuzAsd : drNoktalar(10) = PsArrAylikHesaplananMayis(Oi)
        drNoktalar(11) = PsArrAylikHesaplananHaziran(Oi) * yuzAsd : drNoktalar(12) = PsArrAylikHesaplananHaziran(Oi)
        drNoktalar(13) = PsArrAylikHesaplananTemmuz(Oi) * yuzAsd : drNoktalar(14) = PsArrAylikHesaplananTemmuz(Oi)
        drNoktalar(15) = PsArrAylikHesaplananAgustos(Oi) * yuzAsd : drNoktalar(16) = PsArrAylikHesaplananAgustos(Oi)
        drNoktalar(17) = PsArrAylikHesaplananEylul(Oi) * yuzAsd : drNoktalar(18) = PsArrAylikHesaplananEylul(Oi)
        drNoktalar(19) = PsArrAylikHesaplananEkim(Oi) * yuzAsd : drNoktalar(20) = PsArrAylikHesaplananEkim(Oi)
        drNoktalar(21) = PsArrAylikHesaplananKasim(Oi) * yuzAsd : drNoktalar(22) = PsArrAylikHesaplananKasim(Oi)
        drNoktalar(23) = PsArrAylikHesaplananAralik(Oi) * yuzAsd : drNoktalar(24) = PsArrAylikHesaplananAralik(Oi)
        dtNoktalar.Rows.Add(drNoktalar)
        drNoktalar = Nothing

        ' This call must come after the closing row is added, because Tablo2iDoldur uses the final
        ' row count to decide which row to leave out.
        Tablo2iDoldur()
    End Sub

    ''' <summary>
    ''' Copies every row of dtNoktalar except the first and last into dtNoktalar2, passing each of
    ''' the 25 cells through ToString and CDbl so the copies are Doubles. With the N + 1 rows built
    ''' by NoktalariDoldur, rows 1 to N-1 are copied and the -0.01 and +0.01 padding rows are
    ''' dropped; a table with two rows or fewer copies nothing. The method does not clear
    ''' dtNoktalar2 itself, so a call made outside NoktalariDoldur adds to the rows already there.
    ''' </summary>
    Public Sub Tablo2iDoldur()
        Dim drNoktalar As DataRow
        Dim A As Int32 = 0
        For A = 0 To dtNoktalar.Rows.Count - 1
            If Not (A = 0) And A <> (dtNoktalar.Rows.Count - 1) Then
                drNoktalar = dtNoktalar2.NewRow
                ' ToString and CDbl both use the current culture, so the text round trip gives
                ' back the same number.
                drNoktalar(0) = CDbl(dtNoktalar.Rows(A)(0).ToString)
                drNoktalar(1) = CDbl(dtNoktalar.Rows(A)(1).ToString)
                drNoktalar(2) = CDbl(dtNoktalar.Rows(A)(2).ToString)
                drNoktalar(3) = CDbl(dtNoktalar.Rows(A)(3).ToString)
                drNoktalar(4) = CDbl(dtNoktalar.Rows(A)(4).ToString)
                drNoktalar(5) = CDbl(dtNoktalar.Rows(A)(5).ToString)
                drNoktalar(6) = CDbl(dtNoktalar.Rows(A)(6).ToString)
                drNoktalar(7) = CDbl(dtNoktalar.Rows(A)(7).ToString)
                drNoktalar(8) = CDbl(dtNoktalar.Rows(A)(8).ToString)
                drNoktalar(9) = CDbl(dtNoktalar.Rows(A)(9).ToString)
                drNoktalar(10) = CDbl(dtNoktalar.Rows(A)(10).ToString)
                drNoktalar(11) = CDbl(dtNoktalar.Rows(A)(11).ToString)
                drNoktalar(12) = CDbl(dtNoktalar.Rows(A)(12).ToString)
                drNoktalar(13) = CDbl(dtNoktalar.Rows(A)(13).ToString)
                drNoktalar(14) = CDbl(dtNoktalar.Rows(A)(14).ToString)
                drNoktalar(15) = CDbl(dtNoktalar.Rows(A)(15).ToString)
                drNoktalar(16) = CDbl(dtNoktalar.Rows(A)(16).ToString)
                drNoktalar(17) = CDbl(dtNoktalar.Rows(A)(17).ToString)
                drNoktalar(18) = CDbl(dtNoktalar.Rows(A)(18).ToString)
                drNoktalar(19) = CDbl(dtNoktalar.Rows(A)(19).ToString)
                drNoktalar(20) = CDbl(dtNoktalar.Rows(A)(20).ToString)
                drNoktalar(21) = CDbl(dtNoktalar.Rows(A)(21).ToString)
                drNoktalar(22) = CDbl(dtNoktalar.Rows(A)(22).ToString)
                drNoktalar(23) = CDbl(dtNoktalar.Rows(A)(23).ToString)
                drNoktalar(24) = CDbl(dtNoktalar.Rows(A)(24).ToString)
                ' Copied rows keep the source order, so dtNoktalar2 row k matches dtNoktalar row k
                ' + 1.
                dtNoktalar2.Rows.Add(drNoktalar)
                drNoktalar = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' For each month, records up to two dtNoktalar rows where the month's two columns are equal.
    ''' Row m of AylikSuKutlesiParametreleri holds the month index in column 0, the two x positions
    ''' in columns 1 and 2, their odd-column values in 3 and 4, and their dtNoktalar row numbers in
    ''' 5 and 6. The method reads dtNoktalar, so it must run after NoktalariDoldur.
    ''' </summary>
    Public Sub YogusmaSuyuKutlesiDegerleriBul()
        Dim Konum1, Deger1, Satir1 As Double
        ' ReDim without Preserve resets both arrays to zero, so nothing from an earlier run
        ' carries over. SatirIndeks(m) counts the matches found so far for month m.
        ReDim SatirIndeks(11)
        ReDim AylikSuKutlesiParametreleri(11, 6)

        Dim ss As Int32 = 0
        For ss = 0 To dtNoktalar.Rows.Count - 1
            ' The cells are compared by their string forms; NoktalariDoldur wrote the same Double
            ' into both cells wherever the line was not below Ps.
            If dtNoktalar.Rows(ss)(1).ToString = dtNoktalar.Rows(ss)(2).ToString Then  '1
                AylikSuKutlesiParametreleri(0, 0) = 0
                ' The slot cycles so that the first match fills slot 1 and every later match
                ' overwrites slot 2. Example: matches at rows 2, 3 and 5 go to slot 1, slot 2,
                ' then slot 2 again (the counter drops from 2 back to 1), leaving rows 2 and 5.
                If SatirIndeks(0) = 2 Then SatirIndeks(0) = 1
                ' The counter offsets columns: x goes to column counter+1, the value to counter+3
                ' and the row number to counter+5.
                AylikSuKutlesiParametreleri(0, SatirIndeks(0) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(0, SatirIndeks(0) + 3) = CDbl(dtNoktalar.Rows(ss)(1).ToString)
                AylikSuKutlesiParametreleri(0, SatirIndeks(0) + 5) = ss
                SatirIndeks(0) += 1

            End If
            If dtNoktalar.Rows(ss)(3).ToString = dtNoktalar.Rows(ss)(4).ToString Then  '2 
                AylikSuKutlesiParametreleri(1, 0) = 1
                If SatirIndeks(1) = 2 Then SatirIndeks(1) = 1
                AylikSuKutlesiParametreleri(1, SatirIndeks(1) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(1, SatirIndeks(1) + 3) = CDbl(dtNoktalar.Rows(ss)(3).ToString)
                AylikSuKutlesiParametreleri(1, SatirIndeks(1) + 5) = ss
                SatirIndeks(1) += 1

            End If
            If dtNoktalar.Rows(ss)(5).ToString = dtNoktalar.Rows(ss)(6).ToString Then  '3 
                AylikSuKutlesiParametreleri(2, 0) = 2
                If SatirIndeks(2) = 2 Then SatirIndeks(2) = 1
                AylikSuKutlesiParametreleri(2, SatirIndeks(2) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(2, SatirIndeks(2) + 3) = CDbl(dtNoktalar.Rows(ss)(5).ToString)
                AylikSuKutlesiParametreleri(2, SatirIndeks(2) + 5) = ss
                SatirIndeks(2) += 1
            End If
            If dtNoktalar.Rows(ss)(7).ToString = dtNoktalar.Rows(ss)(8).ToString Then  '4 
                AylikSuKutlesiParametreleri(3, 0) = 3
                If SatirIndeks(3) = 2 Then SatirIndeks(3) = 1
                AylikSuKutlesiParametreleri(3, SatirIndeks(3) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(3, SatirIndeks(3) + 3) = CDbl(dtNoktalar.Rows(ss)(7).ToString)
                AylikSuKutlesiParametreleri(3, SatirIndeks(3) + 5) = ss
                SatirIndeks(3) += 1
            End If
            If dtNoktalar.Rows(ss)(9).ToString = dtNoktalar.Rows(ss)(10).ToString Then  '5 
                AylikSuKutlesiParametreleri(4, 0) = 4
                If SatirIndeks(4) = 2 Then SatirIndeks(4) = 1
                AylikSuKutlesiParametreleri(4, SatirIndeks(4) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(4, SatirIndeks(4) + 3) = CDbl(dtNoktalar.Rows(ss)(9).ToString)
                AylikSuKutlesiParametreleri(4, SatirIndeks(4) + 5) = ss
                SatirIndeks(4) += 1
            End If
            If dtNoktalar.Rows(ss)(11).ToString = dtNoktalar.Rows(ss)(12).ToString Then  '6 
                AylikSuKutlesiParametreleri(5, 0) = 5
                If SatirIndeks(5) = 2 Then SatirIndeks(5) = 1
                AylikSuKutlesiParametreleri(5, SatirIndeks(5) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(5, SatirIndeks(5) + 3) = CDbl(dtNoktalar.Rows(ss)(11).ToString)
                AylikSuKutlesiParametreleri(5, SatirIndeks(5) + 5) = ss
                SatirIndeks(5) += 1
            End If
            If dtNoktalar.Rows(ss)(13).ToString = dtNoktalar.Rows(ss)(14).ToString Then  '7 
                AylikSuKutlesiParametreleri(6, 0) = 6
                If SatirIndeks(6) = 2 Then SatirIndeks(6) = 1
                AylikSuKutlesiParametreleri(6, SatirIndeks(6) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(6, SatirIndeks(6) + 3) = CDbl(dtNoktalar.Rows(ss)(13).ToString)
                AylikSuKutlesiParametreleri(6, SatirIndeks(6) + 5) = ss
                SatirIndeks(6) += 1
            End If
            If dtNoktalar.Rows(ss)(15).ToString = dtNoktalar.Rows(ss)(16).ToString Then  '8 
                AylikSuKutlesiParametreleri(7, 0) = 7
                If SatirIndeks(7) = 2 Then SatirIndeks(7) = 1
                AylikSuKutlesiParametreleri(7, SatirIndeks(7) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(7, SatirIndeks(7) + 3) = CDbl(dtNoktalar.Rows(ss)(15).ToString)
                AylikSuKutlesiParametreleri(7, SatirIndeks(7) + 5) = ss
                SatirIndeks(7) += 1
            End If
            If dtNoktalar.Rows(ss)(17).ToString = dtNoktalar.Rows(ss)(18).ToString Then  '9 
                AylikSuKutlesiParametreleri(8, 0) = 8
                If SatirIndeks(8) = 2 Then SatirIndeks(8) = 1
                AylikSuKutlesiParametreleri(8, SatirIndeks(8) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(8, SatirIndeks(8) + 3) = CDbl(dtNoktalar.Rows(ss)(17).ToString)
                AylikSuKutlesiParametreleri(8, SatirIndeks(8) + 5) = ss
                SatirIndeks(8) += 1
            End If
            If dtNoktalar.Rows(ss)(19).ToString = dtNoktalar.Rows(ss)(20).ToString Then  '10 
                AylikSuKutlesiParametreleri(9, 0) = 9
                If SatirIndeks(9) = 2 Then SatirIndeks(9) = 1
                AylikSuKutlesiParametreleri(9, SatirIndeks(9) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(9, SatirIndeks(9) + 3) = CDbl(dtNoktalar.Rows(ss)(19).ToString)
                AylikSuKutlesiParametreleri(9, SatirIndeks(9) + 5) = ss
                SatirIndeks(9) += 1
            End If
            If dtNoktalar.Rows(ss)(21).ToString = dtNoktalar.Rows(ss)(22).ToString Then  '11 
                AylikSuKutlesiParametreleri(10, 0) = 10
                If SatirIndeks(10) = 2 Then SatirIndeks(10) = 1
                AylikSuKutlesiParametreleri(10, SatirIndeks(10) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(10, SatirIndeks(10) + 3) = CDbl(dtNoktalar.Rows(ss)(21).ToString)
                AylikSuKutlesiParametreleri(10, SatirIndeks(10) + 5) = ss
                SatirIndeks(10) += 1
            End If
            ' Aralik compares columns 23 and 24 and stores into month index 11, the last row of
            ' the array.
            If dtNoktalar.Rows(ss)(23).ToString = dtNoktalar.Rows(ss)(24).ToString Then  '12 
                AylikSuKutlesiParametreleri(11, 0) = 11
                If SatirIndeks(11) = 2 Then SatirIndeks(11) = 1
                AylikSuKutlesiParametreleri(11, SatirIndeks(11) + 1) = CDbl(dtNoktalar.Rows(ss)(0).ToString)
                AylikSuKutlesiParametreleri(11, SatirIndeks(11) + 3) = CDbl(dtNoktalar.Rows(ss)(23).ToString)
                AylikSuKutlesiParametreleri(11, SatirIndeks(11) + 5) = ss
                SatirIndeks(11) += 1
            End If

        Next

        Dim B As Int32 = 0
        For B = 0 To 11
            ' Puts the smaller x position in slot 1. Example: slot 1 at 0.5 and slot 2 at 0.3 are
            ' swapped with their values and row numbers. A slot 2 position of 0 is treated as no
            ' second point and causes no swap.
            If AylikSuKutlesiParametreleri(B, 1) > AylikSuKutlesiParametreleri(B, 2) And Not (AylikSuKutlesiParametreleri(B, 2) = 0) Then
                Konum1 = AylikSuKutlesiParametreleri(B, 1)
                Deger1 = AylikSuKutlesiParametreleri(B, 3)
                Satir1 = AylikSuKutlesiParametreleri(B, 5)

                AylikSuKutlesiParametreleri(B, 1) = AylikSuKutlesiParametreleri(B, 2)
                AylikSuKutlesiParametreleri(B, 3) = AylikSuKutlesiParametreleri(B, 4)
                AylikSuKutlesiParametreleri(B, 5) = AylikSuKutlesiParametreleri(B, 6)

                AylikSuKutlesiParametreleri(B, 2) = Konum1
                AylikSuKutlesiParametreleri(B, 4) = Deger1
                AylikSuKutlesiParametreleri(B, 6) = Satir1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Scans months from index 0 to 11 and returns the slot 2 x position of the first month whose
    ''' slot 2 value is non-zero. A month whose real value is 0 is skipped like an empty slot. It
    ''' depends on YogusmaSuyuKutlesiDegerleriBul having filled AylikSuKutlesiParametreleri.
    ''' </summary>
    Public Function IkinciNoktayiDondur() As Double

        Dim A As Int32 = 0
        For A = 0 To 11
            If Not (AylikSuKutlesiParametreleri(A, 4) = 0) Then   '1 kaydinda 5. eleman 0 olacagi icin arama donuyor
                Return AylikSuKutlesiParametreleri(A, 2)
            End If
        Next
        ' -1000 is returned when no month has a second point, so callers can test for it.
        Return -1000

    End Function

    ''' <summary>
    ''' Same scan on slot 1: returns the column 1 x position of the first month whose column 3 value
    ''' is non-zero. The month found here can differ from the one IkinciNoktayiDondur picks, because
    ''' each method scans its own slot.
    ''' </summary>
    Public Function IlkNoktayiDondur() As Double

        Dim A As Int32 = 0
        For A = 0 To 11
            If Not (AylikSuKutlesiParametreleri(A, 3) = 0) Then
                Return AylikSuKutlesiParametreleri(A, 1)
            End If
        Next

    End Function

End Class
