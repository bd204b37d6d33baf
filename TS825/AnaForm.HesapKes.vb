' Computes a building's monthly and yearly heating demand and fills the report table on the main
' form. HesapKes takes the specific heat loss from HiGetir and HhGetir. ParametreleriGetir
' supplies the transmission part by summing every envelope table in _SaveFile. HesapKes then adds
' the solar gains of each window table into nine slots, reads the outside temperatures and monthly
' radiation for the region, and runs a twelve-month balance three times: with the region's default
' U values, with the window U replaced when _Proje_txtAmortismanUP is nonzero, and with the
' entered values. Results go to shared form fields and to SicaklikCizelgesiDegerleri. The arrays
' RIxGIxAP, IayArr, Tdis, gArr, KKOArr, NayArr and QAylik are indexed without being sized here,
' apart from one ReDim of RIxGIxAP.
Imports IK_TNM.TanimFonksiyonlari

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form


#Region "Hesap Kesimi"


    ''' <summary>
    ''' The steps run in a fixed order. Gains and losses come first, then the uninsulated, UP and
    ''' insulated balances. The insulated balance runs last, so gArr, KKOArr, NayArr and QAylik
    ''' still hold its values when the report rows are built from them. In each balance, a month
    ''' takes KKO = gains / (H·ΔT), Nay = 1 − e^(−1/KKO) and Q = (H·ΔT − Nay·gains)·864·3; the
    ''' twelve Q values are summed and scaled by 0.000278.
    ''' </summary>
    Public Sub HesapKes()
        'Amortisman Yöntemi Hesabý Değiþebiliyor.
        Dim _AyIndeks, _Ay As Integer
        Dim _TabloVeri, _DtVeri As DataTable

        ' _AyIndeks is the row index while IayArr is filled, so it must start at 0.
        _AyIndeks = 0
        _Ay = 0

        ' Set inside the report loop for each month and written to column 17 of that month's row.
        Dim _EtkinSicaklik As String

        _TabloVeri = New DataTable()
        _DtVeri = New DataTable()
        Dim gDegeri As Double
        Dim rDegeri As Double

        Try
            ' Field 0 of ParametreleriGetir is the summed envelope area; if the split or the
            ' conversion throws, the area is stored as 0.
            _SaveFile.__OzgulDegerler_txtAToplam = Split(ParametreleriGetir(), "|")(0)
        Catch ex As Exception
            _SaveFile.__OzgulDegerler_txtAToplam = 0
        End Try
        Try
            ' A/V is the area over V brüt. If this throws, A/V is 0, which later selects
            ' EtkinSicaklikOlcutu 1, since 0 ≤ 0.2.
            _SaveFile.__OzgulDegerler_txtAV = _SaveFile.__OzgulDegerler_txtAToplam / _SaveFile.__OzgulDegerler_txtVBrut
        Catch ex As Exception
            _SaveFile.__OzgulDegerler_txtAV = 0
        End Try

        _DtVeri.Columns.Add("Td", Type.GetType("System.Double"))
        _TabloVeri.Columns.Add("Iguney", Type.GetType("System.Int32"))
        _TabloVeri.Columns.Add("Ikuzey", Type.GetType("System.Int32"))
        _TabloVeri.Columns.Add("Ibati_dogu", Type.GetType("System.Int32"))
        ' The IayArr loop further down reads Iguney, Ikuzey and Ibati_dogu from the table this
        ' call returns and takes its rows in order as months 0 to 11.
        _TabloVeri = AylikOrtGunesIsinimi()

        ' Each of these calls runs ParametreleriGetir again, which resets ToplamAUDegeri. That
        ' field therefore ends up holding the value of the last call made here: the uninsulated
        ' one, or the UP one below.
        HOzgulIsiKaybi = HiGetir() + HhGetir()
        HOzgulIsiKaybiYalitimsiz = HiYalitimsizGetir() + HhGetir()
        ' The first balance loop uses this uninsulated H, and its total becomes QRdb1.
        AmortismanRdb1 = HOzgulIsiKaybiYalitimsiz

        ' With UP at 0, AmortismanRdb2 is left as it was and the second balance loop is skipped,
        ' so QRdb2 is 0.
        If _SaveFile._Proje_txtAmortismanUP <> 0 Then
            AmortismanRdb2 = HiYalitimsizGetirRdb2(_SaveFile._Proje_txtAmortismanUP) + HhGetir()
        End If

        ' The same internal gain is added to the solar gain of every month in all three balances
        ' and is shown in report column 4.
        FiAylikOrtIcKazanc = AylikOrtIcKazancGetir()

        ' With no window tables, the nine slots are zeroed in place, so RIxGIxAP must already have
        ' nine elements. Otherwise ReDim allocates a new array of nine zeros before the sums
        ' start.
        If _SaveFile.dsGunesIsiKazanci.Tables.Count = 0 Then
            For _Ay = 0 To 8
                RIxGIxAP(_Ay) = 0
            Next
        Else
            ReDim RIxGIxAP(8)

            ' Every table (window) adds its gains to the same nine slots, RIxGIxAP(0) to
            ' RIxGIxAP(8).
            For _Ay = 0 To _SaveFile.dsGunesIsiKazanci.Tables.Count - 1
                ' Each table holds one window. Only its first row is read: items 0, 1 and 2 are
                ' the R, G and Ap strings.
                Dim RSatiri, GSatiri, ApSatiri As String
                RSatiri = _SaveFile.dsGunesIsiKazanci.Tables(_Ay).Rows(0).Item(0).ToString()
                GSatiri = _SaveFile.dsGunesIsiKazanci.Tables(_Ay).Rows(0).Item(1).ToString()
                ' ApSatiri splits on "|" into nine numbers, one per "##" group of RSatiri and
                ' GSatiri. Each group's r and g are multiplied by the Ap field with the same
                ' index.
                ApSatiri = _SaveFile.dsGunesIsiKazanci.Tables(_Ay).Rows(0).Item(2).ToString()


                ' RSatiri holds nine "##"-separated groups of "|" fields. Fields 0 to 2 pick a
                ' preset, and field 3 set to "1" makes field 4 a typed value that overrides them.
                ' If no flag is "1", rDegeri keeps the value from the previous group, or 0 before
                ' any was set.
                If Split(Split(RSatiri, "##")(2), "|")(3) = "1" Then
                    ' The typed override is a string that VB converts to Double implicitly, so it
                    ' is read in the current culture's number format.
                    rDegeri = Split(Split(RSatiri, "##")(2), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(2), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(2), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(2), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                ' GSatiri has the same layout as RSatiri, but its presets are 0.85, 0.75 and 0.5.
                If Split(Split(GSatiri, "##")(2), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(2), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(2), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(2), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(2), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If

                ' Slots do not follow group order: slots 0 to 8 take groups 2, 3, 0, 1, 6, 7, 4,
                ' 5, 8. Slot k is later multiplied by IayArr column k, so the two orders must stay
                ' matched. Each product is rounded to 2 decimals before it is added. Example: r
                ' preset 0.8, g preset 0.75 and Ap 10 give 0.8·0.75·0.8·10 = 4.8 added to slot 0.
                RIxGIxAP(0) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(2), 2)

                If Split(Split(RSatiri, "##")(3), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(3), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(3), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(3), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(3), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(3), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(3), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(3), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(3), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(3), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 1 takes group 3 and Ap field 3 and is later weighted by the Ikuzey
                ' radiation.
                RIxGIxAP(1) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(3), 2)

                If Split(Split(RSatiri, "##")(0), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(0), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(0), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(0), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(0), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(0), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(0), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(0), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(0), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(0), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 2 takes group 0 and is later weighted by Ibati_dogu.
                RIxGIxAP(2) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(0), 2)

                If Split(Split(RSatiri, "##")(1), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(1), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(1), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(1), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(1), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(1), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(1), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(1), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(1), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(1), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 3 takes group 1 and is also weighted by Ibati_dogu.
                RIxGIxAP(3) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(1), 2)


                If Split(Split(RSatiri, "##")(6), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(6), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(6), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(6), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(6), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(6), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(6), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(6), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(6), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(6), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 4 takes group 6 and is weighted by Iguney.
                RIxGIxAP(4) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(6), 2)


                If Split(Split(RSatiri, "##")(7), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(7), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(7), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(7), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(7), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(7), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(7), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(7), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(7), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(7), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 5 takes group 7 and is weighted by Iguney.
                RIxGIxAP(5) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(7), 2)


                If Split(Split(RSatiri, "##")(4), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(4), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(4), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(4), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(4), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(4), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(4), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(4), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(4), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(4), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 6 takes group 4 and is weighted by Ikuzey.
                RIxGIxAP(6) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(4), 2)


                If Split(Split(RSatiri, "##")(5), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(5), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(5), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(5), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(5), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(5), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(5), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(5), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(5), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(5), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 7 takes group 5 and is weighted by Ikuzey.
                RIxGIxAP(7) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(5), 2)

                If Split(Split(RSatiri, "##")(8), "|")(3) = "1" Then
                    rDegeri = Split(Split(RSatiri, "##")(8), "|")(4)
                Else
                    If Split(Split(RSatiri, "##")(8), "|")(0) = "1" Then
                        rDegeri = 0.8
                    ElseIf Split(Split(RSatiri, "##")(8), "|")(1) = "1" Then
                        rDegeri = 0.6
                    ElseIf Split(Split(RSatiri, "##")(8), "|")(2) = "1" Then
                        rDegeri = 0.5
                    End If
                End If
                If Split(Split(GSatiri, "##")(8), "|")(3) = "1" Then
                    gDegeri = Split(Split(GSatiri, "##")(8), "|")(4)
                Else
                    If Split(Split(GSatiri, "##")(8), "|")(0) = "1" Then
                        gDegeri = 0.85
                    ElseIf Split(Split(GSatiri, "##")(8), "|")(1) = "1" Then
                        gDegeri = 0.75
                    ElseIf Split(Split(GSatiri, "##")(8), "|")(2) = "1" Then
                        gDegeri = 0.5
                    End If
                End If
                ' Slot 8 takes group 8 and is weighted by Iguney. Because r and g carry over
                ' between groups and tables, a group with no flag set reuses the last values.
                RIxGIxAP(8) += FormatAyarla(rDegeri * gDegeri * 0.8 * Split(ApSatiri, "|")(8), 2)

            Next
        End If

        Dim BolgeID As Integer
        ' BolgeID selects the outside temperatures, the default U values inside ParametreleriGetir
        ' and the QDegeriBul parameters. It is also reported in column 13.
        BolgeID = BolgeGetir(_SaveFile._Proje_cmbilceID)

        ' The inside temperature Tic is looked up from __OzgulDegerler_cmbBinalarText and compared
        ' with every month's Tdis.
        Tic = IcSicaklikBul(_SaveFile.__OzgulDegerler_cmbBinalarText)
        Dim DisSıcaklıkTable As DataTable
        DisSıcaklıkTable = DisSicaklikGetir(BolgeID)
        ' _Ay is reset because the solar loop left it at the table count. Tdis is filled from the
        ' rows in order, and the balance loops read entries 0 to 11.
        _Ay = 0
        For Each DisRow As DataRow In DisSıcaklıkTable.Rows
            Tdis(_Ay) = DisRow(0)
            _Ay += 1
        Next
        Dim Row As DataRow
        ' Each row becomes one month. Column k here pairs with slot k of RIxGIxAP, so changing
        ' this column order means changing the slot order above as well.
        For Each Row In _TabloVeri.Rows
            IayArr(_AyIndeks, 0) = Row.Item("Iguney")
            IayArr(_AyIndeks, 1) = Row.Item("Ikuzey")
            IayArr(_AyIndeks, 2) = Row.Item("Ibati_dogu")
            IayArr(_AyIndeks, 3) = Row.Item("Ibati_dogu")
            IayArr(_AyIndeks, 4) = Row.Item("Iguney")
            IayArr(_AyIndeks, 5) = Row.Item("Iguney")
            IayArr(_AyIndeks, 6) = Row.Item("Ikuzey")
            IayArr(_AyIndeks, 7) = Row.Item("Ikuzey")
            IayArr(_AyIndeks, 8) = Row.Item("Iguney")
            _AyIndeks += 1
        Next
        ' These totals are form fields that keep the previous run's values, so they are cleared
        ' before any loop adds to them.
        QToplamIsitmaİhtiyacı = 0
        QToplamIsitmaİhtiyaciYalitimsiz = 0
        QRdb1 = 0
        QRdb2 = 0
        QRdb3 = 0
        QRdb4 = 0

        ' This is the uninsulated balance, using AmortismanRdb1.
        For _AyIndeks = 0 To 11
            gArr(_AyIndeks) = 0
            For _Ay = 0 To 8
                ' Each slot's product is rounded to 2 decimals before it is added to the month's
                ' total; the insulated loop below rounds only the month's sum.
                gArr(_AyIndeks) = gArr(_AyIndeks) + FormatAyarla(RIxGIxAP(_Ay) * IayArr(_AyIndeks, _Ay), 2)
            Next
            ' A month whose inside temperature is below the outside one gets zero demand and zero
            ' KKO and Nay.
            If Tic >= Tdis(_AyIndeks) Then
                KKOArr(_AyIndeks) = FormatAyarla((gArr(_AyIndeks) + FiAylikOrtIcKazanc) / (AmortismanRdb1 * (Tic - Tdis(_AyIndeks))), 2)
                ' When H·ΔT is positive, KKO is 0 or less only if the gains sum to 0 or less. Nay
                ' is then set to 0 instead of evaluating e^(−1/KKO).
                If KKOArr(_AyIndeks) <= 0 Then
                    KKOArr(_AyIndeks) = 0
                    NayArr(_AyIndeks) = 0
                Else
                    NayArr(_AyIndeks) = FormatAyarla((1 - (Math.E ^ (-1 / KKOArr(_AyIndeks)))), 2)

                End If
                ' Example: H 200 and ΔT 15 give 3000, and gains of 1500 give KKO 0.5. Nay = 1 −
                ' e^−2 ≈ 0.86, and 0.86·1500 = 1290, so Q = (3000 − 1290)·2592 = 4 432 320.
                QAylik(_AyIndeks) = (AmortismanRdb1 * (Tic - Tdis(_AyIndeks)) - FormatAyarla(NayArr(_AyIndeks) * (FiAylikOrtIcKazanc + gArr(_AyIndeks)), 1)) * 864 * 3
            Else
                KKOArr(_AyIndeks) = 0
                NayArr(_AyIndeks) = 0
                QAylik(_AyIndeks) = 0
            End If
            QToplamIsitmaİhtiyaciYalitimsiz += QAylik(_AyIndeks)

        Next
        ' The twelve-month sum is scaled by 0.000278 once, after the loop, and QRdb1 keeps a copy.
        QToplamIsitmaİhtiyaciYalitimsiz *= 0.000278
        QRdb1 = QToplamIsitmaİhtiyaciYalitimsiz

        If _SaveFile._Proje_txtAmortismanUP <> 0 Then
            For _AyIndeks = 0 To 11
                gArr(_AyIndeks) = 0
                For _Ay = 0 To 8
                    gArr(_AyIndeks) = gArr(_AyIndeks) + FormatAyarla(RIxGIxAP(_Ay) * IayArr(_AyIndeks, _Ay), 2)
                Next
                If Tic >= Tdis(_AyIndeks) Then
                    ' Only H differs from the first loop: the window U is replaced by UP.
                    KKOArr(_AyIndeks) = FormatAyarla((gArr(_AyIndeks) + FiAylikOrtIcKazanc) / (AmortismanRdb2 * (Tic - Tdis(_AyIndeks))), 2)
                    If KKOArr(_AyIndeks) <= 0 Then
                        KKOArr(_AyIndeks) = 0
                        NayArr(_AyIndeks) = 0
                    Else
                        NayArr(_AyIndeks) = FormatAyarla((1 - (Math.E ^ (-1 / KKOArr(_AyIndeks)))), 2)
                    End If
                    QAylik(_AyIndeks) = (AmortismanRdb2 * (Tic - Tdis(_AyIndeks)) - FormatAyarla(NayArr(_AyIndeks) * (FiAylikOrtIcKazanc + gArr(_AyIndeks)), 1)) * 864 * 3
                Else
                    KKOArr(_AyIndeks) = 0
                    NayArr(_AyIndeks) = 0
                    QAylik(_AyIndeks) = 0
                End If
                QRdb2 += QAylik(_AyIndeks)

            Next
            ' Scaled the same way as QRdb1.
            QRdb2 *= 0.000278
        Else
            QRdb2 = 0
        End If

        ' This is the insulated balance. It runs last and resets every array for each month, so
        ' the report reads its values.
        For _AyIndeks = 0 To 11
            gArr(_AyIndeks) = 0
            KKOArr(_AyIndeks) = 0
            NayArr(_AyIndeks) = 0
            QAylik(_AyIndeks) = 0
            For _Ay = 0 To 8
                ' Products are summed unrounded, and the month's total is rounded to a whole
                ' number afterwards.
                gArr(_AyIndeks) = gArr(_AyIndeks) + RIxGIxAP(_Ay) * IayArr(_AyIndeks, _Ay)
            Next
            gArr(_AyIndeks) = FormatAyarla(gArr(_AyIndeks), 0)

            If Tic >= Tdis(_AyIndeks) Then
                KKOArr(_AyIndeks) = FormatAyarla((gArr(_AyIndeks) + FiAylikOrtIcKazanc) / (HOzgulIsiKaybi * (Tic - Tdis(_AyIndeks))), 2)
                ' A KKO above 2.5 drops the month's demand to 0 but keeps KKO itself. The report
                ' therefore shows KKO for that month and 98 for Nay and Q.
                If KKOArr(_AyIndeks) > 2.5 Then
                    NayArr(_AyIndeks) = 0
                    QAylik(_AyIndeks) = 0
                Else
                    NayArr(_AyIndeks) = FormatAyarla((1 - (Math.E ^ (-1 / KKOArr(_AyIndeks)))), 2)
                    ' This is the same Q formula as the first two loops, with the insulated H.
                    QAylik(_AyIndeks) = (HOzgulIsiKaybi * (Tic - Tdis(_AyIndeks)) - FormatAyarla(NayArr(_AyIndeks) * (FiAylikOrtIcKazanc + gArr(_AyIndeks)), 1)) * 864 * 3
                End If
            Else
                KKOArr(_AyIndeks) = 0
                NayArr(_AyIndeks) = 0
                QAylik(_AyIndeks) = 0
            End If
            QToplamIsitmaİhtiyacı += QAylik(_AyIndeks)
        Next
        ' QToplamIsitmaİhtiyacı is the insulated yearly total, scaled like the other two.
        QToplamIsitmaİhtiyacı *= 0.000278

        ' Set before the report rows are built, so it is already True even if building them
        ' throws.
        HesaplamaYapilmisMi = True

        'Raporlar İçin Cetvel Değerleri Dizi Olarak Matrise Atılıyor.
        'Ay,Ho,DelaT,Ho.xDeltaT,Gi,HijxDela(T)+Gi,Yi,Ni,Qi 

        SicaklikCizelgesiDegerleri = New String((11), (17)) {}

        ' The table is 12 month rows by 18 string columns. Derived columns read earlier columns
        ' back with CType. The value 98 marks a cell that does not apply: a month with Tic below
        ' Tdis, or a KKO, Nay or Q of 0. Column 0 holds the month index starting at 0.
        For _Ay = 0 To 11
            SicaklikCizelgesiDegerleri(_Ay, 0) = _Ay
            ' Column 1 is the insulated H, the same in every row.
            SicaklikCizelgesiDegerleri(_Ay, 1) = FormatAyarla(HOzgulIsiKaybi, 2)

            If Tic >= Tdis(_Ay) Then
                SicaklikCizelgesiDegerleri(_Ay, 2) = FormatAyarla(Tic - Tdis(_Ay), 2)
            Else
                SicaklikCizelgesiDegerleri(_Ay, 2) = 98
            End If
            ' Column 3 copies the 98 marker from column 2. Otherwise it is H·ΔT computed from the
            ' already rounded columns 1 and 2.
            If CType(SicaklikCizelgesiDegerleri(_Ay, 2), Double) = 98 Then
                SicaklikCizelgesiDegerleri(_Ay, 3) = 98
            Else
                SicaklikCizelgesiDegerleri(_Ay, 3) = FormatAyarla(CType(SicaklikCizelgesiDegerleri(_Ay, 1), Double) * CType(SicaklikCizelgesiDegerleri(_Ay, 2), Double), 2)
            End If

            SicaklikCizelgesiDegerleri(_Ay, 4) = FormatAyarla(FiAylikOrtIcKazanc, 2)
            SicaklikCizelgesiDegerleri(_Ay, 5) = FormatAyarla(gArr(_Ay), 2)
            ' Column 6 adds the already rounded columns 4 and 5.
            SicaklikCizelgesiDegerleri(_Ay, 6) = FormatAyarla(CType(SicaklikCizelgesiDegerleri(_Ay, 4), Double) + CType(SicaklikCizelgesiDegerleri(_Ay, 5), Double), 2)

            ' KKOArr, NayArr, QAylik and gArr still hold the insulated balance because that loop
            ' ran last.
            If KKOArr(_Ay) = 0 Then
                SicaklikCizelgesiDegerleri(_Ay, 7) = 98
            Else
                SicaklikCizelgesiDegerleri(_Ay, 7) = FormatAyarla(KKOArr(_Ay), 2)
            End If

            If NayArr(_Ay) = 0 Then
                SicaklikCizelgesiDegerleri(_Ay, 8) = 98
            Else
                SicaklikCizelgesiDegerleri(_Ay, 8) = FormatAyarla(NayArr(_Ay), 2)
            End If

            If QAylik(_Ay) = 0 Then
                SicaklikCizelgesiDegerleri(_Ay, 9) = 98
            Else
                SicaklikCizelgesiDegerleri(_Ay, 9) = FormatAyarla(QAylik(_Ay), 2)
            End If

            ' Column 10 is 1 when rdbBuyukYukseklik is 0 and 2 for any other value.
            If _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 0 Then
                SicaklikCizelgesiDegerleri(_Ay, 10) = 1
            Else
                SicaklikCizelgesiDegerleri(_Ay, 10) = 2
            End If

            SicaklikCizelgesiDegerleri(_Ay, 11) = _SaveFile.__OzgulDegerler_txtVBrut

            ' Column 12 is V brüt times 0.32; for example, 1000 gives 320.
            SicaklikCizelgesiDegerleri(_Ay, 12) = FormatAyarla(CType(SicaklikCizelgesiDegerleri(_Ay, 11), Double) * 0.32, 2)

            SicaklikCizelgesiDegerleri(_Ay, 13) = BolgeID
            SicaklikCizelgesiDegerleri(_Ay, 14) = FormatAyarla(_SaveFile.__OzgulDegerler_txtAToplam, 2)
            SicaklikCizelgesiDegerleri(_Ay, 15) = FormatAyarla(_SaveFile.__OzgulDegerler_txtAV, 2)

            ' This table is replaced by the one QDegeriBul returns; only Parametre1 and Parametre2
            ' of its row 0 are read.
            Dim _DtA2 As New DataTable
            _DtA2.Columns.Add("Parametre1", Type.GetType("System.Double"))
            _DtA2.Columns.Add("Parametre2", Type.GetType("System.Double"))
            Dim BaglantiIliskisi As String

            ' Any rdbBuyukYukseklik other than 0 or 1 leaves BaglantiIliskisi as Nothing when it is passed
            ' to QDegeriBul.
            If _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 1 Then
                BaglantiIliskisi = "m3"
            ElseIf _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 0 Then
                BaglantiIliskisi = "m2"
            End If

            Dim EtkinSicaklikOlcutu As Integer
            ' Example: A/V 0.5 gives criterion 2. Exactly 0.2 gives 1, and exactly 1.05 gives 3.
            If _SaveFile.__OzgulDegerler_txtAV <= 0.2 Then
                EtkinSicaklikOlcutu = 1
            ElseIf _SaveFile.__OzgulDegerler_txtAV >= 1.05 Then
                EtkinSicaklikOlcutu = 3
            Else
                EtkinSicaklikOlcutu = 2
            End If

            ' Called with the same arguments on each of the 12 passes, so columns 10 to 15 are
            ' identical in every row, and columns 16 and 17 come from the same query.
            _DtA2 = QDegeriBul(BolgeID, BaglantiIliskisi, EtkinSicaklikOlcutu)
            Try

                If EtkinSicaklikOlcutu = 2 Then
                    ' Criterion 2 shows "Parametre1x A/V + Parametre2". Criteria 3 and 1 show only
                    ' Parametre2 after their A/V bound. An empty table or an unreadable value
                    ' throws, which leaves the text empty.
                    _EtkinSicaklik = CType(_DtA2.Rows(0).Item("Parametre1").ToString(), Double) & "x A/V + " & CType(_DtA2.Rows(0).Item("Parametre2").ToString(), Double)

                ElseIf EtkinSicaklikOlcutu = 3 Then
                    _EtkinSicaklik = "A/V>1.05 ->= " & CType(_DtA2.Rows(0).Item("Parametre2").ToString(), Double)
                ElseIf EtkinSicaklikOlcutu = 1 Then
                    _EtkinSicaklik = "A/V<0.2 ->= " & CType(_DtA2.Rows(0).Item("Parametre2").ToString(), Double)
                End If

            Catch ex As Exception
                _EtkinSicaklik = ""
            End Try

            Try
                ' Column 16 is Parametre1·A/V + Parametre2 for every criterion; for example, 40,
                ' 15 and A/V 0.5 give 35. If row 0 or its values can't be read, the stored
                ' txtHesaplananQ is reported instead.
                SicaklikCizelgesiDegerleri(_Ay, 16) = (CType(_DtA2.Rows(0).Item("Parametre1").ToString(), Double) * _SaveFile.__OzgulDegerler_txtAV + CType(_DtA2.Rows(0).Item("Parametre2").ToString(), Double))
            Catch ex As Exception
                SicaklikCizelgesiDegerleri(_Ay, 16) = FormatAyarla(_SaveFile.__OzgulDegerler_txtHesaplananQ, 2)
            End Try

            ' The same text is written to every month's row.
            SicaklikCizelgesiDegerleri(_Ay, 17) = _EtkinSicaklik


        Next

    End Sub

    ''' <summary>
    ''' The building envelope as entered: field 0 the total area A (m²), field 1 Σ f·A·U (W/K). Walls,
    ''' roofs and floors take HesaplananU of their AU table, windows and doors their U; f is 0,5 for
    ''' the parts touching the ground or an unheated space and 0,8 for a ceiling under an unused
    ''' attic. Uninsulated (Yalitimsiz) walls, roofs and floors take the region's default U values,
    ''' and a nonzero UP replaces the windows' U.
    ''' </summary>
    Public Function ParametreleriGetir(Optional ByVal Yalitimsiz As Boolean = False, Optional ByVal UP As Double = 0) As String
        ' dsAU, Carpan and the first nine entries of Kolon are parallel arrays indexed by k.
        ' Adding a set means adding its factor, and for k < 9 its column name, at the same
        ' position.
        Dim dsAU() As DataSet = {_SaveFile.Malzeme_DuvarDisHavayaAcikAU, _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU, _SaveFile.Malzeme_DuvarTopragaTemasEdenAU, _SaveFile.Malzeme_TavanUzeriAcikAU, _SaveFile.Malzeme_TavanCatiliKullanilanAU, _SaveFile.Malzeme_TavanCatiliKullanilmayanAU, _SaveFile.Malzeme_TabanDisHavayaAcikAU, _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU, _SaveFile.Malzeme_TabanAcikGecitUzeriAU, _SaveFile.dsPencere, _SaveFile.dsIstPencere, _SaveFile.dsKapi, _SaveFile.dsIstKapi}
        Dim Carpan() As Double = {1, 0.5, 0.5, 1, 1, 0.8, 0.5, 0.5, 1, 1, 0.5, 1, 0.5}
        Dim Kolon() As String = {"Ud", "Ud", "Ud", "UTavan", "UTavan", "UTavan", "UTaban", "UTaban", "UTaban"}
        ' The region is looked up only in the uninsulated case, where VarsayilanUDegeriGetir needs
        ' it.
        Dim BolgeID As Integer = If(Yalitimsiz, BolgeGetir(_SaveFile._Proje_cmbilceID), 0)
        Dim A, U, ToplamA As Double
        ' ToplamAUDegeri is a shared field that is reset on each call, so it keeps the AU sum of
        ' whichever call ran last. ToplamA is local and starts at 0.
        ToplamAUDegeri = 0
        For k As Integer = 0 To 12
            ' Each table in a set is one element, and only its first row is read.
            For Each dt As DataTable In dsAU(k).Tables
                ' If a table has no row, lacks a column or holds non-numeric text, the exception
                ' skips that table completely, because A and U are both read before either total
                ' changes.
                Try
                    If k < 9 Then
                        A = CDbl(dt.Rows(0).Item("Alan").ToString)
                        U = If(Yalitimsiz, VarsayilanUDegeriGetir(BolgeID, Kolon(k)), CDbl(dt.Rows(0).Item("HesaplananU").ToString))
                    Else
                        A = CDbl(dt.Rows(0).Item("A").ToString)
                        ' UP replaces U only for k 9 and 10, dsPencere and dsIstPencere; doors
                        ' always keep their own U.
                        U = If(k < 11 And UP <> 0, UP, CDbl(dt.Rows(0).Item("U").ToString))
                    End If
                    ToplamA += A
                    ' Example: a ground-contact wall (k = 2) with A 20 and U 0.5 adds 0.5·20·0.5 =
                    ' 5.
                    ToplamAUDegeri += Carpan(k) * A * U
                Catch ex As Exception
                End Try
            Next
        Next
        ' The result is returned as text in the current culture's number format; callers split it
        ' on "|" and convert it back with CDbl.
        Return ToplamA & "|" & ToplamAUDegeri
    End Function

    ''' <summary>
    ''' Transmission loss Hi = Σ f·A·U + Σ l·Ul (the heat bridges of page 21), W/K.
    ''' </summary>
    Public Function HiGetir() As Double
        ' The same heat-bridge term is added in both uninsulated variants, so the three Hi values
        ' differ only in their Σ f·A·U part.
        Return CDbl(Split(ParametreleriGetir(), "|")(1)) + _SaveFile.__IsiKoprusu_IsiKoprusuGetir
    End Function

    ''' <summary>
    ''' Same as HiGetir, except that ParametreleriGetir(True) uses the region's default U values for
    ''' walls, roofs and floors; windows and doors keep their entered U.
    ''' </summary>
    Public Function HiYalitimsizGetir() As Double
        Return CDbl(Split(ParametreleriGetir(True), "|")(1)) + _SaveFile.__IsiKoprusu_IsiKoprusuGetir
    End Function

    ''' <summary>
    ''' As HiYalitimsizGetir, with the windows at the uninsulated window U of page 1.
    ''' </summary>
    Public Function HiYalitimsizGetirRdb2(ByVal UP As Double) As Double
        ' HesapKes calls this only when UP is nonzero; with UP 0 it would equal HiYalitimsizGetir.
        Return CDbl(Split(ParametreleriGetir(True, UP), "|")(1)) + _SaveFile.__IsiKoprusu_IsiKoprusuGetir
    End Function

    ''' <summary>
    ''' Ventilation loss Hh from nh and V brüt of page 15, W/K.
    ''' </summary>
    Public Function HhGetir() As Double
        ' Hh does not depend on any U value, so HesapKes adds this same Hh to all three Hi
        ' variants.
        Return OdaYuksekligi.HhHesapla(_SaveFile.__OzgulDegerler_txtNh, _SaveFile.__OzgulDegerler_txtVBrut)
    End Function

#End Region

End Class
