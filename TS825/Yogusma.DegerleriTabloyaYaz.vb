' Builds the component table ArrBilesenler for one construction element from one of eight
' datasets, then calls the two follow-up steps on it. KokIndeks chooses the dataset and
' DugumIndeks chooses the table inside it. The table is framed by an outer-surface row on top and
' an inner-surface row at the bottom, with one row per layer between them. Each layer row copies
' four table columns as text and adds a rounded product, a rounded quotient and values from
' SDTDondur and RTDondur, keyed by the array row number. The eight branches are identical except
' for the dataset read, so any change to one must be repeated in all of them.
Imports IK_TNM

Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

#Region "TS 825 Bölüm 3"

    ''' <summary>
    ''' Fills every cell of ArrBilesenler for the current KokIndeks and DugumIndeks, then calls
    ''' Cizelge1VerileriAktar and IkinciBolumDegerleriniBul in that order. Both calls run even when
    ''' KokIndeks is outside 0 to 7. In that case no branch matches, no ReDim happens, and
    ''' ArrBilesenler keeps whatever it held before.
    ''' </summary>
    Public Sub DegerleriTabloyaYaz()
        Dim i As Integer
        ' KokIndeks 0 reads dsDuvarDisHavayaAcikY. The later branches repeat this block with other
        ' datasets.
        If KokIndeks = 0 Then
            ' Allocates Count + 2 rows (indices 0 to Count + 1) and 9 columns (0 to 8), discarding
            ' old contents because Preserve is not used. Row 0 is the outer-surface row, rows 1 to
            ' Count are layers, and the last row is the inner-surface row. Example: 3 table rows
            ' give ReDim(4, 8), so rows 0 to 4.
            ReDim ArrBilesenler(dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ' IIf evaluates both branches and returns Object. CStr formats the Double with the
            ' current culture, so under a comma-decimal culture this cell holds "0,08" or "0,04"
            ' rather than "0.08".
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ' Column 8 of the outer row starts from the same value as column 7, giving the
            ' starting point of the running column for the rows below.
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ' UBound with no dimension argument returns the upper bound of the first dimension,
            ' which is the last row index (Count + 1).
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ' Unlike the outer row, this cell receives the Double 0.25 rather than a string, and
            ' it does not depend on chkSelect.
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            ' z is the array row being filled. It starts at 1 because row 0 is already the
            ' outer-surface row.
            Dim z As Integer = 1
            ' Walks the table from its last row to its first, so array row 1 holds the table's
            ' last row. Example: with 3 table rows, i takes the values 2, 1, 0 while z takes 1, 2,
            ' 3. An empty table skips the loop entirely.
            For i = dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ' Column 0 holds the 1-based layer number in the order written here, not the
                ' DataRow index.
                ArrBilesenler(z, 0) = z
                ' Table columns are copied out of order: Item(2) goes to column 1, Item(1) to
                ' column 2, Item(4) to column 3 and Item(3) to column 6. A DBNull cell becomes an
                ' empty string through ToString, and CDbl then throws when that string is
                ' converted below.
                ArrBilesenler(z, 1) = dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ' Column 4 is the rounded product of columns 2 and 3. The copied strings are
                ' parsed back with CDbl under the current culture, so a non-numeric cell throws
                ' InvalidCastException here.
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ' SDTDondur receives only the row number z. It is called after columns 2 to 4 of
                ' this row are filled, but before columns 6 to 8.
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsDuvarDisHavayaAcikY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ' Column 7 is the rounded quotient of column 2 over column 6. Because both
                ' operands are Doubles, a zero in column 6 yields an infinite or NaN Double before
                ' rounding, not a DivideByZeroException.
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ' RTDondur is called for row z only after column 7 of that row has been set. Rows
                ' are processed top to bottom, so earlier rows are complete when a later row is
                ' handled.
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ' After the loop z equals Count + 1, which is the last row index. The inner-surface
            ' row therefore gets RTDondur of its own index. Example: with 3 layers, z is 4 and
            ' RTDondur(4) is called. With an empty table, z stays at 1, which is also the last
            ' row.
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 1 Then
            ' KokIndeks 1 repeats the same layout using dsDuvarTopragaTemasEdenY.
            ReDim ArrBilesenler(dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsDuvarTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 2 Then
            ' KokIndeks 2 repeats the same layout using dsTavanUzeriAcikY.
            ReDim ArrBilesenler(dsTavanUzeriAcikY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsTavanUzeriAcikY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsTavanUzeriAcikY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsTavanUzeriAcikY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsTavanUzeriAcikY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsTavanUzeriAcikY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 3 Then
            ' KokIndeks 3 repeats the same layout using dsTavanCatiliKullanilanY.
            ReDim ArrBilesenler(dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsTavanCatiliKullanilanY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 4 Then
            ' KokIndeks 4 repeats the same layout using dsTavanCatiliKullanilmayanY.
            ReDim ArrBilesenler(dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsTavanCatiliKullanilmayanY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 5 Then
            ' KokIndeks 5 repeats the same layout using dsTabanTopragaTemasEdenY.
            ReDim ArrBilesenler(dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsTabanTopragaTemasEdenY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 6 Then
            ' KokIndeks 6 repeats the same layout using dsTabanIsititilmayanIcOrtamaBitisikY.
            ReDim ArrBilesenler(dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsTabanIsititilmayanIcOrtamaBitisikY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        ElseIf KokIndeks = 7 Then
            ' KokIndeks 7 repeats the same layout using dsTabanAcikGecitUzeriY, the last case. No
            ' Else branch follows it.
            ReDim ArrBilesenler(dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows.Count + 1, 8)
            ArrBilesenler(0, 0) = "-"
            ArrBilesenler(0, 1) = "Dış yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(0, 2) = "-"
            ArrBilesenler(0, 3) = "-"
            ArrBilesenler(0, 4) = "-"
            ArrBilesenler(0, 5) = "-"
            ArrBilesenler(0, 6) = "-"
            ArrBilesenler(0, 7) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(0, 8) = IIf(Me.chkSelect.Checked = True, CStr(0.08), CStr(0.04))
            ArrBilesenler(UBound(ArrBilesenler), 0) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 1) = "İç yüzeyin yüzeysel ısıl iletkenlik direnci"
            ArrBilesenler(UBound(ArrBilesenler), 2) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 3) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 4) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 5) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 6) = "-"
            ArrBilesenler(UBound(ArrBilesenler), 7) = 0.25
            Dim z As Integer = 1
            For i = dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows.Count - 1 To 0 Step -1
                ArrBilesenler(z, 0) = z
                ArrBilesenler(z, 1) = dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows(i).Item(2).ToString
                ArrBilesenler(z, 2) = dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows(i).Item(1).ToString
                ArrBilesenler(z, 3) = dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows(i).Item(4).ToString
                ArrBilesenler(z, 4) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) * CDbl(ArrBilesenler(z, 3)))
                ArrBilesenler(z, 5) = SDTDondur(z)
                ArrBilesenler(z, 6) = dsTabanAcikGecitUzeriY.Tables(DugumIndeks).Rows(i).Item(3).ToString
                ArrBilesenler(z, 7) = TanimFonksiyonlari.RakamYuvarla(CDbl(ArrBilesenler(z, 2)) / CDbl(ArrBilesenler(z, 6)))
                ArrBilesenler(z, 8) = RTDondur(z)
                z += 1
            Next
            ' Closes the last branch the same way as the others, computing the inner-surface row's
            ' column 8 with the final z.
            ArrBilesenler(UBound(ArrBilesenler), 8) = RTDondur(z)
        End If

        ' Runs only after a branch has finished filling ArrBilesenler, including the inner row's
        ' column 8. When KokIndeks matches no branch, it runs on the previous array instead.
        Cizelge1VerileriAktar()
        ' Called after Cizelge1VerileriAktar, so it runs once the first transfer step is done.
        ' Swapping these two calls changes that order.
        IkinciBolumDegerleriniBul()
    End Sub

#End Region

End Class
