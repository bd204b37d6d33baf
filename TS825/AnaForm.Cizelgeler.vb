' Builds the heating-energy report, a window-exception verdict and a marker for user-typed window
' U values, all for the Crystal Reports viewer on frmCizelgeProje. Cizelge1Fonksiyonu lays out
' dtIsiRaporu through IsiEnerjisiTableOlustur and fills twelve rows from
' SicaklikCizelgesiDegerleri. It then copies the table into dsIsiEnerjisi, binds it to a new
' rptIsitmaEnerjisi and sets formula fields, one of them from Cizelge2PencereDegeriGetir. That
' function reads area and U values from the DataSets held by _SaveFile. The shared report fields
' are cleared after each run, so every call rebuilds them.
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports IK_TNM.TanimFonksiyonlari


Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Double buffering with UserPaint and AllPaintingInWmPaint paints the form off-screen inside
    ''' WM_PAINT, skipping the separate background erase that causes flicker.
    ''' </summary>
    Public Sub EnableDoubleBuffering()

        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(ControlStyles.DoubleBuffer Or _
           ControlStyles.UserPaint Or _
           ControlStyles.AllPaintingInWmPaint, _
           True)


        ' SetStyle only records the flags; UpdateStyles pushes them to the window that already
        ' exists, so they take effect without re-creating the handle.
        Me.UpdateStyles()

    End Sub

    Private Sub InitializeForm()

    End Sub

    ''' <summary>
    ''' Cizelge1ProjeBilgileriRaporla must run first so the viewer's refresh redraws the report with
    ''' the project data just written.
    ''' </summary>
    Public Sub ProjeBilgileriYazdirFonksiyonu()

        Cizelge1ProjeBilgileriRaporla()

        frmCizelgeProje.CryReportSection.RefreshReport()

    End Sub

    ''' <summary>
    ''' Rebuilds the heating-energy table, binds it to the report, fills the report's formula fields
    ''' and shows the result in the viewer; SicaklikCizelgesiDegerleri must already hold at least 12
    ''' rows and 18 columns of values.
    ''' </summary>
    Public Sub Cizelge1Fonksiyonu()

        dtIsiRaporu = Nothing

        ' dtIsiRaporu was just set to Nothing, so this always creates a new table;
        ' IsiEnerjisiTableOlustur therefore adds its columns to an empty table and cannot hit
        ' duplicate column names.
        If dtIsiRaporu Is Nothing Then
            dtIsiRaporu = New DataTable

        End If

        Dim dr As DataRow, Index As Integer

        IsiEnerjisiTableOlustur()

        Index = 0

            ' Exactly twelve rows, one per array row 0 to 11; a non-numeric cell makes CInt or
            ' CDbl throw and stops the whole report.
            For Index = 0 To 11

                dr = dtIsiRaporu.NewRow

                ' Array columns are not taken in order; each value goes into the column named for
                ' it in IsiEnerjisiTableOlustur. CInt rounds half to even, so 2.5 becomes 2 and
                ' 3.5 becomes 4.
                dr.Item(0) = CInt(SicaklikCizelgesiDegerleri(Index, 0))
                dr.Item(1) = CDbl(SicaklikCizelgesiDegerleri(Index, 1))
                dr.Item(2) = CDbl(SicaklikCizelgesiDegerleri(Index, 4))
                dr.Item(3) = CDbl(SicaklikCizelgesiDegerleri(Index, 7))
                dr.Item(4) = CDbl(SicaklikCizelgesiDegerleri(Index, 2))
                dr.Item(5) = CDbl(SicaklikCizelgesiDegerleri(Index, 3))
                dr.Item(6) = CDbl(SicaklikCizelgesiDegerleri(Index, 9))
                dr.Item(7) = CDbl(SicaklikCizelgesiDegerleri(Index, 8))
                dr.Item(8) = CInt(SicaklikCizelgesiDegerleri(Index, 10))
                dr.Item(9) = CDbl(SicaklikCizelgesiDegerleri(Index, 12))
                dr.Item(10) = CInt(SicaklikCizelgesiDegerleri(Index, 11))
                dr.Item(11) = CDbl(SicaklikCizelgesiDegerleri(Index, 16))
                dr.Item(12) = CDbl(SicaklikCizelgesiDegerleri(Index, 5))
                dr.Item(13) = CInt(SicaklikCizelgesiDegerleri(Index, 6))
                dr.Item(14) = CInt(SicaklikCizelgesiDegerleri(Index, 14))
                ' The Bolge column is a string, and a period is appended to the raw value, so 3
                ' becomes "3.".
                dr.Item(15) = SicaklikCizelgesiDegerleri(Index, 13) & "."
                dr.Item(16) = CDbl(SicaklikCizelgesiDegerleri(Index, 15))
                dr.Item(17) = SicaklikCizelgesiDegerleri(Index, 17)
                dtIsiRaporu.Rows.Add(dr)

                dr = Nothing

            Next



        Dim Tirnak As String
        Dim Pencere As String
        Dim raporIsitmaEnerjisi As rptIsitmaEnerjisi
        ' Each formula value is wrapped in double quotes so the report evaluates it as a string
        ' literal rather than as formula code.
        Tirnak = """"
        If raporIsitmaEnerjisi Is Nothing Then
            ' raporIsitmaEnerjisi is a new local, so a fresh report object is created on every
            ' call.
            raporIsitmaEnerjisi = New rptIsitmaEnerjisi
        End If

        If dsIsiEnerjisi Is Nothing Then
            dsIsiEnerjisi = New DsIsiIhtiyaci
        End If

        ' Keeps whatever table sits at index 0 and drops any earlier copy at index 1, so the copy
        ' added next is always Tables(1), the index bound below.
        If dsIsiEnerjisi.Tables.Count > 1 Then
            dsIsiEnerjisi.Tables.RemoveAt(1)
        End If

        ' Copy adds an independent table with the same schema and rows; later changes to
        ' dtIsiRaporu do not reach the bound data.
        dsIsiEnerjisi.Tables.Add(dtIsiRaporu.Copy)

        raporIsitmaEnerjisi.SetDataSource(dsIsiEnerjisi.Tables(1))
        ' The summary formula fields all read from array row 11, the last of the twelve rows
        ' loaded above.
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("An").Text = Tirnak & SicaklikCizelgesiDegerleri(11, 12) & Tirnak
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("Vbrut").Text = Tirnak & SicaklikCizelgesiDegerleri(11, 11) & Tirnak
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("QUssu").Text = Tirnak & FormatNumber(SicaklikCizelgesiDegerleri(11, 16), 2) & Tirnak
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("AToplamVbrut").Text = Tirnak & SicaklikCizelgesiDegerleri(11, 15) & Tirnak
        ' The label depends on whether row 11, column 15 lies within 0.2 to 1.5 inclusive: 0.9
        ' gives "EK A.2' den", while 0.1 or 1.6 gives "EK A.1' den".
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("BelgeTip").Text = Tirnak & IIf(CDbl(SicaklikCizelgesiDegerleri(11, 15)) >= 0.2 And CDbl(SicaklikCizelgesiDegerleri(11, 15)) <= 1.5, "EK A.2' den", "EK A.1' den") & Tirnak
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("Formul").Text = Tirnak & SicaklikCizelgesiDegerleri(11, 17) & Tirnak
        raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("AToplam").Text = Tirnak & SicaklikCizelgesiDegerleri(11, 14) & Tirnak

        ' Any exception while reading the project setting is ignored, and IslikDegeri then keeps
        ' the text the report itself defines.
        Try

        If _SaveFile._Proje_EnerjiKazanciTipiP = "Normal" Then
            raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("IslikDegeri").Text = Tirnak & "5" & Tirnak
        Else
            raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("IslikDegeri").Text = Tirnak & "10" & Tirnak
        End If

        Catch ex As Exception

        End Try

        Pencere = Cizelge2PencereDegeriGetir()

        ' An empty result means the window-ratio rule did not apply, so a12 is left as the report
        ' defines it.
        If Not Pencere = "" Then
            raporIsitmaEnerjisi.DataDefinition.FormulaFields.Item("a12").Text = Tirnak & Pencere & Tirnak
        End If

        ' The viewer keeps the report through ReportSource, so clearing the local reference below
        ' does not clear what is displayed.
        frmCizelgeProje.CryReportSection.ReportSource = raporIsitmaEnerjisi

        frmCizelgeProje.CryReportSection.RefreshReport()

        ' Clearing the shared fields makes the next call start from a new table and a new
        ' DsIsiIhtiyaci.
        dtIsiRaporu = Nothing
        dsIsiEnerjisi = Nothing
        raporIsitmaEnerjisi = Nothing

    End Sub

    ''' <summary>
    ''' Returns an empty string unless windows make up at least 60% of window plus exposed-wall
    ''' area. It then returns a fail message if any window U exceeds 2.1, or if any wall, floor or
    ''' roof U exceeds the regional limit; otherwise it returns a pass message.
    ''' </summary>
    Public Function Cizelge2PencereDegeriGetir() As String

        Dim Pencereler, ToplamAlan As Double

        ToplamAlan = 0

        ' Only the first row of each wall table counts; a blank Alan is skipped, and a table with
        ' no rows or a non-numeric area is dropped by the empty Catch.
        For i = 0 To _SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables.Count - 1

            Try

                If Not _SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(i).Rows(0).Item("Alan").ToString = "" Then
                    ToplamAlan = ToplamAlan + CDbl(_SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(i).Rows(0).Item("Alan").ToString)
                End If

            Catch ex As Exception

            End Try

        Next

        Pencereler = 0

        For i = 0 To _SaveFile.dsPencere.Tables.Count - 1


            Try

                ' Window areas come from column A of each window table's first row, with the same
                ' skip rules as the walls.
                If Not _SaveFile.dsPencere.Tables(i).Rows(0).Item("A").ToString = "" Then
                    Pencereler = CDbl(_SaveFile.dsPencere.Tables(i).Rows(0).Item("A").ToString) + Pencereler
                End If

            Catch ex As Exception

            End Try

        Next

        Dim Gecerli As Boolean

        Gecerli = True

        ' Example: 30 m² of windows and 15 m² of walls give 30 / 45 = 0.667, so the checks run. If
        ' both sums are 0 the Double division gives NaN, the comparison is false, and "" is
        ' returned.
        If Pencereler / (ToplamAlan + Pencereler) >= 0.6 Then

            For i = 0 To _SaveFile.dsPencere.Tables.Count - 1

                Try

                    If Not _SaveFile.dsPencere.Tables(i).Rows(0).Item("A").ToString = "" Then

                        ' U is read only for windows with a non-blank area; a U equal to 2.1
                        ' passes, and the first U above it ends the scan.
                        If CDbl(_SaveFile.dsPencere.Tables(i).Rows(0).Item("U").ToString) > 2.1 Then
                            Gecerli = False
                            Exit For
                        End If
                    End If

                Catch ex As Exception

                End Try

            Next

            If Gecerli = False Then
                Return "TS 825 Binalarda Isı Yalıtımı Kuralları standardında verilen madde '1.2 Yıllık Isıtma Enerjisi Ihtiyacı Sınır Değerleri' kapsamında verilen 2 numaralı özel durum hükmüne göre pencere sisteminin ısıl geçirgenlik katsayısının Up<=2,1 W/m2.K ve diğer ısı kaybeden bölümlerinin ısıl geçirgenlik katsayılarının tavsiye edilen U değerlerinden % 25 daha küçük olmasının sağlanmaması dolayısıyla standarda uygun değildir."
            Else

                Dim UDuvar, UTavan, UTaban As Double
                Dim BolgeNo As Integer
                Dim dt As DataTable

                Gecerli = True


                ' These lookups are outside any Try, so a missing region or an empty limits table
                ' raises an exception to the caller instead of being skipped.
                BolgeNo = BolgeGetir(_SaveFile._Proje_cmbilceID)
                ' The region number is passed offset by 4, and only the first row of the returned
                ' table supplies the three limits.
                dt = Cizelge2PencereUGetir(BolgeNo + 4)

                UDuvar = CDbl(dt.Rows(0).Item("Ud").ToString)
                UTavan = CDbl(dt.Rows(0).Item("UTavan").ToString)
                UTaban = CDbl(dt.Rows(0).Item("UTaban").ToString)

                '******************************* Duvar *****************************************

                For i = 0 To _SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables.Count - 1

                    Try

                        ' A component fails only when its computed U is strictly greater than the
                        ' limit; a blank value or a failing conversion leaves Gecerli unchanged.
                        If Not _SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                            If UDuvar < CDbl(_SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                Gecerli = False
                                Exit For
                            End If

                        End If

                    Catch ex As Exception

                    End Try

                Next

                ' Each later group is checked only while Gecerli is still True, so after the first
                ' failure the remaining groups are not read.
                If Gecerli = True Then

                    For i = 0 To _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU.Tables.Count - 1

                        Try

                            If Not _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UDuvar < CDbl(_SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try

                    Next

                End If


                If Gecerli = True Then

                    For i = 0 To _SaveFile.Malzeme_DuvarTopragaTemasEdenAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_DuvarTopragaTemasEdenAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UDuvar < CDbl(_SaveFile.Malzeme_DuvarTopragaTemasEdenAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next

                End If


                '**************** Zemin *************************************

                If Gecerli = True Then

                    ' The three floor groups are compared against UTaban, read from the same first
                    ' limits row as UDuvar.
                    For i = 0 To _SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UTaban < CDbl(_SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next
                End If

                If Gecerli = True Then

                    For i = 0 To _SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UTaban < CDbl(_SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next
                End If


                If Gecerli = True Then

                    For i = 0 To _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UTaban < CDbl(_SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next
                End If
                '********************************** Tavan *******************************************


                If Gecerli = True Then

                    ' The three roof groups are compared against UTavan.
                    For i = 0 To _SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UTavan < CDbl(_SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next

                End If

                If Gecerli = True Then

                    For i = 0 To _SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UTavan < CDbl(_SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next

                End If

                If Gecerli = True Then

                    For i = 0 To _SaveFile.Malzeme_TavanUzeriAcikAU.Tables.Count - 1
                        Try

                            If Not _SaveFile.Malzeme_TavanUzeriAcikAU.Tables(i).Rows(0).Item("HesaplananU").ToString = "" Then

                                If UTavan < CDbl(_SaveFile.Malzeme_TavanUzeriAcikAU.Tables(i).Rows(0).Item("HesaplananU").ToString) Then
                                    Gecerli = False
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                    Next

                End If


                ' True here means every non-blank U in all wall, floor and roof groups was within
                ' its limit.
                If Gecerli = True Then

                    Return "TS 825 Binalarda Isı Yalıtımı Kuralları standardında verilen madde '1.2 Yıllık Isıtma Enerjisi Ihtiyacı Sınır Değerleri' kapsamında verilen 2 numaralı özel durum hükmüne göre pencere sisteminin ısıl geçirgenlik katsayısının Up<=2,1 W/m2.K ve diğer ısı kaybeden bölümlerinin ısıl geçirgenlik katsayılarının tavsiye edilen U değerlerinden % 25 daha küçük olmasının sağlanması dolayısıyla standarda uygundur."
                Else
                    Return "TS 825 Binalarda Isı Yalıtımı Kuralları standardında verilen madde '1.2 Yıllık Isıtma Enerjisi Ihtiyacı Sınır Değerleri' kapsamında verilen 2 numaralı özel durum hükmüne göre pencere sisteminin ısıl geçirgenlik katsayısının Up<=2,1 W/m2.K ve diğer ısı kaybeden bölümlerinin ısıl geçirgenlik katsayılarının tavsiye edilen U değerlerinden % 25 daha küçük olmasının sağlanmaması dolayısıyla standarda uygun değildir."
                End If


            End If

        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' For ID 3, returns "" when str equals any cell from column index 2 onward in any row of
    ''' PencereUDegerleri, and "(*)" when nothing matches; every other ID returns "" without reading
    ''' the table.
    ''' </summary>
    Public Function KullaniciKontrol(ByVal str As String, ByVal ID As Integer) As String

        If ID = 3 Then
            Dim dt As DataTable

            dt = PencereUDegerleri()
            Dim c, KolonSayisi As Integer
            KolonSayisi = dt.Columns.Count
            For Each dr As DataRow In dt.Rows
                ' Columns 0 and 1 are never compared; only the remaining columns hold candidate
                ' values.
                For c = 2 To KolonSayisi - 1
                    If str = CStr(dr.Item(c)) Then
                        Return ""

                    End If
                Next
            Next
            Return "(*)"
        Else
            Return ""
        End If

    End Function


    ''' <summary>
    ''' The 18 columns of dtIsiRaporu in the order and types Cizelge1Fonksiyonu fills them.
    ''' </summary>
    Public Sub IsiEnerjisiTableOlustur()
        Dim Adlar() As String = {"Ay", "H", "Fi", "KKO", "DeltaT", "HDeltaT", "QAy", "Nay", "Birim", "An", "VBrut", "QSinir", "Fg", "FiFg", "AToplam", "Bolge", "AV", "Formul"}
        Dim Tipler() As String = {"Int32", "Double", "Double", "Double", "Double", "Double", "Double", "Double", "Int32", "Double", "Int32", "Double", "Double", "Int32", "Int32", "String", "Double", "String"}
        ' Type.GetType resolves each core type by its full name, such as "System.Int32". Both
        ' arrays must hold 18 entries in the order Cizelge1Fonksiyonu writes its columns.
        For c As Integer = 0 To 17
            dtIsiRaporu.Columns.Add(Adlar(c), Type.GetType("System." & Tipler(c)))
        Next
    End Sub

End Class
