' Builds the graphic condensation report and opens its preview. It copies the point table into the
' report's dataset and picks one of three result sentences from YogusmaVarMi and Mesaj. It then
' fills up to nine layer rows from ArrBilesenler and KumalatifSD, blanks the unused rows, and
' draws vertical boundary lines on all twelve monthly charts. It reads this form-level state and
' computes none of it, so those values must already hold current results when the button is
' clicked.
Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

    Private Sub btnGraphicReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraphicReport.Click

        Dim drKayit As DataRow
        Dim Rapor As New rptGrafik

        ' Empties the report's table so that it holds only the rows copied in the loop below.
        Rapor.Ds_yogusma1.YogusmaIndex.Rows.Clear()

        ' Every point of dtNoktalar2 is copied, the inner surface and the indoor air included.
        For i As Integer = 0 To dtNoktalar2.Rows.Count - 1

            drKayit = Rapor.Ds_yogusma1.YogusmaIndex.NewRow
            ' Columns are copied by position, so dtNoktalar2 needs at least 25 columns in the same
            ' order as YogusmaIndex. A DBNull or non-numeric cell makes CDbl throw, and the report
            ' is never shown.
            drKayit(0) = CDbl(dtNoktalar2.Rows(i)(0))
            drKayit(1) = CDbl(dtNoktalar2.Rows(i)(1))
            drKayit(2) = CDbl(dtNoktalar2.Rows(i)(2))
            drKayit(3) = CDbl(dtNoktalar2.Rows(i)(3))
            drKayit(4) = CDbl(dtNoktalar2.Rows(i)(4))
            drKayit(5) = CDbl(dtNoktalar2.Rows(i)(5))
            drKayit(6) = CDbl(dtNoktalar2.Rows(i)(6))
            drKayit(7) = CDbl(dtNoktalar2.Rows(i)(7))
            drKayit(8) = CDbl(dtNoktalar2.Rows(i)(8))
            drKayit(9) = CDbl(dtNoktalar2.Rows(i)(9))
            drKayit(10) = CDbl(dtNoktalar2.Rows(i)(10))
            drKayit(11) = CDbl(dtNoktalar2.Rows(i)(11))
            drKayit(12) = CDbl(dtNoktalar2.Rows(i)(12))
            drKayit(13) = CDbl(dtNoktalar2.Rows(i)(13))
            drKayit(14) = CDbl(dtNoktalar2.Rows(i)(14))
            drKayit(15) = CDbl(dtNoktalar2.Rows(i)(15))
            drKayit(16) = CDbl(dtNoktalar2.Rows(i)(16))
            drKayit(17) = CDbl(dtNoktalar2.Rows(i)(17))
            drKayit(18) = CDbl(dtNoktalar2.Rows(i)(18))
            drKayit(19) = CDbl(dtNoktalar2.Rows(i)(19))
            drKayit(20) = CDbl(dtNoktalar2.Rows(i)(20))
            drKayit(21) = CDbl(dtNoktalar2.Rows(i)(21))
            drKayit(22) = CDbl(dtNoktalar2.Rows(i)(22))
            drKayit(23) = CDbl(dtNoktalar2.Rows(i)(23))
            drKayit(24) = CDbl(dtNoktalar2.Rows(i)(24))

            Rapor.Ds_yogusma1.YogusmaIndex.Rows.Add(drKayit)
            drKayit = Nothing

        Next

        ' There are three outcomes. With no condensation the text is the compliant sentence. With
        ' condensation and a non-empty Mesaj it is the 3 °C inner-surface rule sentence. Otherwise
        ' it is the plain condensation sentence. A Mesaj of Nothing compares equal to "" here.
        If Not YogusmaVarMi Then
            Rapor.txtSonuc.Text = "Yapı Bileşeninde yoğuşma meydana gelmemiştir. Standarta uygundur."
        Else
            If Mesaj <> "" Then
                Rapor.txtSonuc.Text = "'İç yüzey sıcaklığı ile kabul edilen iç ortam sıcaklığı arasındaki fark 3 °C'den fazla olamaz' şartını sağlamamaktadır."
            Else
                Rapor.txtSonuc.Text = "Yapı Bileşeninde yoğuşma meydana gelmiştir."
            End If
        End If

        ' k starts at 1 and is raised once per layer, so after the loop it is the number of the
        ' first unused row. For example, UBound(ArrBilesenler) = 5 runs i = 1 to 4 and leaves k =
        ' 5.
        Dim k As Integer = 1
        ' Row i shows the layer name from ArrBilesenler(i, 1) and its range from KumalatifSD(i) to
        ' KumalatifSD(i + 1). Only rows 1 to 9 exist, so a tenth or later layer still raises k but
        ' writes nothing.
        For i As Integer = 1 To UBound(ArrBilesenler) - 1
            If i = 1 Then
                Rapor.txtNo1.Text = "1.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir1.Text = ArrBilesenler(i, 1)
            ElseIf i = 2 Then
                Rapor.txtNo2.Text = "2.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir2.Text = ArrBilesenler(i, 1)
            ElseIf i = 3 Then
                Rapor.txtNo3.Text = "3.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir3.Text = ArrBilesenler(i, 1)
            ElseIf i = 4 Then
                Rapor.txtNo4.Text = "4.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir4.Text = ArrBilesenler(i, 1)
            ElseIf i = 5 Then
                Rapor.txtNo5.Text = "5.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir5.Text = ArrBilesenler(i, 1)
            ElseIf i = 6 Then
                Rapor.txtNo6.Text = "6.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir6.Text = ArrBilesenler(i, 1)
            ElseIf i = 7 Then
                Rapor.txtNo7.Text = "7.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir7.Text = ArrBilesenler(i, 1)
            ElseIf i = 8 Then
                Rapor.txtNo8.Text = "8.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir8.Text = ArrBilesenler(i, 1)
            ElseIf i = 9 Then
                Rapor.txtNo9.Text = "9.)  " & KumalatifSD(i) & " - " & KumalatifSD(i + 1)
                Rapor.txtSatir9.Text = ArrBilesenler(i, 1)
            End If
            k = k + 1
        Next

        ' Blanks rows 9 down to k. With k = 5, rows 9 to 5 are cleared. With k = 1 (no layers),
        ' all nine rows are cleared. With k of 10 or more, the loop runs zero times.
        For j As Integer = 9 To k Step -1
            If j = 9 Then
                Rapor.txtNo9.Text = ""
                Rapor.txtSatir9.Text = ""
            ElseIf j = 8 Then
                Rapor.txtNo8.Text = ""
                Rapor.txtSatir8.Text = ""
            ElseIf j = 7 Then
                Rapor.txtNo7.Text = ""
                Rapor.txtSatir7.Text = ""
            ElseIf j = 6 Then
                Rapor.txtNo6.Text = ""
                Rapor.txtSatir6.Text = ""
            ElseIf j = 5 Then
                Rapor.txtNo5.Text = ""
                Rapor.txtSatir5.Text = ""
            ElseIf j = 4 Then
                Rapor.txtNo4.Text = ""
                Rapor.txtSatir4.Text = ""
            ElseIf j = 3 Then
                Rapor.txtNo3.Text = ""
                Rapor.txtSatir3.Text = ""
            ElseIf j = 2 Then
                Rapor.txtNo2.Text = ""
                Rapor.txtSatir2.Text = ""
            ElseIf j = 1 Then
                Rapor.txtNo1.Text = ""
                Rapor.txtSatir1.Text = ""
            End If
        Next

        Dim s As DevExpress.XtraCharts.Series
        Dim lsv As New DevExpress.XtraCharts.LineSeriesView

        ' Adds one vertical line per boundary, from y = 0 to y = 3500 at x = KumalatifSD(i). For
        ' example, UBound(KumalatifSD) = 6 gives i = 1 to 4, so four lines on each chart.
        For i As Integer = 1 To UBound(KumalatifSD) - 2
            s = New DevExpress.XtraCharts.Series()
            s.ScaleType = DevExpress.XtraCharts.ScaleType.Numerical
            s.ShowInLegend = False
            s.Label.Visible = False
            s.View = lsv
            s.Points.AddRange(New DevExpress.XtraCharts.SeriesPoint() {New DevExpress.XtraCharts.SeriesPoint(CObj(KumalatifSD(i)), New Object() {0}), New DevExpress.XtraCharts.SeriesPoint(CObj(KumalatifSD(i)), New Object() {3500})})
            ' Each monthly chart receives its own clone, and the shared s is never added directly
            ' to any chart.
            Rapor.cOcak.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cSubat.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cMart.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cNisan.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cMayis.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cHaziran.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cTemmuz.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cAgustos.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cEylul.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cEkim.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cKasim.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            Rapor.cAralik.Series.Add(CType(s.Clone(), DevExpress.XtraCharts.Series))
            s = Nothing
        Next

        ' The preview opens only after the table, text boxes and charts are all filled.
        Rapor.ShowPreview()

    End Sub

End Class
