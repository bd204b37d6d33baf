Imports IK_TNM

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

    Private Sub mnProjeOlustur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnProjeOlustur.Click
        mnYeniprojeOlusturSub()
    End Sub

    Public Sub mnYeniprojeOlusturSub()
        If ProjeTuruNedir = 0 Then
            FormGizle()
            YeniProjeyeHazirlikYapII()
        Else
            Dim myemin As Integer
            myemin = MessageBox.Show("Değişiklikleri kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            If myemin = DialogResult.Cancel Then
            ElseIf myemin = DialogResult.Yes Then
                mnKaydetSub()
                ProjeTuruNedir = 0
                YeniProjeyeHazirlikYapII()
                Return
            ElseIf myemin = DialogResult.No Then
                FormGizle()
                ProjeTuruNedir = 0
                YeniProjeyeHazirlikYapII()
                Return
            End If
            ' Yes and No return early, so this message appears only after Cancel. Closing the box
            ' with the window button also returns Cancel.
            MessageBox.Show("İşlem iptal edildi.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If
    End Sub

    Private Sub mnAc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAc.Click
        mnDosyadanOkuSub()
    End Sub

    Private Sub mnKapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKapat.Click
        mnKapatSub()
    End Sub

    Public Sub mnKapatSub()
        If ProjeTuruNedir = 0 Then
            Exit Sub
        End If
        Dim myemin As Integer
        myemin = MessageBox.Show("Değişiklikleri Kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        If myemin = DialogResult.Cancel Then
            Return
        End If
        ' If the save throws, the reset, the flag change and the hide are all skipped, and the
        ' project stays open.
        Try
            If myemin = DialogResult.Yes Then
                mnKaydetSub()
            End If
            YeniProjeyeHazirlikYap()
            ProjeTuruNedir = 0
            FormGizle()
        Catch hata As Exception
        End Try
    End Sub

    Public Sub mnKaydetSub()
        mnDosyayaYazSub()
    End Sub

    Private Sub mnKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKaydet.Click
        mnKaydetSub()
    End Sub

    Public Sub mnFarkliKaydetSub()
        SaveFileDialog1.InitialDirectory = TanimFonksiyonlari.AppPath() & "\Projects\"
        'uses AppPath() function
        SaveFileDialog1.Filter = "Solrarex Dosyasi|*.izo|All files|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True ' restores dir before the dlg opened

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            If SaveFileDialog1.FileName <> "" Then
                Try
                    DosyayaYaz(SaveFileDialog1.FileName) 'savedata from file 
                    DosyaAdiGetir = SaveFileDialog1.FileName
                    ProjeListesineEkle(SaveFileDialog1.FileName)
                    SonAcilanProjeleriDuzenle()
                    Text = "IXTENO TS 825  - " & SaveFileDialog1.FileName
                    ProjeTuruNedir = 1
                    ' Save As always starts from a new name, and ProjeIDs is reset together with
                    ' it.
                    ProjeIDs = 0
                    AcilisFormuGoster()
                Catch hata As Exception

                End Try
            End If
        End If
    End Sub

    Public Sub mnDosyadanOkuSub()
        If ProjeTuruNedir <> 0 Then
            Dim myEmin As Integer
            myEmin = MessageBox.Show("Değişiklikleri kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            If myEmin = DialogResult.Cancel Then
                Exit Sub
            ElseIf myEmin = DialogResult.Yes Then
                mnKaydetSub()
                ProjeTuruNedir = 0
                ' The flag is cleared first, so this second call skips the prompt and goes
                ' straight to the open dialog. It recurses only once.
                mnDosyadanOkuSub()
                Exit Sub
            ElseIf myEmin = DialogResult.No Then
                ProjeTuruNedir = 0
                mnDosyadanOkuSub()
                Exit Sub
            End If
        End If

        Dim ofd As OpenFileDialog = New OpenFileDialog
        ofd.InitialDirectory = TanimFonksiyonlari.AppPath() & "\Projects" 'uses AppPath() function
        ofd.Filter = "Solrarex Dosyasi|*.izo|All files|*.*"
        ofd.FilterIndex = 1
        ofd.RestoreDirectory = True ' restores dir before the dlg opened

        ofd.ShowDialog()
        If ofd.FileName = "" Then Exit Sub 'cancel button clicked
        Try
            FormGizle()
            YeniProjeyeHazirlikYap()
            DosyadanOku(ofd.FileName) 'dosyadan okuyoz
            DosyaAdiGetir = ofd.FileName
            ProjeTuruNedir = 1
            ProjeListesineEkle(ofd.FileName)
            SonAcilanProjeleriDuzenle()
            Text = "IXTENO TS 825 -" & ofd.FileName
            ProjeTuruNedir = 1
            ' A freshly loaded project is marked as not yet calculated.
            HesaplamaYapilmisMi = False
            Proj_1()
        Catch myerror As Exception
            ' On a read failure the reset and hide are repeated after the message.
            MessageBox.Show("Dosya verileri okunurken hata oluştu." & vbNewLine & "Hata : " & vbNewLine & myerror.Message.ToString(), "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            YeniProjeyeHazirlikYap()
            FormGizle()
        End Try
    End Sub

    Public Sub mnDosyayaYazSub()
        ' The form is hidden first, and AcilisFormuGoster at the end shows the page again. It runs
        ' even when the save dialog is cancelled.
        FormGizle()
        ' ProjeTuruNedir 0 means there is no file name yet, so Save behaves like Save As.
        ' Otherwise the file is rewritten under DosyaAdiGetir without a dialog.
        If ProjeTuruNedir = 0 Then
            SaveFileDialog1.InitialDirectory = TanimFonksiyonlari.AppPath() & "\Projects\"
            'uses AppPath() function
            SaveFileDialog1.Filter = "Solrarex Dosyasi|*.izo|All files|*.*"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.RestoreDirectory = True ' restores dir before the dlg opened

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                If SaveFileDialog1.FileName <> "" Then
                    Try
                        DosyayaYaz(SaveFileDialog1.FileName) 'savedata from file 
                        DosyaAdiGetir = SaveFileDialog1.FileName
                        ProjeListesineEkle(SaveFileDialog1.FileName)
                        SonAcilanProjeleriDuzenle()
                        Text = "IXTENO TS 825  - " & SaveFileDialog1.FileName
                        ProjeTuruNedir = 1
                        ProjeIDs = 0
                    Catch hata As Exception
                    End Try
                End If
            End If
        Else
            ' This branch has no Try. A write error reaches the caller, and mnKapatSub swallows it
            ' before the reset steps run.
            DosyayaYaz(DosyaAdiGetir)
            ProjeListesineEkle(DosyaAdiGetir)
            SonAcilanProjeleriDuzenle()
            Text = "IXTENO TS 825  - " & DosyaAdiGetir
            ProjeTuruNedir = 1
        End If
        AcilisFormuGoster()
    End Sub

    Public Sub AcilisFormuGoster()
        ' Each case number matches the numeric suffix of the page method it opens. 18 and any
        ' value outside 1 to 27 show nothing.
        Select Case __Page
            Case 1
                Proj_1()
            Case 2
                Duvar_1_2(1)
            Case 3
                Duvar_2_3(1)
            Case 4
                Duvar_3_4(1)
            Case 5
                Tavan_1_5(2)
            Case 6
                Tavan_2_6(2)
            Case 7
                Tavan_3_7(2)
            Case 8
                Taban_1_8(3)
            Case 9
                Taban_2_9(3)
            Case 10
                Taban_3_10(3)
            Case 11
                Pencere_1_11()
            Case 12
                Pencere_2_12()
            Case 13
                Kapi_1_13()
            Case 14
                Kapi_2_14()
            Case 15
                OdaYuksekligi_15()
            Case 16
                GunesEnerjisi_16()
            Case 17
                AmortismanIslm_17()
            Case 19
                Yogusma_19()
            Case 20
                Parametre_20()
            Case 21
                IsiKoprusu_21()
            Case 22
                AmortismanParametreleri_22()
            Case 23
                CizelgeProjeBilg_23()
            Case 24
                CizelgeEK10_24()
            Case 25
                CizelgeEk9_25()
            Case 26
                IsiKazanciRpt_26()
            Case 27
                KesitRaporu_27()
        End Select
    End Sub

    Public Function ProjeSayisigetir() As Integer
        Try
            ' Any failure returns 0, so the result cannot tell an empty Proje table from a failed
            ' query.
            Return CInt(TanimFonksiyonlari.ScalarDondur("SELECT Count(*) FROM Proje"))
        Catch hata As Exception
            Return 0
        End Try
    End Function

    Public Sub AnaCizelgeRaporuOlustur()
        dtFormTabloRow = Nothing
        ' The table is rebuilt on every call. Rows use columns 0 to 8, so AnaRapordtOlustur must
        ' add at least nine columns before any row is created.
        dtFormTabloRow = New DataTable
        AnaRapordtOlustur()
        ' dtDVS, tr and AU are parallel arrays read by the same index 0 to 8. Adding or reordering
        ' an entry in one requires the same change in the other two and in the loop bound.
        Dim dtDVS() As DataSet = {_SaveFile.Malzeme_DuvarDisHavayaAcik, _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik, _SaveFile.Malzeme_DuvarTopragaTemasEden, _SaveFile.Malzeme_TavanUzeriAcik, _SaveFile.Malzeme_TavanCatiliKullanilan, _SaveFile.Malzeme_TavanCatiliKullanilmayan, _SaveFile.Malzeme_TabanDisHavayaAcik, _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik, _SaveFile.Malzeme_TabanAcikGecitUzeri}
        Dim tr() As String = {"DUVAR:Dış Havaya Açık", "DUVAR:Isıtılmayan İç Ortama Bitişik", "DUVAR:Toprağa Temas Eden", "TAVAN:Üzeri Açık", "TAVAN:Çatılı Kullanılan", "TAVAN:Çatılı Kullanılmayan", "TABAN:Toprak Temaslı", "TABAN:Isıtılmayan İç Ortama Bitişik", "TABAN:Açık Geçit Üzeri"}
        Dim AU() As Object = {_SaveFile.Malzeme_DuvarDisHavayaAcikAU, _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU, _SaveFile.Malzeme_DuvarTopragaTemasEdenAU, _SaveFile.Malzeme_TavanUzeriAcikAU, _SaveFile.Malzeme_TavanCatiliKullanilanAU, _SaveFile.Malzeme_TavanCatiliKullanilmayanAU, _SaveFile.Malzeme_TabanDisHavayaAcikAU, _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU, _SaveFile.Malzeme_TabanAcikGecitUzeriAU}

        Dim i2 As Integer = 0
        For i As Short = 0 To 8
            If dtDVS(i).Tables.Count > 0 Then
                For j As Short = 0 To dtDVS(i).Tables.Count - 1
                    Try
                        ' A table with no rows adds nothing and does not take an i2 number.
                        If dtDVS(i).Tables(j).Rows.Count > 0 Then
                            Dim drIc As DataRow = dtFormTabloRow.NewRow
                            With drIc
                                .Item(0) = i & "#*#" & tr(i)
                                .Item(1) = "1/     Yüzeysel Isıl İletim Katsayısı (İç)"
                                .Item(2) = ""
                                .Item(3) = ""
                                Try
                                    ' An Image value of 1 selects the fixed 0.13. Any other value,
                                    ' or a missing AU table or column, falls back to the AI value
                                    ' of row i + 1 (1 to 9), which relies on IsiDirencleri rows
                                    ' following the order of dtDVS.
                                    If AU(i).Tables(j).Rows(0).item("Image") = 1 Then
                                        .Item(4) = 0.13
                                    Else
                                        .Item(4) = TanimFonksiyonlari.ScalarDondurRPT("SELECT AI FROM IsiDirencleri WHERE SiraNo=" & i + 1)
                                    End If
                                Catch hata As Exception
                                    .Item(4) = TanimFonksiyonlari.ScalarDondurRPT("SELECT AI FROM IsiDirencleri WHERE SiraNo=" & i + 1)
                                End Try
                                .Item(5) = 0
                                .Item(6) = 0
                                .Item(7) = 0
                                ' The inner row, every layer row and the closing row of one
                                ' element share the same i2. Sorting on column 8 therefore keeps
                                ' each group together and in element order.
                                .Item(8) = i2 ' sıralamayı düzeltiyor
                                dtFormTabloRow.Rows.Add(drIc)
                            End With
                            For k As Short = 0 To dtDVS(i).Tables(j).Rows.Count - 1
                                Dim drKatman As DataRow = dtFormTabloRow.NewRow
                                With drKatman
                                    If k = 0 Then
                                        ' Only the first layer row carries the table name. Later
                                        ' rows keep just the "####" marker.
                                        .Item(0) = "####" & dtDVS(i).Tables(j).TableName
                                    Else
                                        .Item(0) = "####"
                                    End If
                                    .Item(1) = CStr(dtDVS(i).Tables(j).Rows(k).ItemArray(2))
                                    .Item(2) = CStr(dtDVS(i).Tables(j).Rows(k).ItemArray(1))
                                    .Item(3) = CStr(dtDVS(i).Tables(j).Rows(k).ItemArray(3))
                                    ' Column 4 of a layer row is column 2 divided by column 3,
                                    ' e.g. 0.20 / 0.04 = 5. Both are strings converted to Double
                                    ' for the division, so a zero in column 3 gives Infinity
                                    ' rather than an error, while text that is not a number
                                    ' throws.
                                    .Item(4) = CDbl(.Item(2) / .Item(3))
                                    .Item(5) = CDbl(CType(AU(i).Tables(j).Rows(0), DataRow).ItemArray(1))
                                    .Item(6) = CDbl(CType(AU(i).Tables(j).Rows(0), DataRow).ItemArray(0))
                                    ' Column 7 is column 5 times column 6, e.g. 12.5 * 0.4 = 5.
                                    ' Both are taken from the first AU row of the same element, so
                                    ' every layer of that element repeats them.
                                    .Item(7) = CDbl(.Item(5)) * CDbl(.Item(6))
                                    .Item(8) = i2 ' sıralamayı düzeltiyor
                                    dtFormTabloRow.Rows.Add(drKatman)
                                End With
                            Next
                            Dim drr As DataRow = dtFormTabloRow.NewRow
                            If tr(i) = "DUVAR:Isıtılmayan İç Ortama Bitişik" Then
                                ' The closing row's key is the element index, the layer count and
                                ' a suffix, padded so it stays four characters: index 1 with 3
                                ' layers gives "13#D", with 12 layers "112D". The suffix is chosen
                                ' by comparing the tr label text, so rewording a label in tr
                                ' changes or drops its suffix letter.
                                drr.Item(0) = IIf(dtDVS(i).Tables(j).Rows.Count > 9, i & dtDVS(i).Tables(j).Rows.Count & "D", i & dtDVS(i).Tables(j).Rows.Count & "#D")
                            ElseIf tr(i) = "TABAN:Toprak Temaslı" Then
                                drr.Item(0) = IIf(dtDVS(i).Tables(j).Rows.Count > 9, i & dtDVS(i).Tables(j).Rows.Count & "T", i & dtDVS(i).Tables(j).Rows.Count & "#T")
                            ElseIf tr(i) = "TABAN:Isıtılmayan İç Ortama Bitişik" Then
                                drr.Item(0) = IIf(dtDVS(i).Tables(j).Rows.Count > 9, i & dtDVS(i).Tables(j).Rows.Count & "O", i & dtDVS(i).Tables(j).Rows.Count & "#O")
                            ElseIf tr(i) = "DUVAR:Toprağa Temas Eden" Then
                                drr.Item(0) = IIf(dtDVS(i).Tables(j).Rows.Count > 9, i & dtDVS(i).Tables(j).Rows.Count & "C", i & dtDVS(i).Tables(j).Rows.Count & "#C")
                            ElseIf tr(i) = "TAVAN:Çatılı Kullanılmayan" Then
                                drr.Item(0) = IIf(dtDVS(i).Tables(j).Rows.Count > 9, i & dtDVS(i).Tables(j).Rows.Count & "K", i & dtDVS(i).Tables(j).Rows.Count & "#K")
                            Else
                                drr.Item(0) = IIf(dtDVS(i).Tables(j).Rows.Count > 9, i & dtDVS(i).Tables(j).Rows.Count & "#", i & dtDVS(i).Tables(j).Rows.Count & "##")
                            End If
                            drr.Item(1) = "1/      Yüzeysel ısıl iletim katsayısı (dış)"
                            drr.Item(2) = ""
                            drr.Item(3) = ""
                            Try
                                ' As with the inner row, Image = 1 gives a fixed 0.08. Otherwise,
                                ' or on any error, AD is read from the same SiraNo row.
                                If AU(i).Tables(j).Rows(0).item("Image") = 1 Then
                                    drr.Item(4) = 0.08
                                Else
                                    drr.Item(4) = TanimFonksiyonlari.ScalarDondur("SELECT AD FROM IsiDirencleri WHERE SiraNo=" & i + 1)
                                End If
                            Catch hata As Exception
                                drr.Item(4) = TanimFonksiyonlari.ScalarDondur("SELECT AD FROM IsiDirencleri WHERE SiraNo=" & i + 1)
                            End Try
                            drr.Item(5) = 0
                            drr.Item(6) = 0
                            drr.Item(7) = 0
                            drr.Item(8) = i2 ' sıralamayı düzeltiyor
                            dtFormTabloRow.Rows.Add(drr)
                            drr = Nothing
                            i2 += 1
                        End If
                    Catch ex As Exception
                    End Try
                Next
            End If
        Next
        dtDVS = Nothing
        tr = Nothing
        AU = Nothing
    End Sub

End Class
