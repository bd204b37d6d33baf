' Computes a combined U value for floor and ceiling components that contain a layer whose code
' starts with "10.", and otherwise reads a stored U value. It also holds the checks run before a
' calculation, a monthly internal gain estimate, and the form's startup sequence. All project data
' is read from the shared _SaveFile object. On load, a background thread shows a splash screen and
' polls FormLoaded until the Load handler sets it to True, whether loading succeeds or fails. The
' Load handler then either opens the project file named in OpenFileName or shows the start page.
Imports System.Threading
Imports System.Security.Cryptography
Imports IK_TNM
Imports IK_GNL
Imports System.Globalization
Imports TS825.SaveProjects
Imports System.Drawing

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

#Region "Uzaktan Erisim Degiskenleri"
#End Region

    ''' <summary>
    ''' Type picks the dataset family: 1 for the ASM sets, 2 for the plain sets, 3 for the AU sets.
    ''' ID picks one of six floor or ceiling components, and IndexID picks the table inside that
    ''' dataset. A Type outside 1–3 or an ID outside 1–6 reaches End Function without a Return, so
    ''' the result is Nothing.
    ''' </summary>
    Public Function AsmHesapTableGetir(ByVal Type As Integer, ByVal ID As Integer, ByVal IndexID As Integer) As DataTable
        ' Returned only from the Catch blocks, for example when IndexID is out of range, so the
        ' caller gets a table with no columns and no rows.
        Dim dt As New DataTable
        If Type = 1 Then
            Try
                If ID = 1 Then
                    ' Copy detaches the result from the saved project, so callers can change it
                    ' without touching _SaveFile.
                    Return _SaveFile.Malzeme_TabanAcikGecitUzeriASM.Tables(IndexID).Copy
                ElseIf ID = 2 Then
                    Return _SaveFile.Malzeme_TabanDisHavayaAcikASM.Tables(IndexID).Copy
                ElseIf ID = 3 Then
                    Return _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikASM.Tables(IndexID).Copy
                ElseIf ID = 4 Then
                    Return _SaveFile.Malzeme_TavanCatiliKullanilanASM.Tables(IndexID).Copy
                ElseIf ID = 5 Then
                    Return _SaveFile.Malzeme_TavanCatiliKullanilmayanASM.Tables(IndexID).Copy
                ElseIf ID = 6 Then
                    Return _SaveFile.Malzeme_TavanUzeriAcikASM.Tables(IndexID).Copy
                End If
            Catch ex As Exception
                Return dt
            End Try
        ElseIf Type = 2 Then
            Try
                If ID = 1 Then
                    Return _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables(IndexID).Copy
                ElseIf ID = 2 Then
                    Return _SaveFile.Malzeme_TabanDisHavayaAcik.Tables(IndexID).Copy
                ElseIf ID = 3 Then
                    Return _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables(IndexID).Copy
                ElseIf ID = 4 Then
                    Return _SaveFile.Malzeme_TavanCatiliKullanilan.Tables(IndexID).Copy
                ElseIf ID = 5 Then
                    Return _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables(IndexID).Copy
                ElseIf ID = 6 Then
                    Return _SaveFile.Malzeme_TavanUzeriAcik.Tables(IndexID).Copy
                End If
            Catch ex As Exception
                Return dt
            End Try
        ElseIf Type = 3 Then
            Try
                If ID = 1 Then
                    Return _SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables(IndexID).Copy
                ElseIf ID = 2 Then
                    Return _SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables(IndexID).Copy
                ElseIf ID = 3 Then
                    Return _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables(IndexID).Copy
                ElseIf ID = 4 Then
                    Return _SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables(IndexID).Copy
                ElseIf ID = 5 Then
                    Return _SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables(IndexID).Copy
                ElseIf ID = 6 Then
                    Return _SaveFile.Malzeme_TavanUzeriAcikAU.Tables(IndexID).Copy
                End If
            Catch ex As Exception
                Return dt
            End Try
        End If

    End Function

    ''' <summary>
    ''' TypeID is the component number 1–6. ASMTableID indexes the ASM dataset, while DsTableID
    ''' indexes both the plain dataset and the AU dataset.
    ''' </summary>
    Public Function AsmolenUDegeriGetir(ByVal ASMTableID As Integer, ByVal DsTableID As Integer, ByVal TypeID As Integer) As Double
        Dim dtAsm As DataTable
        Dim dtDS As DataTable
        Dim dtAU As DataTable
        Dim row As Integer
        Dim Asmolenmi As Boolean = False

        dtAsm = AsmHesapTableGetir(1, TypeID, ASMTableID)
        dtDS = AsmHesapTableGetir(2, TypeID, DsTableID)
        dtAU = AsmHesapTableGetir(3, TypeID, DsTableID)

        ' The layer table counts as special if any layer's column 2 starts with "10.". Mid is
        ' 1-based, so positions 1 to 3 are the first three characters.
        For row = 0 To dtDS.Rows.Count - 1
            If Mid(Trim(dtDS.Rows(row).Item(2).ToString), 1, 3) = "10." Then
                Asmolenmi = True
                Exit For
            End If
        Next

        If Asmolenmi = True Then
            Dim dblETabani As Double
            Dim dblEMalzemesi As Double
            Dim dblBolgeninDecimalKismiBirlikteAlindigindaKalinligi As Double
            Dim dblDecimalKisim As Double
            Dim dblTekilDecimalKisim As Double
            Dim dbltoplamTekilDecimalMinusBolgeninDec As Double
            Dim dblUDegeri As Double
            Dim intBirlesenKatmanSayisi As Integer
            Dim dtSeritKayan As DataTable
            Dim dtSeritSabit As DataTable
            Dim dtbolgeninUstu As DataTable

            ' The first cell of the first ASM row holds "||"-separated fields, parsed under the
            ' current culture. For example, "0,25||0,05||0,30||2" gives ETabani 0.25, EMalzemesi
            ' 0.05 and a layer count of 2. The third field is stored but never used below.
            dblETabani = CType(Split(dtAsm.Rows(0).Item(0), "||")(0), Double) 'Taban Kalinligi
            dblEMalzemesi = CType(Split(dtAsm.Rows(0).Item(0), "||")(1), Double) 'TavanKalinligi
            dblBolgeninDecimalKismiBirlikteAlindigindaKalinligi = CType(Split(dtAsm.Rows(0).Item(0), "||")(2), Double)
            intBirlesenKatmanSayisi = CType(Split(dtAsm.Rows(0).Item(0), "||")(3), Integer)


            ' All three tables share one schema. AsmolenTablosuOlustur fixes the column order that
            ' the position-based copies below rely on.
            dtSeritKayan = AsmolenTablosuOlustur() 'Seritten once
            dtSeritSabit = AsmolenTablosuOlustur() ' Seritler
            dtbolgeninUstu = AsmolenTablosuOlustur() 'Seritten Sonra

            ' Rows are split around the count n. Indexes below n go to dtSeritKayan, indexes n and
            ' n+1 go to dtSeritSabit, and the rest go to dtbolgeninUstu. With n = 2 and six rows,
            ' rows 0–1, 2–3 and 4–5 land in the three tables. Source columns 1–4 become DM,
            ' MalzemeAdi, Lamda and µ.
            For i = 0 To dtDS.Rows.Count - 1
                Dim drow As DataRow

                If i < intBirlesenKatmanSayisi Then
                    drow = dtSeritKayan.NewRow
                    drow.Item(0) = dtDS.Rows(i).Item(1)
                    drow.Item(1) = dtDS.Rows(i).Item(2)
                    drow.Item(2) = dtDS.Rows(i).Item(3)
                    drow.Item(3) = dtDS.Rows(i).Item(4)
                    dtSeritKayan.Rows.Add(drow)
                    drow = Nothing
                ElseIf i >= intBirlesenKatmanSayisi And i <= intBirlesenKatmanSayisi + 1 Then
                    drow = dtSeritSabit.NewRow
                    drow.Item(0) = dtDS.Rows(i).Item(1)
                    drow.Item(1) = dtDS.Rows(i).Item(2)
                    drow.Item(2) = dtDS.Rows(i).Item(3)
                    drow.Item(3) = dtDS.Rows(i).Item(4)
                    dtSeritSabit.Rows.Add(drow)
                    drow = Nothing
                ElseIf i > intBirlesenKatmanSayisi + 1 Then
                    drow = dtbolgeninUstu.NewRow
                    drow.Item(0) = dtDS.Rows(i).Item(1)
                    drow.Item(1) = dtDS.Rows(i).Item(2)
                    drow.Item(2) = dtDS.Rows(i).Item(3)
                    drow.Item(3) = dtDS.Rows(i).Item(4)
                    dtbolgeninUstu.Rows.Add(drow)
                    drow = Nothing
                End If
            Next

            ' Delete removes a newly added row from the collection at once. Walking the rows
            ' backwards keeps the remaining indexes valid.
            For row = dtSeritKayan.Rows.Count - 1 To 0 Step -1
                If Mid(Trim(dtSeritKayan.Rows(row).Item(1).ToString), 1, 3) = "10." Then
                    dtSeritKayan.Rows(row).Delete()
                End If
            Next

            ' The "10." rows are removed only outside the strip. The two strip rows stay, since
            ' they feed the two separate paths below.
            For row = dtbolgeninUstu.Rows.Count - 1 To 0 Step -1
                If Mid(Trim(dtbolgeninUstu.Rows(row).Item(1).ToString), 1, 3) = "10." Then
                    dtbolgeninUstu.Rows(row).Delete()
                End If
            Next

            ' Sums d/λ, the thermal resistance, of every layer outside the strip. Both paths share
            ' this sum.
            dblDecimalKisim = 0
            For i = 0 To dtSeritKayan.Rows.Count - 1
                dblDecimalKisim = dblDecimalKisim + CDbl(dtSeritKayan.Rows(i).Item("DM")) / CDbl(dtSeritKayan.Rows(i).Item("Lamda"))
            Next

            For i = 0 To dtbolgeninUstu.Rows.Count - 1
                dblDecimalKisim = dblDecimalKisim + CDbl(dtbolgeninUstu.Rows(i).Item("DM")) / CDbl(dtbolgeninUstu.Rows(i).Item("Lamda"))
            Next

            ' Both paths start from the shared resistance. Path one adds strip row 0 and path two
            ' adds strip row 1. If dtSeritSabit has fewer than two rows, Rows(1) throws, and the
            ' exception reaches the caller.
            dblTekilDecimalKisim = dblDecimalKisim
            dbltoplamTekilDecimalMinusBolgeninDec = dblDecimalKisim
            dblTekilDecimalKisim = dblTekilDecimalKisim + CDbl(dtSeritSabit.Rows(0).Item("DM")) / CDbl(dtSeritSabit.Rows(0).Item("Lamda"))
            dbltoplamTekilDecimalMinusBolgeninDec = dbltoplamTekilDecimalMinusBolgeninDec + CDbl(dtSeritSabit.Rows(1).Item("DM")) / CDbl(dtSeritSabit.Rows(1).Item("Lamda"))

            Dim dblYTaban As Double
            Dim dblYMalzemesi As Double
            ' YuzeyDirencleriniGetir returns a "|"-separated string for the component. Its first
            ' two fields are the two surface resistances, which are added to each path.
            Dim ZY1 As Double = CType(Split(Malzeme.YuzeyDirencleriniGetir(YapiKismiGetir(TypeID)), "|")(0), Double)
            Dim ZY2 As Double = CType(Split(Malzeme.YuzeyDirencleriniGetir(YapiKismiGetir(TypeID)), "|")(1), Double)

            dblYTaban = dblTekilDecimalKisim + ZY1 + ZY2
            dblYMalzemesi = dbltoplamTekilDecimalMinusBolgeninDec + ZY1 + ZY2

            ' The two path resistances are averaged with weights taken from the thickness shares,
            ' and the result is inverted. For example, with R1 = 2, R2 = 1, ET = 0.25 and EM =
            ' 0.05, the weights are 0.833 and 0.167. That gives 1.833 and a U value of about
            ' 0.545.
            dblUDegeri = 1 / ((dblYTaban * dblETabani / (dblETabani + dblEMalzemesi)) + (dblYMalzemesi * dblEMalzemesi / (dblETabani + dblEMalzemesi)))
            Return dblUDegeri
        Else
            ' Without a "10." layer, the U value is column 1 of the first AU row, parsed with the
            ' current culture's comma decimal separator.
            Return CType(dtAU.Rows(0).Item(1).ToString, Double)
        End If
    End Function

    ''' <summary>
    ''' Maps component numbers 1–6 to the GirdiKisimlari values as Integer. Any other number falls
    ''' through and returns the Integer default, 0.
    ''' </summary>
    Public Function YapiKismiGetir(ByVal Type As Integer) As Integer
        If Type = 1 Then
            Return Malzeme.GirdiKisimlari.TabanAcikGecitUzeri
        ElseIf Type = 2 Then
            Return Malzeme.GirdiKisimlari.TabanDisHavayaAcik
        ElseIf Type = 3 Then
            Return Malzeme.GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik
        ElseIf Type = 4 Then
            Return Malzeme.GirdiKisimlari.TavanCatiliKullanilan
        ElseIf Type = 5 Then
            Return Malzeme.GirdiKisimlari.TavanCatiliKullanilmayan
        ElseIf Type = 6 Then
            Return Malzeme.GirdiKisimlari.TavanUzeriAcik
        Else

        End If
    End Function

    ''' <summary>
    ''' Builds the four-column layer schema: DM and Lamda as Double, MalzemeAdi as a string of at
    ''' most 200 characters, and µ as Int64. AsmolenUDegeriGetir fills these columns by position
    ''' 0–3, so their order must not change.
    ''' </summary>
    Public Shared Function AsmolenTablosuOlustur() As DataTable
        Dim dtSayfa As New DataTable

        Dim DM As New DataColumn("DM")
        DM.DataType = System.Type.GetType("System.Double")
        dtSayfa.Columns.Add(DM)

        Dim Malzemeadi As New DataColumn("MalzemeAdi")
        Malzemeadi.DataType = System.Type.GetType("System.String")
        Malzemeadi.MaxLength = 200
        dtSayfa.Columns.Add(Malzemeadi)

        Dim Lamda As New DataColumn("Lamda")
        Lamda.DataType = System.Type.GetType("System.Double")
        Lamda.ColumnName = "Lamda"
        dtSayfa.Columns.Add(Lamda)

        Dim Myu As New DataColumn("µ")
        Myu.DataType = System.Type.GetType("System.Int64")
        Myu.ColumnName = "µ"
        dtSayfa.Columns.Add(Myu)

        DM = Nothing
        Malzemeadi = Nothing
        Lamda = Nothing
        Myu = Nothing
        Return dtSayfa
    End Function

    ''' <summary>
    ''' The multiplier is 5 when the energy gain type is "Normal" and 10 otherwise, and the result
    ''' is VBrut × multiplier × 0.32. For example, VBrut 1000 with "Normal" gives 1600. FormatAyarla
    ''' rounds to two places, and the text is parsed back to Double. Any exception yields 0.
    ''' </summary>
    Public Function AylikOrtIcKazancGetir() As Double
        Try
            Dim aa As Double
            Dim i As Integer
            If _SaveFile._Proje_EnerjiKazanciTipiP = "Normal" Then
                i = 5
            Else
                i = 10
            End If
            aa = _SaveFile.__OzgulDegerler_txtVBrut * i * 0.32


            Return CType(IK_TNM.TanimFonksiyonlari.FormatAyarla(aa, 2), Double)

        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Function IslikDegeriGetir() As Integer
        ' The selected building type text is passed on, and IslikDegeriBul resolves it to the
        ' integer value.
        Return IK_TNM.TanimFonksiyonlari.IslikDegeriBul(_SaveFile.__OzgulDegerler_cmbBinalarText)
    End Function

    ''' <summary>
    ''' Fails only when all nine wall, floor and ceiling material datasets have no tables. One
    ''' dataset with a table is enough to continue.
    ''' </summary>
    Public Function MalzemeCheck() As Boolean
        If _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables.Count = 0 And _
            _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables.Count = 0 And _
            _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables.Count = 0 And _
            _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables.Count = 0 And _
            _SaveFile.Malzeme_TabanDisHavayaAcik.Tables.Count = 0 And _
            _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables.Count = 0 And _
            _SaveFile.Malzeme_TavanCatiliKullanilan.Tables.Count = 0 And _
            _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables.Count = 0 And _
            _SaveFile.Malzeme_TavanUzeriAcik.Tables.Count = 0 Then

            MessageBox.Show("Hesaplam işleminin yapılabilmesi için yapı bileşeni verilerinin girilmesi gerekmektedir.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Always returns True. The message only warns that the calculation continues without doors
    ''' when both door datasets are empty.
    ''' </summary>
    Public Function KapiCheck() As Boolean
        If (_SaveFile.dsKapi.Tables.Count = 0) And (_SaveFile.dsIstKapi.Tables.Count = 0) Then
            MessageBox.Show("Kapı ile ilgili veri girişi bulunamamıştır. Hesaplamaya kapı verileri dahil edilmeden devam edilecektir.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Return True
        Else
            Return True

        End If
    End Function

    ''' <summary>
    ''' Checks run in a fixed order: VBrut, Ti, nh, then the computed Q. Only the first zero value
    ''' is reported, and it blocks the calculation.
    ''' </summary>
    Public Function OdaYuksekligiCheck() As Boolean
        If _SaveFile.__OzgulDegerler_txtVBrut = 0 Then
            MessageBox.Show("Lütfen işlemin gerçekleştirilebilmesi VBrüt değerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Return False
        ElseIf _SaveFile.__OzgulDegerler_txtTi = 0 Then
            MessageBox.Show("Lütfen işlemin gerçekleştirilebilmesi için Ti iç sıcaklık değerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Return False
        ElseIf _SaveFile.__OzgulDegerler_txtNh = 0 Then
            MessageBox.Show("Lütfen işlemin gerçekleştirilebilmesi için nh değerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Return False
        ElseIf _SaveFile.__OzgulDegerler_txtHesaplananQ = 0 Then
            MessageBox.Show("Lütfen işlemin gerçekleştirilebilmesi için Oda Yuksekliği Formunda hesap işlemini tamamlayınız.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Runs on the background thread started by AnaForm_Load. The wait loop ends only when Load
    ''' sets FormLoaded to True, which Load does on every path.
    ''' </summary>
    Public Sub SplashGoster()
        SplashScreen.SplashScreen.ShowSplashScreen()
        System.Windows.Forms.Application.DoEvents()
        Dim t As Integer
        t = 0
        While Me.FormLoaded = False
            ' t Mod 4 cycles through 0–3, so the status shows zero to three dots and changes every
            ' 500 ms.
            If t Mod 4 = 0 Then
                SplashScreen.SplashScreen.SetStatus("Yükleniyor")
            ElseIf t Mod 4 = 1 Then
                SplashScreen.SplashScreen.SetStatus("Yükleniyor.")
            ElseIf t Mod 4 = 2 Then
                SplashScreen.SplashScreen.SetStatus("Yükleniyor..")
            ElseIf t Mod 4 = 3 Then
                SplashScreen.SplashScreen.SetStatus("Yükleniyor...")

            End If
            t = t + 1
            Thread.Sleep(500)
        End While
        SplashScreen.SplashScreen.CloseForm()
        ' The main window belongs to the UI thread, so it is shown and maximized there.
        Me.Invoke(New MethodInvoker(Sub()
                                        Me.Opacity = 1
                                        Me.Activate()
                                        Me.WindowState = FormWindowState.Maximized
                                    End Sub))
        Thread.Sleep(100)

        ' GetSetting reads the stored per-user value with a default of "1", so the tip dialog
        ' appears until another value is stored.
        If GetSetting("SOLRAREX", "TipOfTheDay", "Deger", "1") = "1" Then
            Dim frm As New TipOfTheDay
            frm.TopMost = True
            ' This modal dialog runs on the splash thread, not on the UI thread.
            frm.ShowDialog()
            frm = Nothing
        End If
    End Sub

    Private Sub AnaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The culture is set first, so that every later number parse on this thread uses the
            ' comma decimal separator.
            SetCulture()
            ' FormLoaded is reset before the splash thread starts, because that thread reads it in
            ' its wait loop.
            FormLoaded = False
            Dim Splash As New System.Threading.Thread(AddressOf SplashGoster)
            Splash.Start()
            Me.ProjeTuruNedir = 0       'Hiçbir Proje Formu Seçilmedi
            'Menü Resimlerini Ayarla
            OfficeMenuPictureAyarla()

            'Menü Başlat
            OfficeMenus1.Start(Me)

            'Açılış Ayarlarını Yap
            AcilisAyarlariniYap()

            ' Makes sure a project container exists before a file is read into it.
            If _SaveFile Is Nothing Then
                _SaveFile = New SaveFile
            End If
            ' A non-empty OpenFileName, such as a file passed at startup, opens that project.
            ' Otherwise the start page is shown.
            If Me.OpenFileName <> "" Then
                Try
                    ' A file that is not a project leaves the start page with the empty project.
                    If Not DosyadanOku(OpenFileName) Then
                        BaslangicSayfasiniAc()
                        ' Exit Try skips the project setup below, leaving the empty project and
                        ' the start page.
                        Exit Try
                    End If
                    Me.DosyaAdiGetir = OpenFileName
                    Me.ProjeTuruNedir = 1
                    ProjeListesineEkle(OpenFileName)
                    Me.Text = "IXTENO TS 825 -" + OpenFileName
                    Me.ProjeTuruNedir = 1
                    Me.HesaplamaYapilmisMi = False
                    ' Any earlier project form is dropped, and a new MDI child is created for the
                    ' opened file.
                    frmProje = Nothing
                    frmProje = New Proje
                    frmProje.MdiParent = Me
                    frmProje.BinaGetir()
                    ProjeBilgileriYukle()
                    frmProje.Show()
                Catch ex As Exception
                    MessageBox.Show("Dosya aktarılırken okuma hatası oluştu. Proje Açılamıyor.", "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ' After a read error, a fresh SaveFile replaces the partly loaded one, and the
                    ' user lands on the start page.
                    _SaveFile = Nothing
                    If _SaveFile Is Nothing Then
                        _SaveFile = New SaveFile
                    End If

                    FormGizle()
                    BaslangicSayfasiniAc()
                End Try
            Else
                BaslangicSayfasiniAc()
            End If
            ' The recent-project menu is rebuilt on both paths, after any new file has been added
            ' to the list by ProjeListesineEkle.
            SonAcilanProjeleriDuzenle()

            ' Set on every path, including the outer Catch below, so the splash thread always
            ' stops waiting.
            Me.FormLoaded = True
        Catch ex As Exception
            Me.FormLoaded = True
        End Try
    End Sub

    ''' <summary>
    ''' Uses tr-TR with user overrides and then forces the separators explicitly. The result applies
    ''' only to the thread that runs Load.
    ''' </summary>
    Private Sub SetCulture()
        Dim cul As CultureInfo = New CultureInfo("tr-TR", True)
        Try
            With cul
                'Tarihin formatini gun ay yil olarak ayarliyoruz.
                .ClearCachedData()
                .DateTimeFormat.DateSeparator = "."
                ' The "/" in the pattern is replaced by DateSeparator when dates are formatted, so
                ' short dates print with dots.
                .DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"

                .NumberFormat.NumberDecimalSeparator = ","
                .NumberFormat.NumberGroupSeparator = "."

                .NumberFormat.CurrencyDecimalSeparator = ","
                .NumberFormat.CurrencyGroupSeparator = "."

                System.Threading.Thread.CurrentThread.CurrentCulture = cul
                System.Threading.Thread.CurrentThread.CurrentUICulture = cul

            End With
        Catch ex As Exception
            MsgBox("Bölgesel Ayarlar Türkçe Olarak Ayarlanamadı" & vbNewLine & " Teknik Açıklama: " & ex.Message.ToString, MsgBoxStyle.Critical, "Ithalat")
        End Try
    End Sub

    Public Sub BaslangicSayfasiniAc()
        Proj_1()
    End Sub

    ''' <summary>
    ''' Shows one menu item per row for up to three recent projects, filling the text from column 1
    ''' in row order. With more than three rows no branch matches, so the items keep their previous
    ''' state.
    ''' </summary>
    Public Sub SonAcilanProjeleriDuzenle()
        Dim dt As DataTable
        Dim row1 As DataRow
        Dim row2 As DataRow
        Dim row3 As DataRow
        Dim sayi As Integer

        dt = TanimFonksiyonlari.ProjeListesiGetir
        If dt.Rows.Count = 0 Then
            mnProje1.Visible = False
            mnProje2.Visible = False
            mnProje3.Visible = False
        ElseIf dt.Rows.Count = 1 Then
            mnProje1.Visible = True
            mnProje2.Visible = False
            mnProje3.Visible = False
            sayi = 1
            ' With a single row this loop runs once, so mnProje1 takes that row's text.
            For Each row1 In dt.Rows
                mnProje1.Text = row1.Item(1)
            Next
        ElseIf dt.Rows.Count = 2 Then
            mnProje1.Visible = True
            mnProje2.Visible = True
            mnProje3.Visible = False
            sayi = 1
            For Each row2 In dt.Rows
                If sayi = 1 Then
                    mnProje1.Text = row2.Item(1)
                ElseIf sayi = 2 Then
                    mnProje2.Text = row2.Item(1)
                End If
                sayi = sayi + 1
            Next
        ElseIf dt.Rows.Count = 3 Then
            mnProje1.Visible = True
            mnProje2.Visible = True
            mnProje3.Visible = True
            sayi = 1
            ' sayi counts rows from 1 and picks which of the three menu items takes the current
            ' row's text.
            For Each row3 In dt.Rows
                If sayi = 1 Then
                    mnProje1.Text = row3.Item(1)
                ElseIf sayi = 2 Then
                    mnProje2.Text = row3.Item(1)
                ElseIf sayi = 3 Then
                    mnProje3.Text = row3.Item(1)
                End If
                sayi = sayi + 1
            Next
        End If
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Resets the project type to 0, meaning no project form is selected, and marks the calculation
    ''' as not done.
    ''' </summary>
    Public Sub AcilisAyarlariniYap()
        Me.ProjeTuruNedir = 0
        Me.HesaplamaYapilmisMi = False
    End Sub

#Region " DESIGNER GENERATED CODE FOR MENUS "


#End Region


End Class
