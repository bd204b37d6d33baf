' Carries out the main form's menu, toolbar and page-tree commands: a project's new, open, recent,
' save, save-as and close, opening input and report pages, and building the element table for the
' reports. The project lives in _SaveFile. ProjeTuruNedir is 0 while no file backs it and 1 once
' DosyaAdiGetir names one, and __Page records which page to show. Before a save, new project, open
' or page change, FormGizle hands every open page's values to _SaveFile and closes the pages, and
' AcilisFormuGoster later reopens the page in __Page. mnDosyayaYazSub shows a failed write and
' rethrows it, so new, open and close stop and keep the current project.
Imports IK_TNM

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

    Private Sub mnProjeOlustur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnProjeOlustur.Click
        ' The toolbar's new-project button also arrives here through PerformClick.
        mnYeniprojeOlusturSub()
    End Sub

    Public Sub mnYeniprojeOlusturSub()
        ' A project with no file behind it (flag 0) is replaced without a prompt: its page values
        ' are handed to the old _SaveFile, and YeniProjeyeHazirlikYapII then discards that object.
        If ProjeTuruNedir = 0 Then
            FormGizle()
            YeniProjeyeHazirlikYapII()
        Else
            Dim myemin As Integer
            myemin = MessageBox.Show("Değişiklikleri kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ' Cancel leaves this If chain with nothing done and falls through to the cancelled
            ' message below; Yes and No both return before reaching it.
            If myemin = DialogResult.Cancel Then
            ElseIf myemin = DialogResult.Yes Then
                ' With the flag nonzero the save writes in place to DosyaAdiGetir, and a failed
                ' write returns False, so the current project stays. The save reopens the current
                ' page, which YeniProjeyeHazirlikYapII then closes again.
                If Not ProjeKaydedildiMi() Then Return
                ' Clearing the flag marks the new project as having no file, so its first save
                ' asks for a name.
                ProjeTuruNedir = 0
                YeniProjeyeHazirlikYapII()
                Return
            ElseIf myemin = DialogResult.No Then
                ' With No, the pages are handed over and closed, and the unsaved changes go with
                ' the discarded _SaveFile.
                FormGizle()
                ProjeTuruNedir = 0
                YeniProjeyeHazirlikYapII()
                Return
            End If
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
        ' With no file behind the project there is nothing to close, and the project and its pages
        ' stay as they are.
        If ProjeTuruNedir = 0 Then
            Exit Sub
        End If
        Dim myemin As Integer
        myemin = MessageBox.Show("Değişiklikleri Kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        If myemin = DialogResult.Cancel Then
            Return
        End If
        ' A failed save shows its message and rethrows. The empty Catch then skips the remaining
        ' steps, so the project stays open. With No, control goes straight to the reset.
        Try
            If myemin = DialogResult.Yes Then
                mnKaydetSub()
            End If
            ' The empty project is made first and the flag cleared, then FormGizle closes anything
            ' left. Unlike a new project, Proj_1 is not called, so no page is open afterwards.
            YeniProjeyeHazirlikYap()
            ProjeTuruNedir = 0
            FormGizle()
        Catch hata As Exception
        End Try
    End Sub

    Public Sub mnKaydetSub()
        ' mnDosyayaYazSub picks between save-as and an in-place write by ProjeTuruNedir.
        mnDosyayaYazSub()
    End Sub

    ''' <summary>
    ''' Saves as Kaydet does. False when the save failed: its message has been shown, and the
    ''' caller keeps the project.
    ''' </summary>
    Private Function ProjeKaydedildiMi() As Boolean
        ' Only an exception rethrown by mnDosyayaYazSub ends here. A save-as dialog that is
        ' cancelled returns normally and counts as True.
        Try
            mnKaydetSub()
            Return True
        Catch hata As Exception
            Return False
        End Try
    End Function

    Private Sub mnKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKaydet.Click
        ' The result is not needed here, because any failure has already been reported to the
        ' user.
        ProjeKaydedildiMi()
    End Sub

    Public Sub mnFarkliKaydetSub()
        ' Always asks for a name, whatever the flag. The caller has already handed the open pages
        ' over.
        SaveFileDialog1.InitialDirectory = TanimFonksiyonlari.AppPath() & "\Projects\"
        'uses AppPath() function
        SaveFileDialog1.Filter = "Solrarex Dosyasi|*.izo|All files|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True ' restores dir before the dlg opened

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            If SaveFileDialog1.FileName <> "" Then
                Try
                    DosyayaYaz(SaveFileDialog1.FileName) 'savedata from file 
                    ' From here on the project is tied to the chosen file, so later plain saves
                    ' write to it in place.
                    DosyaAdiGetir = SaveFileDialog1.FileName
                    ProjeListesineEkle(SaveFileDialog1.FileName)
                    SonAcilanProjeleriDuzenle()
                    Text = "IXTENO TS 825  - " & SaveFileDialog1.FileName
                    ProjeTuruNedir = 1
                    ProjeIDs = 0
                    ' Reopens the page in __Page, which the caller closed. After an error or a
                    ' cancelled dialog the caller reopens it instead.
                    AcilisFormuGoster()
                Catch hata As Exception
                    MessageBox.Show("Dosya kaydedilirken hata oluştu." & vbNewLine & "Hata : " & vbNewLine & hata.Message, "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                End Try
            End If
        End If
    End Sub

    Public Sub mnDosyadanOkuSub()
        ' With flag 0 there is no prompt, and control goes straight to the dialog. The recursive
        ' calls below take this branch.
        If ProjeTuruNedir <> 0 Then
            Dim myEmin As Integer
            myEmin = MessageBox.Show("Değişiklikleri kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            If myEmin = DialogResult.Cancel Then
                Exit Sub
            ElseIf myEmin = DialogResult.Yes Then
                If Not ProjeKaydedildiMi() Then Exit Sub
                ProjeTuruNedir = 0
                ' The flag is cleared first, so this second call skips the prompt and goes
                ' straight to the open dialog. It recurses only once. When that dialog is
                ' cancelled, the project keeps its file name and is marked as open again.
                mnDosyadanOkuSub()
                If DosyaAdiGetir <> "" Then ProjeTuruNedir = 1
                Exit Sub
            ElseIf myEmin = DialogResult.No Then
                ' Works as the Yes branch does, without the save. The recursive call shows the
                ' dialog, and if it is cancelled the project and its file name stay as they were.
                ProjeTuruNedir = 0
                mnDosyadanOkuSub()
                If DosyaAdiGetir <> "" Then ProjeTuruNedir = 1
                Exit Sub
            End If
        End If

        ' A new dialog is made for each call, so its FileName is empty unless a file was chosen.
        ' The check below relies on that instead of the ShowDialog result.
        Dim ofd As OpenFileDialog = New OpenFileDialog
        ofd.InitialDirectory = TanimFonksiyonlari.AppPath() & "\Projects" 'uses AppPath() function
        ofd.Filter = "Solrarex Dosyasi|*.izo|All files|*.*"
        ofd.FilterIndex = 1
        ofd.RestoreDirectory = True ' restores dir before the dlg opened

        ofd.ShowDialog()
        If ofd.FileName = "" Then Exit Sub 'cancel button clicked
        ProjeDosyasiniAc(ofd.FileName)
    End Sub

    ''' <summary>
    ''' Opens a project file (the open dialog's or a recent project's) on its first page.
    ''' </summary>
    Public Sub ProjeDosyasiniAc(ByVal Yol As String)
        Try
            ' The old project's page values go to its _SaveFile first. YeniProjeyeHazirlikYap then
            ' replaces that object, so any unsaved change is lost unless the caller saved.
            FormGizle()
            YeniProjeyeHazirlikYap()
            ' A file that is not a project leaves the empty project without a file name.
            If Not DosyadanOku(Yol) Then
                ProjeTuruNedir = 0
                Exit Sub
            End If
            ' The path is kept, added to the recent list and shown in the title only after a
            ' successful read.
            DosyaAdiGetir = Yol
            ProjeTuruNedir = 1
            ProjeListesineEkle(Yol)
            SonAcilanProjeleriDuzenle()
            Text = "IXTENO TS 825 -" & Yol
            ProjeTuruNedir = 1
            ' The loaded project counts as not yet calculated. Proj_1 then shows page 1, which
            ' matches the __Page = 1 set by YeniProjeyeHazirlikYap.
            HesaplamaYapilmisMi = False
            Proj_1()
        Catch myerror As Exception
            MessageBox.Show("Dosya verileri okunurken hata oluştu." & vbNewLine & "Hata : " & vbNewLine & myerror.Message.ToString(), "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ' Whatever the failed read put in place is replaced by a fresh empty project, and
            ' FormGizle leaves no page open.
            YeniProjeyeHazirlikYap()
            FormGizle()
        End Try
    End Sub

    Public Sub mnDosyayaYazSub()
        ' The open pages are handed to _SaveFile and closed before writing, so the file gets their
        ' current values. The last step reopens the page.
        FormGizle()
        ' Flag 0 means there is no file yet, so a name is asked for. Any other flag writes over
        ' DosyaAdiGetir.
        If ProjeTuruNedir = 0 Then
            SaveFileDialog1.InitialDirectory = TanimFonksiyonlari.AppPath() & "\Projects\"
            'uses AppPath() function
            SaveFileDialog1.Filter = "Solrarex Dosyasi|*.izo|All files|*.*"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.RestoreDirectory = True ' restores dir before the dlg opened

            ' A cancelled dialog writes nothing and throws nothing, and control goes on to the
            ' page reopen at the end.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                If SaveFileDialog1.FileName <> "" Then
                    Try
                        DosyayaYaz(SaveFileDialog1.FileName) 'savedata from file 
                        DosyaAdiGetir = SaveFileDialog1.FileName
                        ProjeListesineEkle(SaveFileDialog1.FileName)
                        SonAcilanProjeleriDuzenle()
                        Text = "IXTENO TS 825  - " & SaveFileDialog1.FileName
                        ' The project now has a file, so the next save takes the in-place branch.
                        ProjeTuruNedir = 1
                        ProjeIDs = 0
                    Catch hata As Exception
                        ' As below, the error is shown, the page comes back and the caller is told.
                        MessageBox.Show("Dosya kaydedilirken hata oluştu." & vbNewLine & "Hata : " & vbNewLine & hata.Message, "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                        AcilisFormuGoster()
                        Throw
                    End Try
                End If
            End If
        Else
            ' A write error is shown and the page comes back, then it reaches the caller, so a
            ' close, a new project or an open that asked for this save keeps the project.
            Try
                DosyayaYaz(DosyaAdiGetir)
            Catch hata As Exception
                MessageBox.Show("Dosya kaydedilirken hata oluştu." & vbNewLine & "Hata : " & vbNewLine & hata.Message, "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                AcilisFormuGoster()
                Throw
            End Try
            ' Reached only after a successful write.
            ProjeListesineEkle(DosyaAdiGetir)
            SonAcilanProjeleriDuzenle()
            Text = "IXTENO TS 825  - " & DosyaAdiGetir
            ProjeTuruNedir = 1
        End If
        ' Reopens the page recorded in __Page, which FormGizle closed at the start.
        AcilisFormuGoster()
    End Sub

    Public Sub AcilisFormuGoster()
        ' Maps __Page to the routine that builds that page. Pages 2-4 are the wall, 5-7 the
        ' ceiling and 8-10 the floor material pages, and each passes its input group. Page 18, the
        ' calculation, has no case here because SayfaAc opens it, and any other unlisted number
        ' opens nothing. For example, __Page = 6 calls Tavan_2_6 with the Tavan input.
        Select Case __Page
            Case 1
                Proj_1()
            Case 2
                Duvar_1_2(Malzeme.YapiGirdileri.Duvar)
            Case 3
                Duvar_2_3(Malzeme.YapiGirdileri.Duvar)
            Case 4
                Duvar_3_4(Malzeme.YapiGirdileri.Duvar)
            Case 5
                Tavan_1_5(Malzeme.YapiGirdileri.Tavan)
            Case 6
                Tavan_2_6(Malzeme.YapiGirdileri.Tavan)
            Case 7
                Tavan_3_7(Malzeme.YapiGirdileri.Tavan)
            Case 8
                Taban_1_8(Malzeme.YapiGirdileri.Taban)
            Case 9
                Taban_2_9(Malzeme.YapiGirdileri.Taban)
            Case 10
                Taban_3_10(Malzeme.YapiGirdileri.Taban)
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
            ' Counts the rows of Proje through ScalarDondur. Any error, whether in the query or in
            ' the conversion, gives 0.
            Return CInt(TanimFonksiyonlari.ScalarDondur("SELECT Count(*) FROM Proje"))
        Catch hata As Exception
            Return 0
        End Try
    End Function

    Public Sub AnaCizelgeRaporuOlustur()
        ' A new table is made each time, so AnaRapordtOlustur adds its columns to an empty one.
        dtFormTabloRow = Nothing
        dtFormTabloRow = New DataTable
        AnaRapordtOlustur()
        ' The three arrays run in step by index i from 0 to 8: the layer sets, their report
        ' labels, and the sets holding each element's area, U and Image values.
        Dim dtDVS() As DataSet = {_SaveFile.Malzeme_DuvarDisHavayaAcik, _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik, _SaveFile.Malzeme_DuvarTopragaTemasEden, _SaveFile.Malzeme_TavanUzeriAcik, _SaveFile.Malzeme_TavanCatiliKullanilan, _SaveFile.Malzeme_TavanCatiliKullanilmayan, _SaveFile.Malzeme_TabanDisHavayaAcik, _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik, _SaveFile.Malzeme_TabanAcikGecitUzeri}
        Dim tr() As String = {"DUVAR:Dış Havaya Açık", "DUVAR:Isıtılmayan İç Ortama Bitişik", "DUVAR:Toprağa Temas Eden", "TAVAN:Üzeri Açık", "TAVAN:Çatılı Kullanılan", "TAVAN:Çatılı Kullanılmayan", "TABAN:Toprak Temaslı", "TABAN:Isıtılmayan İç Ortama Bitişik", "TABAN:Açık Geçit Üzeri"}
        Dim AU() As Object = {_SaveFile.Malzeme_DuvarDisHavayaAcikAU, _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU, _SaveFile.Malzeme_DuvarTopragaTemasEdenAU, _SaveFile.Malzeme_TavanUzeriAcikAU, _SaveFile.Malzeme_TavanCatiliKullanilanAU, _SaveFile.Malzeme_TavanCatiliKullanilmayanAU, _SaveFile.Malzeme_TabanDisHavayaAcikAU, _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU, _SaveFile.Malzeme_TabanAcikGecitUzeriAU}

        Dim i2 As Integer = 0
        For i As Short = 0 To 8
            ' Each DataTable in a layer set is one element. An element with no layer rows is
            ' skipped and gets no order number.
            If dtDVS(i).Tables.Count > 0 Then
                For j As Short = 0 To dtDVS(i).Tables.Count - 1
                    ' An error anywhere in an element drops the rest of its rows. Rows already
                    ' added for it stay, and i2 is not advanced.
                    Try
                        If dtDVS(i).Tables(j).Rows.Count > 0 Then
                            ' The inner surface row's key is the index, the marker and the label.
                            ' Its R is 0.13 when the element's Image is 1, else AI from
                            ' IsiDirencleri row i + 1, and a missing AU row or column also leads
                            ' to that query.
                            Dim drIc As DataRow = dtFormTabloRow.NewRow
                            With drIc
                                .Item(0) = i & "#*#" & tr(i)
                                .Item(1) = "1/     Yüzeysel Isıl İletim Katsayısı (İç)"
                                .Item(2) = ""
                                .Item(3) = ""
                                Try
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
                                .Item(8) = i2 ' sıralamayı düzeltiyor
                                dtFormTabloRow.Rows.Add(drIc)
                            End With
                            ' Adds one row per layer: name, thickness d and conductivity λ as
                            ' text, then R = d / λ with the texts converted for the division. The
                            ' element's U and area A go on every layer, along with U·A. For
                            ' example, d 0.05 and λ 0.04 give R 1.25, and U 0.5 with A 20 gives UA
                            ' 10.
                            For k As Short = 0 To dtDVS(i).Tables(j).Rows.Count - 1
                                Dim drKatman As DataRow = dtFormTabloRow.NewRow
                                With drKatman
                                    If k = 0 Then
                                        .Item(0) = "####" & dtDVS(i).Tables(j).TableName
                                    Else
                                        .Item(0) = "####"
                                    End If
                                    .Item(1) = CStr(dtDVS(i).Tables(j).Rows(k).ItemArray(2))
                                    .Item(2) = CStr(dtDVS(i).Tables(j).Rows(k).ItemArray(1))
                                    .Item(3) = CStr(dtDVS(i).Tables(j).Rows(k).ItemArray(3))
                                    .Item(4) = CDbl(.Item(2) / .Item(3))
                                    .Item(5) = CDbl(CType(AU(i).Tables(j).Rows(0), DataRow).ItemArray(1))
                                    .Item(6) = CDbl(CType(AU(i).Tables(j).Rows(0), DataRow).ItemArray(0))
                                    .Item(7) = CDbl(.Item(5)) * CDbl(.Item(6))
                                    .Item(8) = i2 ' sıralamayı düzeltiyor
                                    dtFormTabloRow.Rows.Add(drKatman)
                                End With
                            Next
                            ' The outer surface row's key is the index, the layer count, then a
                            ' letter for five of the kinds or '#' for the rest. A count under 10
                            ' gets one '#' more, so the key stays four characters long for counts
                            ' up to 99. For example, i = 1 with 3 layers gives '13#D' and with 12
                            ' layers gives '112D'; i = 0 with 3 layers gives '03##'.
                            Dim drr As DataRow = dtFormTabloRow.NewRow
                            If tr(i) = "DUVAR:Isıtılmayan İç Ortama Bitişik" Then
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
                                ' Its R is 0.08 when Image is 1, else AD from the same
                                ' IsiDirencleri row.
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
                            ' All rows of one element share the same Sira value, and the next
                            ' non-empty element gets the next number.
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

#Region "Proje İşlemleri"

    ''' <summary>
    ''' Hands every open page's values to _SaveFile through its DataAktar, then closes the pages.
    ''' </summary>
    Public Sub FormGizle()
        ProjeDataAktar()
        MalzemeDataAktar()
        PencereDataAktar()
        KapiDataAktar()
        OdaYuksekligiDataAktar()
        GunesEnerjisiDataAktar()
        ParametreDataAktar()
        YogusmaDataAktar()
        IsiKoprusuDataAktar()
        AmortismanParametreleriDataAktar()
        AmortismanDataAktar()
        ' Pages are closed only after every DataAktar has read them. GunesEnerjisiDataAktar and
        ' the two Amortisman routines also clear their page field, so a second FormGizle hands
        ' nothing over from those pages.
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Closes the open pages (their values go to the old project) and starts an empty project.
    ''' </summary>
    Public Sub YeniProjeyeHazirlikYap()
        FormGizle()
        ' The old SaveFile, holding the values just handed over, is dropped here, so a caller that
        ' wants them kept must save before calling.
        _SaveFile = New SaveProjects.SaveFile
        DosyaAdiGetir = Nothing
        HesaplamaYapilmisMi = False
        ' Page 1 is the page AcilisFormuGoster opens next for this project.
        __Page = 1
        Text = "IXTENO TS 825"
    End Sub

    ''' <summary>
    ''' A new project: an empty project shown on its first page.
    ''' </summary>
    Public Sub YeniProjeyeHazirlikYapII()
        YeniProjeyeHazirlikYap()
        Proj_1()
    End Sub

    ''' <summary>
    ''' Adds the file to the recent projects (SonAcilanProjeler) unless one of the three shown already
    ''' names it.
    ''' </summary>
    Public Sub ProjeListesineEkle(ByVal Yol As String)
        If TanimFonksiyonlari.ProjeVarMiDosya(Yol).Rows.Count = 0 Then
            TanimFonksiyonlari.ProjeListesiInsert(Yol)
        End If
    End Sub

    ''' <summary>
    ''' Page 1 of the project just read: Proj_1 fills a fresh page from _SaveFile.
    ''' </summary>
    Public Sub ProjeBilgileriYukle()
        frmProje.Dispose()
        Proj_1()
    End Sub

    Public Sub GunesEnerjisiDataAktar()
        If Not frmGunesEnerjisi Is Nothing Then
            ' Takes the page's dsGunesIsiKazanci into _SaveFile.
            Me._SaveFile.dsGunesIsiKazanci = frmGunesEnerjisi.dsGunesIsiKazanci
        End If
        ' The field is cleared whether or not a page was open, so a repeated call changes nothing.
        frmGunesEnerjisi = Nothing
    End Sub

    Public Sub AmortismanParametreleriDataAktar()
        If Not frmAmortismanParametreleri Is Nothing Then
            With frmAmortismanParametreleri
                ' The fuel type is kept as its text. Each number field is kept as its text when
                ' IsNumeric accepts it, else as 0: '85' stays '85', while 'abc' or an empty box
                ' becomes 0.
                Me._SaveFile._AmortismanP_txtYakitTuru = .cmbYakitTuru.Text
                Me._SaveFile._AmortismanP_txtKazanVerimi = IIf(IsNumeric(.txtKazanVerimi.Text), .txtKazanVerimi.Text, 0)
                Me._SaveFile._AmortismanP_txtAltIsilDegeri = IIf(IsNumeric(.txtAltIsilDegeri.Text), .txtAltIsilDegeri.Text, 0)
                Me._SaveFile._AmortismanP_txtBirimFiyati = IIf(IsNumeric(.txtBirimFiyati.Text), .txtBirimFiyati.Text, 0)
                Me._SaveFile._AmortismanP_txtEnflasyonOrani = IIf(IsNumeric(.txtEnflasyonOrani.Text), .txtEnflasyonOrani.Text, 0)
            End With
        End If
        frmAmortismanParametreleri = Nothing
    End Sub

    Public Sub AmortismanDataAktar()
        If Not frmAmortisman Is Nothing Then
            With frmAmortisman
                ' Follows the same rule as the parameters page: text that is not numeric becomes
                ' 0.
                Me._SaveFile._Amortisman_txtMYalitim = IIf(IsNumeric(.txtMYalitim.Text), .txtMYalitim.Text, 0)
                Me._SaveFile._Amortisman_txtQYalitimli = IIf(IsNumeric(.txtQyalitimli.Text), .txtQyalitimli.Text, 0)
                Me._SaveFile._Amortisman_txtQYalitimsiz = IIf(IsNumeric(.txtQyalitimsiz.Text), .txtQyalitimsiz.Text, 0)
                Me._SaveFile._Amortisman_txtMY = IIf(IsNumeric(.txtmy.Text), .txtmy.Text, 0)
                Me._SaveFile._Amortisman_txtDQ = IIf(IsNumeric(.txtDQ.Text), .txtDQ.Text, 0)
                Me._SaveFile._Amortisman_txtToplamFiyat = IIf(IsNumeric(.txtToplamFiyat.Text), .txtToplamFiyat.Text, 0)
            End With
        End If
        frmAmortisman = Nothing
    End Sub

    ''' <summary>
    ''' The element table of the cross-section and heat loss reports: the rows AnaCizelgeRaporuOlustur
    ''' fills (key, text, d, λ, d/λ or 1/α, U, A, U·A, order).
    ''' </summary>
    Public Sub AnaRapordtOlustur()
        ' Column order matters, because AnaCizelgeRaporuOlustur fills rows by index 0 to 8.
        ' Calling this twice on one table throws on the duplicate column names, which is why a new
        ' table is made there first.
        dtFormTabloRow.Columns.Add("Anahtar", Type.GetType("System.String"))
        dtFormTabloRow.Columns.Add("Malzeme", Type.GetType("System.String"))
        dtFormTabloRow.Columns.Add("d", Type.GetType("System.String"))
        dtFormTabloRow.Columns.Add("Lamda", Type.GetType("System.String"))
        dtFormTabloRow.Columns.Add("R", Type.GetType("System.Double"))
        dtFormTabloRow.Columns.Add("U", Type.GetType("System.Double"))
        dtFormTabloRow.Columns.Add("A", Type.GetType("System.Double"))
        dtFormTabloRow.Columns.Add("UA", Type.GetType("System.Double"))
        dtFormTabloRow.Columns.Add("Sira", Type.GetType("System.Int32"))
    End Sub

#End Region

#Region "Menü, Ağaç ve Araç Çubuğu"

    ''' <summary>
    ''' Opens a page from the trees: the open pages are handed over first, page 18 is the calculation.
    ''' </summary>
    Public Sub SayfaAc(ByVal Sayfa As Integer)
        ' The current pages are handed over and closed before __Page changes.
        FormGizle()
        __Page = Sayfa
        ' AcilisFormuGoster has no case for 18, so the calculation is opened here.
        If Sayfa = 18 Then
            Hesap_18()
        Else
            AcilisFormuGoster()
        End If
    End Sub

    ''' <summary>
    ''' Every tree node that opens a page carries the page number as its Tag.
    ''' </summary>
    Private Sub trvSayfalar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trvVeriGirisi.DoubleClick, trvHesaplama.DoubleClick, trvParametre.DoubleClick, trvAmortisman.DoubleClick, trvCizelgeler.DoubleClick
        Dim nd As TreeNode = CType(sender, TreeView).SelectedNode
        ' A node whose Tag is not numeric does nothing.
        If Not nd Is Nothing AndAlso IsNumeric(nd.Tag) Then SayfaAc(CInt(nd.Tag))
    End Sub

    Private Sub mnFarkliKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnFarkliKaydet.Click
        ' The pages are handed over before the save-as writes them.
        FormGizle()
        mnFarkliKaydetSub()
        ' On success mnFarkliKaydetSub reopened the page itself. After a cancel or an error no
        ' page is open, so it is reopened here.
        If Me.MdiChildren.Length = 0 Then AcilisFormuGoster()
    End Sub

    Private Sub mnCikis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnCikis.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The edit and component items work on the open material page (pages 2-10), each item in
    ''' its own handler: while a page is maximized, Mono's merged copy of the menu raises the click
    ''' with the copy as sender.
    ''' </summary>
    Private Function MalzemeSayfasiAcik() As Boolean
        ' A closed page counts as not open, even while the field still refers to it.
        Return frmMalzeme IsNot Nothing AndAlso Not frmMalzeme.IsDisposed
    End Function

    Private Sub mnKes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKes.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemKesSub()
    End Sub

    Private Sub mnKopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKopyala.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemKopyalaSub()
    End Sub

    Private Sub mnYapistir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnYapistir.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemYapistirSub()
    End Sub

    Private Sub mnSatirEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnSatirEkle.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemYeniEkleSub()
    End Sub

    Private Sub mnMalzemeSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnMalzemeSil.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemSilSub()
    End Sub

    Private Sub mnTumunuSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnTumunuSil.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnTumunuSil()
    End Sub

    Private Sub mnBilesenEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnBilesenEkle.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemBilesenEkleSub()
    End Sub

    Private Sub mnBilesenkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnBilesenkaydet.Click
        If MalzemeSayfasiAcik() Then frmMalzeme.mnItemBilesenKaydetSub()
    End Sub

    Private Sub mnToolBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnToolBar.Click
        ' The check mark and the toolbar's visibility are kept equal.
        mnToolBar.Checked = Not mnToolBar.Checked
        tlBarAna.Visible = mnToolBar.Checked
    End Sub

    Private Sub mnVeriGuncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnVeriGuncelle.Click
        Dim frm As New VeriTabaniGuncelle
        frm.ShowDialog(Me)
    End Sub

    Private Sub mnIpucu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnIpucu.Click
        ' Shown modally, and the field is cleared once the dialog closes.
        frmIpucu = New TipOfTheDay
        frmIpucu.ShowDialog(Me)
        frmIpucu = Nothing
    End Sub

    ''' <summary>
    ''' The help page lies beside the exe (HelpNamespace is relative to it), whatever the current
    ''' folder is.
    ''' </summary>
    Private Sub mnHelpdosyasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnHelpdosyasi.Click
        ' AppPath() is joined with no separator, as with the Projects folder, so HelpNamespace
        ' must start with one.
        Help.ShowHelp(Me, TanimFonksiyonlari.AppPath() & hlpProvider1.HelpNamespace)
    End Sub

    Private Sub mnHakkinda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnHakkinda.Click
        ' The version shown is the application's ProductVersion.
        MessageBox.Show("IXTENO TS 825 - Binalarda Isı Yalıtımı Kuralları" & vbNewLine & "Sürüm " & Application.ProductVersion, "Hakkında", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' A recent project is opened as mnDosyadanOkuSub opens a file, after the same save prompt.
    ''' </summary>
    Private Sub mnProje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnProje1.Click, mnProje2.Click, mnProje3.Click
        ' The menu item's Text is the path that is opened. Yes saves first, and a failed save
        ' stops here; No opens without saving.
        If ProjeTuruNedir <> 0 Then
            Dim myEmin As Integer = MessageBox.Show("Değişiklikleri kaydetmek istiyor musunuz?", "Dikkat", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            If myEmin = DialogResult.Cancel Then Exit Sub
            If myEmin = DialogResult.Yes AndAlso Not ProjeKaydedildiMi() Then Exit Sub
        End If
        ' ProjeDosyasiniAc sets the flag itself, so unlike mnDosyadanOkuSub the flag is not
        ' cleared first. A failed read leaves it at 0.
        ProjeDosyasiniAc(CType(sender, MenuItem).Text)
    End Sub

    ''' <summary>
    ''' The nine layer sets as the cross-section forms (Cizelge, CizelgeTumunuYazdir) read them.
    ''' </summary>
    Private Sub KesitVerileriniAktar(ByVal frm As Object)
        ' frm is late bound, so each property is looked up by name at run time. Any form with
        ' these nine properties works, and a form lacking one fails with MissingMemberException.
        frm.dsDuvarDisHavayaAcikCiz = _SaveFile.Malzeme_DuvarDisHavayaAcik
        frm.dsDuvarIstIcOrtamCiz = _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik
        frm.dsDuvarTopragaTemasEdenCiz = _SaveFile.Malzeme_DuvarTopragaTemasEden
        frm.dsTavanUzeriAcikCiz = _SaveFile.Malzeme_TavanUzeriAcik
        frm.dsTavanCatiliKullanilanCiz = _SaveFile.Malzeme_TavanCatiliKullanilan
        frm.dsTavanCatiliKullanilmayanCiz = _SaveFile.Malzeme_TavanCatiliKullanilmayan
        frm.dsTabanTopragaTemasEdenCiz = _SaveFile.Malzeme_TabanDisHavayaAcik
        frm.dsTabanIstIcOrtCiz = _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik
        frm.dsTabanAcikGecitUzeriCiz = _SaveFile.Malzeme_TabanAcikGecitUzeri
    End Sub

    ''' <summary>
    ''' Every cross-section sheet, printed one by one when its button is pressed.
    ''' </summary>
    Private Sub mnTumunuYazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnTumunuYazdir.Click
        ' The pages are handed over first so the sheets show the current layers, and the page is
        ' reopened after the dialog closes.
        FormGizle()
        Dim frm As New CizelgeTumunuYazdir
        KesitVerileriniAktar(frm)
        frm.ShowDialog(Me)
        AcilisFormuGoster()
    End Sub

    Private Sub mnKesitYazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnKesitYazdir.Click
        FormGizle()
        ' KesitRaporu_27 opens the cross-section page and returns it. The earlier page is not
        ' reopened here.
        Dim frm As Cizelge = KesitRaporu_27()
        frm.Refresh()
        ' The print copies the page's screen pixels: pending paint messages run first.
        Application.DoEvents()
        frm.PrintFormYapisi()
    End Sub

    ''' <summary>
    ''' Each button does what its menu twin does.
    ''' </summary>
    Private Sub tlBarAna_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tlBarAna.ButtonClick
        ' PerformClick raises the menu item's Click, so each button runs the same handler and
        ' checks as its item. A button not listed does nothing.
        If e.Button Is tlbBtnProjeOlsutur Then
            mnProjeOlustur.PerformClick()
        ElseIf e.Button Is tblBtnDosyadanOku Then
            mnAc.PerformClick()
        ElseIf e.Button Is tlbKaydet Then
            mnKaydet.PerformClick()
        ElseIf e.Button Is tblBtnTumunuYazdir Then
            mnTumunuYazdir.PerformClick()
        ElseIf e.Button Is tblBtnKopyala Then
            mnKopyala.PerformClick()
        ElseIf e.Button Is tblBtnYapistir Then
            mnYapistir.PerformClick()
        ElseIf e.Button Is tblSatirEkle Then
            mnSatirEkle.PerformClick()
        ElseIf e.Button Is tblMlzSil Then
            mnMalzemeSil.PerformClick()
        ElseIf e.Button Is tblMlzBilesenEkle Then
            mnBilesenEkle.PerformClick()
        ElseIf e.Button Is tblMlzBilesenKaydet Then
            mnBilesenkaydet.PerformClick()
        ElseIf e.Button Is tblBtnTumunuSil Then
            mnTumunuSil.PerformClick()
        ElseIf e.Button Is tblBtnVeriTGuncelle Then
            mnVeriGuncelle.PerformClick()
        ElseIf e.Button Is tblBtnHelp Then
            mnHelpdosyasi.PerformClick()
        End If
    End Sub

#End Region

End Class
