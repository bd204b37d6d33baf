' Shows a material list in a ListView and lets the user build a table of material layers, drawing
' a cross-section from those layers. Rows come from dtMlz. Each item's Tag holds fixed
' four-character fields: the first is the material ID, the next is a parent key, and the last two
' are used for grouping. Group rows start with "+" or "-". Double-clicking a group row expands it
' in place or rebuilds the list, and double-clicking a material row passes it to TempTableEkle and
' redraws the picture boxes. MalzemeTableDoldur must run before ListViewRefresh, which fills
' MalzemeKodlari for KodDondur. The layer and area-U tables are added to dsVeri and dsVeriAU.
Imports IK_TNM
Imports System.Data.DataSet

Partial Public Class Malzeme
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnListeSil As System.Windows.Forms.Button
    Friend WithEvents btnIleri As System.Windows.Forms.Button
    Friend WithEvents lwMalzemeler As System.Windows.Forms.ListView

    ''' <summary>
    ''' Sets AllPaintingInWmPaint, DoubleBuffer and UserPaint together so painting happens in one
    ''' off-screen pass. UpdateStyles is needed afterwards for the new style bits to take effect.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
        ControlStyles.DoubleBuffer Or _
        ControlStyles.UserPaint, True)

        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' Rebuilt from dtMlz on every ListViewRefresh. KodDondur searches it to map a Tag's leading ID
    ''' to a code.
    ''' </summary>
    Public MalzemeKodlari() As MalzemeKod
    ''' <summary>
    ''' Material rows behind the ListView. MalzemeAltSinirGetir and AltMaddesiVarMi also query it.
    ''' </summary>
    Public dtMlz As DataTable
    ''' <summary>
    ''' Points at the table most recently built by GridTableOlustur or GridTableOlusturAU, even if
    ''' adding it to a DataSet failed.
    ''' </summary>
    Public dtTemp As DataTable
    Public gridDegerleri As Bilesen
    ''' <summary>
    ''' Its table count decides whether the forward and clear-list buttons are enabled on load.
    ''' </summary>
    Public dsVeri As DataSet
    Public dsVeriAU As DataSet
    'I(vf) d yonunde ilerde kullanilabilir, yatay kesit 12, dikey kesit >= 10

    Private Sub Malzeme_Load(ByVal sender As Object, _
                    ByVal e As System.EventArgs) Handles MyBase.Load

        ' Steps run in dependency order: dtMlz must exist before ListViewRefresh reads it.
        gridDegerleri.Pano = False
        MalzemeTableDoldur()
        BolgeNoGetir()
        ListViewRefresh()
        FormDuzenle()
        BolgeUDegerleriniDoldur()

        btnGeri.Enabled = False
        ' Forward and list-clear are enabled only when dsVeri holds more than one table. Otherwise
        ' only forward is disabled, and btnListeSil keeps its designer state.
        If dsVeri.Tables.Count > 1 Then
            btnListeSil.Enabled = True
            btnIleri.Enabled = True
        Else
            btnIleri.Enabled = False
        End If

    End Sub

    Public Sub ListViewRefresh()
        ' Clears the items before MalzemeDoldur refills them from the top level (index 0, position
        ' 0), so a refresh also collapses every expanded group.
        lwMalzemeler.Items.Clear()
        MalzemeKodlari = KodIDGetir(dtMlz)

        MalzemeDoldur(MalzemeKodlari, lwMalzemeler, 0, 0, dtMlz)
    End Sub

    Private Sub Malzeme_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Enforces a minimum client size of 680 x 592. Shrinking below it snaps straight back,
        ' which raises Resize again with the corrected size.
        If Me.Width < 680 Then Me.Width = 680
        If Me.Height < 592 Then Me.Height = 592
    End Sub

    Public Sub MalzemeTableDoldur()
        Dim MlzID As DataColumn
        Dim KokID As DataColumn
        Dim Cesit As DataColumn
        Dim Ad As DataColumn
        Dim Blm_Hacim As DataColumn
        Dim Iletkenlik As DataColumn
        Dim Dif_fkt As DataColumn
        Dim Ms_Kod As DataColumn
        Dim OC As DataColumn

        dtMlz = New DataTable("dtMalzeme")

        MlzID = New DataColumn("MalzemeID")
        ' AutoIncrement gives each new row a fresh Int64 MalzemeID when none is supplied.
        MlzID.AutoIncrement = True
        MlzID.DataType = System.Type.GetType("System.Int64")
        dtMlz.Columns.Add(MlzID)

        KokID = New DataColumn("KokID")
        KokID.DataType = System.Type.GetType("System.Int64")
        dtMlz.Columns.Add(KokID)

        Cesit = New DataColumn("Cesit")
        Cesit.DataType = System.Type.GetType("System.Int64")
        dtMlz.Columns.Add(Cesit)

        Ad = New DataColumn("Ad")
        Ad.DataType = System.Type.GetType("System.String")
        dtMlz.Columns.Add(Ad)

        Blm_Hacim = New DataColumn("BirimHacim")
        Blm_Hacim.DataType = System.Type.GetType("System.String")
        dtMlz.Columns.Add(Blm_Hacim)

        Iletkenlik = New DataColumn("Iletkenlik")
        Iletkenlik.DataType = System.Type.GetType("System.String")
        dtMlz.Columns.Add(Iletkenlik)

        Dif_fkt = New DataColumn("DifFaktoru")
        Dif_fkt.DataType = System.Type.GetType("System.String")
        dtMlz.Columns.Add(Dif_fkt)

        Ms_Kod = New DataColumn("Kod")
        Ms_Kod.DataType = System.Type.GetType("System.String")
        dtMlz.Columns.Add(Ms_Kod)

        OC = New DataColumn("OrderColumn")
        OC.DataType = System.Type.GetType("System.String")
        dtMlz.Columns.Add(OC)

        dtMlz = MalzemeListesi()
    End Sub

    Public Sub BolgeNoGetir()
        Dim BolgeID As Integer
        Dim bolgeu As DataTable

        ' The region ID comes from the current IlceID and is only passed on to RenkDuzenle.
        BolgeID = BolgeGetir(IlceID)
        RenkDuzenle(BolgeID)

    End Sub

    ''' <summary>
    ''' Matches the ID in the first four tag characters against MalzemeKodlari(). The result is
    ''' Nothing when no entry matches.
    ''' </summary>
    Private Function KodDondur(ByVal Tag As String) As String
        Dim ik As Integer
        Dim eid As String
        For ik = 0 To UBound(MalzemeKodlari) - 1
            ' CDbl raises InvalidCastException if the trimmed first four Tag characters are not
            ' numeric.
            If MalzemeKodlari(ik).ID = CDbl(Trim(Microsoft.VisualBasic.Left(Tag, 4))) Then
                eid = MalzemeKodlari(ik).Kod
                Exit For
            End If
        Next
        KodDondur = eid
    End Function

    Private Function MalzemeAltSinirBul(ByVal ID As Integer, _
                                ByVal KokID As Integer) As Integer
        Dim Index As Integer
        Dim AltSInir As Integer
        Dim AltSinirID As Integer
        Dim dtAltSinir As DataTable
        Dim drx As DataRow

        ' Takes the MalzemeID of the first row MalzemeAltSinirGetir returns. With no rows,
        ' AltSinirID stays 0.
        dtAltSinir = MalzemeAltSinirGetir(ID, KokID, dtMlz)
        For Each drx In dtAltSinir.Rows
            AltSinirID = drx("MalzemeID")
            Exit For
        Next

        If AltSinirID <= 0 Then AltSinirID = 0

        ' Looks below the selected item for another item whose last four Tag characters equal the
        ' selected one's. If none is found, the result is -1 whatever the lookup gave. A selection
        ' is required, because SelectedItems(0) throws when nothing is selected.
        For AltSInir = (lwMalzemeler.SelectedItems(0).Index + 1) To (lwMalzemeler.Items.Count - 1)

            If Trim(Microsoft.VisualBasic.Right(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 4)) = _
               Trim(Microsoft.VisualBasic.Right(lwMalzemeler.Items(AltSInir).Tag, 4)) Then
                Index = Index + 1
                Exit For
            End If
        Next
        If Index = 0 Then AltSinirID = -1
        Return AltSinirID
    End Function

    Private Function MalzemeKaldir(ByVal ID As Integer, ByVal Index As Integer) As Integer
        Dim altsinir0 As Integer
        Dim kodDeg As Integer
        Dim sonrakimalzeme As Integer
        Dim AKID As Integer 'aranacak kod

        ' AKID is Tag characters 5 to 8 of the selected item, used as the parent key for the
        ' boundary lookup.
        AKID = CInt(Trim(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 8), 4)))
        altsinir0 = MalzemeAltSinirBul(ID, AKID)
        If AltMaddesiVarMi(dtMlz, ID) Then

            ' kodDeg becomes the list position of the first item after the selection whose leading
            ' ID equals the boundary ID, or stays 0 if none matches.
            For sonrakimalzeme = lwMalzemeler.SelectedItems(0).Index + 1 To lwMalzemeler.Items.Count - 1
                If CDbl(Trim(Microsoft.VisualBasic.Left(lwMalzemeler.Items(sonrakimalzeme).Tag, 4))) = altsinir0 Then
                    kodDeg = lwMalzemeler.Items(sonrakimalzeme).Index
                    Exit For
                End If
            Next

            If altsinir0 = -1 Then
                ' With no boundary, every item below the selection is removed. Example: with 10
                ' items and index 3 selected, the loop runs 5 to 10 (six passes), each removing
                ' the item at index 4.
                For sonrakimalzeme = lwMalzemeler.SelectedItems(0).Index + 2 To lwMalzemeler.Items.Count
                    lwMalzemeler.Items.RemoveAt(lwMalzemeler.SelectedItems(0).Index + 1)
                Next
            Else
                ' The bound is fixed when the loop starts. Each pass checks only the item directly
                ' below the selection and removes it when its last four Tag characters compare
                ' greater as strings than the selection's.
                For sonrakimalzeme = lwMalzemeler.SelectedItems(0).Index + 1 To kodDeg - 1
                    If Trim(Microsoft.VisualBasic.Right(lwMalzemeler.Items(lwMalzemeler.SelectedItems(0).Index + 1).Tag, 4)) > _
                       Trim(Microsoft.VisualBasic.Right(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 4)) Then
                        lwMalzemeler.Items.RemoveAt(lwMalzemeler.SelectedItems(0).Index + 1)
                    End If
                Next
            End If
        End If
    End Function

    Private Sub lwMalzemeler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lwMalzemeler.Click
        ' Mirrors the clicked item's text into the label. It assumes an item is selected.
        lblMalzeme.Text = Trim(lwMalzemeler.SelectedItems(0).Text)
    End Sub

    Private Sub lwMalzemeler_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lwMalzemeler.DoubleClick

        ' Text that does not begin with "+" or "-" marks a material row rather than a group
        ' header.
        If Not (Microsoft.VisualBasic.Left(Trim(lwMalzemeler.SelectedItems(0).Text), 1) = "+") And Not (Microsoft.VisualBasic.Left(Trim(lwMalzemeler.SelectedItems(0).Text), 1) = "-") Then
            Dim yer As Integer
            Dim malzeme As String
            Dim m As String
            Dim ADeger As String
            Dim AlanSayi As String
            yer = InStr(AlanSayi, " ")
            AlanSayi = (Mid(AlanSayi, yer))

            malzeme = Trim(lwMalzemeler.SelectedItems(0).Text)

            ' Subitems 2 and 3 of the chosen row are passed, with the trimmed name, to
            ' TempTableEkle.
            m = lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).SubItems(2).Text
            ADeger = lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).SubItems(3).Text

            ' A failure in TempTableEkle or FormDuzenle is shown as a warning. Execution then
            ' continues, so the label and cross-section are still refreshed.
            Try
                TempTableEkle(malzeme, m, ADeger)
                FormDuzenle()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            lblMalzeme.Text = Trim(lwMalzemeler.SelectedItems(0).Text)
            ' Redraws the cross-section from whatever table the structure grid is currently bound
            ' to.
            KesitGoruntuleriAyarla(dgYapiGirdileri.DataSource)

        Else
            lblMalzeme.Text = Trim(lwMalzemeler.SelectedItems(0).Text)
            Dim Index As Integer
            Dim degiskid As String
            degiskid = KodDondur(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag)

            ' The four characters before the last four act as an expanded flag. A value of 0 means
            ' the group is still collapsed.
            If CDbl(Trim(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 8), 4))) = 0 Then
                Index = CInt(Trim(Microsoft.VisualBasic.Left(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 4)))
                Dim Leleman As Integer
                ' Children are inserted starting just below the selected row.
                Leleman = MalzemeDoldur(MalzemeKodlari, lwMalzemeler, Index, lwMalzemeler.SelectedItems(0).Index + 1, dtMlz)
                ' Rebuilds the Tag with the same ID, parent key and last field, passing 1 in the
                ' flag position, so the next double-click takes the collapse path.
                lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag = TagOlustur(Index, Trim(Microsoft.VisualBasic.Right _
                ((Microsoft.VisualBasic.Left(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 8)), 4)), 1, Trim(Microsoft.VisualBasic.Right(lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Tag, 4)))

                ' Replaces only the first "+" (start 1, count 1) with " -" to show the group as
                ' open.
                lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Text = Replace _
                (lwMalzemeler.Items(lwMalzemeler.SelectedIndices(0)).Text, "+", " -", 1, 1, CompareMethod.Text)
            Else
                ' Collapsing is done by rebuilding the whole list from dtMlz rather than removing
                ' the children.
                ListViewRefresh()
                lblMalzeme.Text = ""
            End If

            lwMalzemeler.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Picks an image for each layer row, using the first space-separated token of column 2 as the
    ''' key. Ceiling parts fill picYatay from index 12 down, taking rows last to first. Floor parts
    ''' fill picYatay from index 0 up, also taking rows last to first. Every other part fills
    ''' picDikey in row order and places the boxes side by side.
    ''' </summary>
    Public Sub KesitGoruntuleriAyarla(ByVal dt As DataTable)
        'Tavan ya da çatý ise yatay, taban ise yatay, diðerlerinde dikey kesitler
        Dim Deger As String
        Dim DegerInt As Integer
        Dim yx As Integer, yy As Integer
        Dim conty As Integer
        Dim kayy As Integer
        Dim kayx As Integer
        kayx = 0
        kayy = 0

        'ilk basta tum kesitler invisible yapilacak
        For yx = 0 To 12
            ' All 13 horizontal and 11 vertical boxes are hidden first, so boxes left over from a
            ' longer earlier table disappear.
            picYatay(yx).Visible = False
            If yx <= 10 Then picDikey(yx).Visible = False
        Next
        yx = 12
        conty = 0

        Dim yy0 As Integer
        If dt.Rows.Count > 0 Then
            If dt.Rows.Count > 0 Then
                yy0 = dt.Rows.Count
            End If

            If YapiKismi = GirdiKisimlari.TavanUzeriAcik Or YapiKismi = GirdiKisimlari.TavanCatiliKullanilan _
            Or YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan Then
                'tavan vs. ise yatay resimler
                For yy = dt.Rows.Count - 1 To 0 Step -1

                    conty = 0
                    Deger = Split(dt.Rows(yy).Item(2).ToString, " ")(0)
                    ' Keys that contain a dot or are numeric are looked up. Anything else goes
                    ' straight to image 15.
                    If Not (InStr(Deger, ".") = 0) Or IsNumeric(Deger) Then
                        DegerInt = DiziIcindeResimAra(Deger)
                    Else
                        DegerInt = 15
                    End If
                    ' While the lookup returns 100 (no match), the last dot segment is dropped and
                    ' the lookup retried. Example: "3.1.2" tries "3.1", then "3". The body runs at
                    ' most 12 times before falling back to 15, which also covers keys without a
                    ' dot that never shorten.
                    Do Until Not (DegerInt = 100)
                        Deger = EtiketKes(Deger)
                        DegerInt = DiziIcindeResimAra(Deger)
                        If conty > 10 Then
                            DegerInt = 15
                            Exit Do
                        End If
                        conty = conty + 1
                    Loop
                    Try
                        ' Any exception here, for instance an image index outside the list, is
                        ' swallowed so the remaining rows are still drawn.
                        picYatay(yx).Image = ImgKesitYatay.Images(DegerInt)
                        picYatay(yx).Visible = True
                        ' Images 0, 2, 4, 5, 6 and 7 get a 15-pixel band and all others 10. For an
                        ' unused pitched roof, the bands are stacked downward from kayy.
                        If DegerInt = 0 Or DegerInt = 2 Or DegerInt = 4 Or DegerInt = 5 Or DegerInt = 6 Or DegerInt = 7 Then
                            If YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan Then
                                picYatay(yx).Top = kayy
                                picYatay(yx).Height = 15
                                kayy = kayy + 15
                            End If
                        Else
                            If YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan Then
                                picYatay(yx).Top = kayy
                                picYatay(yx).Height = 10
                                kayy = kayy + 10
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                    yx = yx - 1
                    ' Stops once all 13 horizontal boxes, 12 down to 0, are used.
                    If yx < 0 Then Exit For
                Next


            ElseIf YapiKismi = GirdiKisimlari.TabanDisHavayaAcik Or YapiKismi = GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik _
            Or YapiKismi = GirdiKisimlari.TabanAcikGecitUzeri Then
                'taban ise yatay resimler
                Dim ky As Integer
                ky = 0
                For yy = dt.Rows.Count - 1 To 0 Step -1

                    conty = 0
                    Deger = Split(dt.Rows(yy).Item(2).ToString, " ")(0)
                    If Not (InStr(Deger, ".") = 0) Or IsNumeric(Deger) Then
                        DegerInt = DiziIcindeResimAra(Deger)
                    Else
                        DegerInt = 15
                    End If
                    Do Until Not (DegerInt = 100)
                        Deger = EtiketKes(Deger)
                        DegerInt = DiziIcindeResimAra(Deger)
                        If conty > 10 Then
                            DegerInt = 15
                            Exit Do
                        End If
                        conty = conty + 1
                    Loop
                    Try
                        picYatay(ky).Image = ImgKesitYatay.Images(DegerInt)
                        picYatay(ky).Visible = True

                        If DegerInt = 0 Or DegerInt = 2 Or DegerInt = 4 Or DegerInt = 5 Or DegerInt = 6 Or DegerInt = 7 Then
                            If YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan Then
                                picYatay(ky).Top = kayy
                                picYatay(ky).Height = 15
                                kayy = kayy + 15
                            End If
                        Else
                            If YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan Then
                                picYatay(ky).Top = kayy
                                picYatay(ky).Height = 10
                                kayy = kayy + 10
                            End If
                        End If

                    Catch ex As Exception

                    End Try


                    ky = ky + 1
                    ' Stops after box 12, so at most 13 floor layers are shown.
                    If ky > 12 Then
                        Exit For
                    End If

                Next
            Else

                For yy = 0 To dt.Rows.Count - 1
                    conty = 0
                    Deger = Split(dt.Rows(yy).Item(2).ToString, " ")(0)
                    If Not (InStr(Deger, ".") = 0) Or IsNumeric(Deger) Then
                        DegerInt = DiziIcindeResimAra(Deger)
                    Else
                        DegerInt = 15
                    End If
                    Do Until Not (DegerInt = 100)
                        Deger = EtiketKes(Deger)
                        DegerInt = DiziIcindeResimAra(Deger)
                        If conty > 10 Then
                            DegerInt = 15
                            Exit Do
                        End If
                        conty = conty + 1
                    Loop
                    Try
                        picDikey(yy).Image = ImgKesitDikey.Images(DegerInt)
                        picDikey(yy).Visible = True
                        If DegerInt = 0 Or DegerInt = 2 Or DegerInt = 4 Or DegerInt = 5 Or DegerInt = 6 Or DegerInt = 7 Then
                            ' kayx accumulates widths so each vertical layer starts where the
                            ' previous one ended. Example: images 0, 3 and 5 give Left values of
                            ' 0, 15 and 25.
                            picDikey(yy).Left = kayx
                            picDikey(yy).Width = 15
                            kayx = kayx + 15
                        Else
                            picDikey(yy).Left = kayx
                            picDikey(yy).Width = 10
                            kayx = kayx + 10
                        End If

                    Catch ex As Exception

                    End Try

                    ' The check follows the drawing, so rows up to index 11 are attempted.
                    If yy > 10 Then
                        Exit For
                    End If

                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes the last dot-separated segment. "1.2.3" joins "1." and "2.", then drops the trailing
    ''' dot to give "1.2". "1.2" returns spl(0), which is "1" because kestemp is still 0. A string
    ''' without a dot comes back unchanged.
    ''' </summary>
    Public Function EtiketKes(ByVal str As String) As String
        Dim kes As String
        kes = ""
        Dim kestemp As Integer
        Dim spl() As String
        spl = Split(str, ".")

        If Not (UBound(spl) = 0) Then
            If UBound(spl) = 1 Then
                Return spl(kestemp)
            Else
                For kestemp = 0 To UBound(spl) - 1
                    kes = kes & spl(kestemp) & "."
                Next

                Return Mid(kes, 1, Len(kes) - 1)
            End If
        End If
        kes = str
        Return kes
    End Function

    ''' <summary>
    ''' Every ImgIndeks row is searched. Column 0 holds the code and column 1 the image index.
    ''' 100 means no match.
    ''' </summary>
    Public Function DiziIcindeResimAra(ByVal str As String) As Integer
        Dim Indeks As Integer
        ' Walks the first dimension of ImgIndeks, comparing the key with column 0 as strings.
        For Indeks = 0 To UBound(ImgIndeks, 1)
            If str = ImgIndeks(Indeks, 0) Then
                DiziIcindeResimAra = ImgIndeks(Indeks, 1)
                Exit Function
            End If
        Next
        DiziIcindeResimAra = 100
    End Function

    ''' <summary>
    ''' Creates a layer table named by str with the columns No, d(m) (default 0), Malzeme Adı (up to
    ''' 255 characters), Lamda(W/mK) and µ, then adds it to dsVeri.
    ''' </summary>
    Public Sub GridTableOlustur(ByVal str As String)
        'Sira,d,Ad,Lamda,Mü

        Dim NoID As DataColumn
        Dim dm As DataColumn
        Dim Ad As DataColumn
        Dim Lam As DataColumn
        Dim Birim As DataColumn

        dtTemp = New DataTable(str)

        NoID = New DataColumn("No")
        NoID.ColumnName = "No"
        NoID.DataType = System.Type.GetType("System.Int32")
        dtTemp.Columns.Add(NoID)

        dm = New DataColumn("dm")
        dm.DataType = System.Type.GetType("System.Double")
        dm.DefaultValue = 0
        dm.ColumnName = "d(m)"
        dtTemp.Columns.Add(dm)

        Ad = New DataColumn("Ad")
        Ad.DataType = System.Type.GetType("System.String")
        Ad.ColumnName = "Malzeme Adı"
        Ad.MaxLength = 255
        dtTemp.Columns.Add(Ad)

        Lam = New DataColumn("Lamda")
        Lam.DataType = System.Type.GetType("System.Double")
        Lam.ColumnName = "Lamda(W/mK)"
        dtTemp.Columns.Add(Lam)

        Birim = New DataColumn("µ")
        Birim.ColumnName = "µ"
        Birim.DataType = System.Type.GetType("System.Int64")
        dtTemp.Columns.Add(Birim)

        DataSeteEkle(dtTemp)
    End Sub

    Public Sub GridTableOlusturAU(ByVal nereden As Boolean)

        Dim Alan As DataColumn
        Dim HesU As DataColumn
        Dim Resim As DataColumn
        Dim str As String
        ' When nereden is True, the name uses the dsVeri table count plus one. Example: with 2
        ' tables in dsVeri the name is "AUTable3". The table itself is added to dsVeriAU.
        If nereden = True Then
            str = "AUTable" & dsVeri.Tables.Count + 1
        Else
            str = "AUTable1"
        End If

        dtTemp = New DataTable(str)

        Alan = New DataColumn("Alan")
        Alan.ColumnName = "Alan"
        Alan.DataType = System.Type.GetType("System.Double")
        dtTemp.Columns.Add(Alan)

        HesU = New DataColumn("HesaplananU")
        HesU.ColumnName = "HesaplananU"
        HesU.DataType = System.Type.GetType("System.Double")
        dtTemp.Columns.Add(HesU)

        Resim = New DataColumn("Image")
        Resim.ColumnName = "Image"
        Resim.DataType = System.Type.GetType("System.Int32")
        dtTemp.Columns.Add(Resim)

        DataSeteEkleAU(dtTemp)
    End Sub

    ''' <summary>
    ''' Any exception from Add, such as a duplicate table name, is ignored, so the table is simply
    ''' not added and no error reaches the caller.
    ''' </summary>
    Public Sub DataSeteEkleAU(ByVal dt)
        Try
            dsVeriAU.Tables.Add(dt)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' As with the AU set, a failed add to dsVeri is silently ignored.
    ''' </summary>
    Public Sub DataSeteEkle(ByVal dt)
        Try
            dsVeri.Tables.Add(dt)
        Catch ex As Exception

        End Try
    End Sub
End Class
