' Builds the data behind a report table and a set of per-month curves from the form's
' two-dimensional component array ArrBilesenler and its month labels. Cizelge1VerileriAktar copies
' nine columns of each component row into dtCizelge1RPT. IkinciBolumDegerleriniBul fills the
' twelve Td month arrays from the labels and column 8 of the array, then derives the matching Ps
' arrays from them through DSBFormul. dtNoktaTableOlustur gives dtNoktalar and dtNoktalar2 the
' same Double schema. The helpers return a lookup string, a sum over column 4 and surface captions
' that draw on the shared counter Kacinci.
Imports System.Math
Imports IK_TNM.TanimFonksiyonlari

Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One array per month, indexed by layer position from 0 up to UBound of the January array.
    ''' They must be dimensioned before IkinciBolumDegerleriniBul runs, and each must be at least as
    ''' long as TdArrAylikHesaplananOcak.
    ''' </summary>
    Public TdArrAylikHesaplananOcak(), TdArrAylikHesaplananSubat(), TdArrAylikHesaplananMart(), TdArrAylikHesaplananNisan(), TdArrAylikHesaplananMayis(), _
    TdArrAylikHesaplananHaziran(), TdArrAylikHesaplananTemmuz(), TdArrAylikHesaplananAgustos(), TdArrAylikHesaplananEylul(), TdArrAylikHesaplananEkim(), _
    TdArrAylikHesaplananKasim(), TdArrAylikHesaplananAralik() As Double
    ''' <summary>
    ''' Parallel to the Td arrays: element Sn of each month holds DSBFormul applied to the Td
    ''' element at the same index and month.
    ''' </summary>
    Public PsArrAylikHesaplananOcak(), PsArrAylikHesaplananSubat(), PsArrAylikHesaplananMart(), PsArrAylikHesaplananNisan(), PsArrAylikHesaplananMayis(), _
    PsArrAylikHesaplananHaziran(), PsArrAylikHesaplananTemmuz(), PsArrAylikHesaplananAgustos(), PsArrAylikHesaplananEylul(), PsArrAylikHesaplananEkim(), _
    PsArrAylikHesaplananKasim(), PsArrAylikHesaplananAralik() As Double
    ''' <summary>
    ''' Rebuilds the report rows from scratch, so repeated calls never duplicate rows. It expects
    ''' dtCizelge1RPT to have at least nine columns and each ArrBilesenler row to have at least nine
    ''' entries.
    ''' </summary>
    Public Sub Cizelge1VerileriAktar()
        dtCizelge1RPT.Rows.Clear()
        ' LBound and UBound with no dimension argument walk the first dimension, so one report row
        ' is produced per component row, in array order.
        For Nesne As Integer = LBound(ArrBilesenler) To UBound(ArrBilesenler)
            Dim satirAra As DataRow
            satirAra = dtCizelge1RPT.NewRow
            satirAra(0) = ArrBilesenler(Nesne, 0)
            satirAra(1) = ArrBilesenler(Nesne, 1)
            satirAra(2) = ArrBilesenler(Nesne, 2)
            satirAra(3) = ArrBilesenler(Nesne, 3)
            satirAra(4) = ArrBilesenler(Nesne, 4)
            satirAra(5) = ArrBilesenler(Nesne, 5)
            satirAra(6) = ArrBilesenler(Nesne, 6)
            satirAra(7) = ArrBilesenler(Nesne, 7)
            satirAra(8) = ArrBilesenler(Nesne, 8)
            dtCizelge1RPT.Rows.Add(satirAra)
            satirAra = Nothing
        Next
    End Sub
    ''' <summary>
    ''' Returns the first two fields of the first row that AIDGetir yields, joined by a pipe. For
    ''' example, a row holding 2 and 3 gives "2|3". An index outside 0 to 4, or any exception such
    ''' as an empty result table, leaves the String return at its default, Nothing.
    ''' </summary>
    Public Shared Function LamdaDegerleriniGetir(ByVal index As Integer) As String
        Dim ClmAd, ClmAI As DataColumn
        Dim dt As New DataTable
        ClmAI = New DataColumn("AI")
        ClmAI.ColumnName = "AI"
        ClmAI.DataType = System.Type.GetType("System.Double")
        dt.Columns.Add(ClmAI)
        ClmAd = New DataColumn("AD")
        ClmAd.ColumnName = "AD"
        ClmAd.DataType = System.Type.GetType("System.Double")
        dt.Columns.Add(ClmAd)
        Try
            ' The index maps to the AIDGetir argument as 0→1, 1→3, 2→4, 3→5 and 4→6, so argument 2
            ' is never requested here.
            Select Case index
                Case 0
                    dt = AIDGetir(1)
                    Return dt.Rows.Item(0).Item(0).ToString & "|" & dt.Rows.Item(0).Item(1).ToString
                Case 1
                    dt = AIDGetir(3)
                    Return dt.Rows.Item(0).Item(0).ToString & "|" & dt.Rows.Item(0).Item(1).ToString
                Case 2
                    dt = AIDGetir(4)
                    Return dt.Rows.Item(0).Item(0).ToString & "|" & dt.Rows.Item(0).Item(1).ToString
                Case 3
                    dt = AIDGetir(5)
                    Return dt.Rows.Item(0).Item(0).ToString & "|" & dt.Rows.Item(0).Item(1).ToString
                Case 4
                    dt = AIDGetir(6)
                    Return dt.Rows.Item(0).Item(0).ToString & "|" & dt.Rows.Item(0).Item(1).ToString
                Case Else
                    dt = Nothing
            End Select
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Fills element 0 of each month array with that month's label value. Every later element is
    ''' interpolated between the month value and lblTYic. A non-numeric label makes CDbl throw, and
    ''' nothing in this method catches it.
    ''' </summary>
    Public Sub IkinciBolumDegerleriniBul()
        Dim Sn As Integer = 0
        ' Si bounds both loops, so the twelve Td and Ps arrays must all reach index Si.
        ' ArrBilesenler must have at least Si rows, because row Sn-1 is read for each Sn.
        Dim Si As Integer = UBound(TdArrAylikHesaplananOcak)
        TdArrAylikHesaplananOcak(Sn) = CDbl(lbl1.Text)
        TdArrAylikHesaplananSubat(Sn) = CDbl(lbl2.Text)
        TdArrAylikHesaplananMart(Sn) = CDbl(lbl3.Text)
        TdArrAylikHesaplananNisan(Sn) = CDbl(lbl4.Text)
        TdArrAylikHesaplananMayis(Sn) = CDbl(lbl5.Text)
        TdArrAylikHesaplananHaziran(Sn) = CDbl(lbl6.Text)
        TdArrAylikHesaplananTemmuz(Sn) = CDbl(lbl7.Text)
        TdArrAylikHesaplananAgustos(Sn) = CDbl(lbl8.Text)
        TdArrAylikHesaplananEylul(Sn) = CDbl(lbl9.Text)
        TdArrAylikHesaplananEkim(Sn) = CDbl(lbl10.Text)
        TdArrAylikHesaplananKasim(Sn) = CDbl(lbl11.Text)
        TdArrAylikHesaplananAralik(Sn) = CDbl(lbl12.Text)
        For Sn = 1 To Si
            ' Each value is month + (row Sn-1 column 8 ÷ last row column 8) × (lblTYic − month).
            ' For example, with lbl1 = 0, lblTYic = 20, row column 8 = 0.5 and last-row column 8 =
            ' 2, the result is 0 + 0.25 × 20 = 5. A zero in the last row's column 8 makes the
            ' Double division give Infinity or NaN rather than throw.
            TdArrAylikHesaplananOcak(Sn) = CDbl(lbl1.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl1.Text))))
            TdArrAylikHesaplananSubat(Sn) = CDbl(lbl2.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl2.Text))))
            TdArrAylikHesaplananMart(Sn) = CDbl(lbl3.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl3.Text))))
            TdArrAylikHesaplananNisan(Sn) = CDbl(lbl4.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl4.Text))))
            TdArrAylikHesaplananMayis(Sn) = CDbl(lbl5.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl5.Text))))
            TdArrAylikHesaplananHaziran(Sn) = CDbl(lbl6.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl6.Text))))
            TdArrAylikHesaplananTemmuz(Sn) = CDbl(lbl7.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl7.Text))))
            TdArrAylikHesaplananAgustos(Sn) = CDbl(lbl8.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl8.Text))))
            TdArrAylikHesaplananEylul(Sn) = CDbl(lbl9.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl9.Text))))
            TdArrAylikHesaplananEkim(Sn) = CDbl(lbl10.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl10.Text))))
            TdArrAylikHesaplananKasim(Sn) = CDbl(lbl11.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl11.Text))))
            TdArrAylikHesaplananAralik(Sn) = CDbl(lbl12.Text) + ((CDbl(ArrBilesenler(Sn - 1, 8))) / (CDbl(ArrBilesenler(UBound(ArrBilesenler), 8))) * (CDbl(lblTYic.Text) - (CDbl(lbl12.Text))))
        Next
        ' This loop must follow the Td loops, because each Ps element is computed from the Td
        ' value already stored at the same index, including index 0.
        For Sn = 0 To Si
            PsArrAylikHesaplananOcak(Sn) = DSBFormul(TdArrAylikHesaplananOcak(Sn))
            PsArrAylikHesaplananSubat(Sn) = DSBFormul(TdArrAylikHesaplananSubat(Sn))
            PsArrAylikHesaplananMart(Sn) = DSBFormul(TdArrAylikHesaplananMart(Sn))
            PsArrAylikHesaplananNisan(Sn) = DSBFormul(TdArrAylikHesaplananNisan(Sn))
            PsArrAylikHesaplananMayis(Sn) = DSBFormul(TdArrAylikHesaplananMayis(Sn))
            PsArrAylikHesaplananHaziran(Sn) = DSBFormul(TdArrAylikHesaplananHaziran(Sn))
            PsArrAylikHesaplananTemmuz(Sn) = DSBFormul(TdArrAylikHesaplananTemmuz(Sn))
            PsArrAylikHesaplananAgustos(Sn) = DSBFormul(TdArrAylikHesaplananAgustos(Sn))
            PsArrAylikHesaplananEylul(Sn) = DSBFormul(TdArrAylikHesaplananEylul(Sn))
            PsArrAylikHesaplananEkim(Sn) = DSBFormul(TdArrAylikHesaplananEkim(Sn))
            PsArrAylikHesaplananKasim(Sn) = DSBFormul(TdArrAylikHesaplananKasim(Sn))
            PsArrAylikHesaplananAralik(Sn) = DSBFormul(TdArrAylikHesaplananAralik(Sn))
        Next
    End Sub
    ''' <summary>
    ''' Adds 25 Double columns: Sd, then a P and Ps pair for each month from January to December.
    ''' Adding an existing column name to a DataTable throws DuplicateNameException, so this can run
    ''' only once per table instance.
    ''' </summary>
    Public Sub dtNoktaTableOlustur()
        dtNoktalar.Columns.Add("Sd", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("POcak", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsOcak", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PSubat", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsSubat", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PMart", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsMart", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PNisan", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsNisan", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PMayis", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsMayis", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PHaziran", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsHaziran", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PTemmuz", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsTemmuz", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PAgustos", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsAgustos", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PEylul", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsEylul", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PEkim", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsEkim", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PKasim", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsKasim", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PAralik", System.Type.GetType("System.Double"))
        dtNoktalar.Columns.Add("PsAralik", System.Type.GetType("System.Double"))

        ' dtNoktalar2 receives exactly the same column names and order as dtNoktalar, so rows can
        ' be built the same way for either table.
        dtNoktalar2.Columns.Add("Sd", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("POcak", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsOcak", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PSubat", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsSubat", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PMart", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsMart", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PNisan", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsNisan", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PMayis", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsMayis", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PHaziran", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsHaziran", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PTemmuz", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsTemmuz", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PAgustos", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsAgustos", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PEylul", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsEylul", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PEkim", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsEkim", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PKasim", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsKasim", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PAralik", System.Type.GetType("System.Double"))
        dtNoktalar2.Columns.Add("PsAralik", System.Type.GetType("System.Double"))
    End Sub
    ''' <summary>
    ''' Sums column 4 of ArrBilesenler over rows indis through Sinir inclusive. For example, entries
    ''' "0.2", "-" and "1.5" give 1.7. If indis is greater than Sinir the loop does not run and the
    ''' result is 0. Any entry other than "-" that is not numeric makes CDbl throw.
    ''' </summary>
    Public Function ToplamSdDondur(ByVal indis As Integer, ByVal Sinir As Integer) As Double
        Dim toplamsd As Double = 0
        Dim toplamsd2 As Double = 0
        For i As Integer = indis To Sinir
            ' toplamsd stays 0, so a "-" row adds nothing to the total.
            If ArrBilesenler(i, 4) = "-" Then
                toplamsd2 += toplamsd

            Else
                toplamsd2 += CDbl(ArrBilesenler(i, 4))
            End If
        Next
        Return toplamsd2
    End Function
    ''' <summary>
    ''' Returns a caption from a row's position Sira within 0 to Sinir and also stores it in
    ''' YuzeyAdi. The numbered captions depend on the shared Kacinci counter, which this method
    ''' increments but never resets. For example, with Sinir = 5 and Kacinci = 1, calls for Sira 0
    ''' to 5 in order give Dış Ortam, Dış Yuzey, 1.Yuzey, 2.Yuzey, İç Yuzey and İç Ortam.
    ''' </summary>
    Public Function YuzeyAdiGetir(ByVal Sira As Integer, ByVal Sinir As Integer) As String
        ' The inner-side tests come first, so they win when the positions overlap. With Sinir = 1,
        ' Sira 1 gives "İç Ortam" and Sira 0 gives "İç Yuzey".
        If Sira = Sinir Then
            YuzeyAdi = "İç Ortam"
        ElseIf Sira = Sinir - 1 Then
            YuzeyAdi = "İç Yuzey"
        ElseIf Sira = 0 Then
            YuzeyAdi = "Dış Ortam"
        ElseIf Sira = 1 Then
            YuzeyAdi = "Dış Yuzey"
        Else
            ' Only middle positions consume a number. Calling out of order or more than once for
            ' the same row shifts every later number.
            YuzeyAdi = Kacinci & ".Yuzey"
            Kacinci = Kacinci + 1
        End If
        Return YuzeyAdi
    End Function
End Class
