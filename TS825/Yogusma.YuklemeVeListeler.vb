' Builds the condensation form's starting state and its report data. On load it trims the ceiling
' and floor component tables, builds the table schemas, and fills the monthly Td and humidity
' labels. It then fills the component tree, with one child under each of eight kind roots, and
' gives each component its own Sonuc table. Root index k of the tree and index k of the array in
' SonucSetiGetir name the same kind, so the two orders must stay aligned. RaporlariBas builds the
' twelve monthly rows of Çizelge 4 from the labels and YogusanSuKutlesi, and btnTamam_Click reads
' those rows back to open a one-point or two-point results sheet.
Imports DevExpress
Imports DevExpress.XtraCharts
Imports System.Security.Principal
Imports IK_TNM

Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Turns on double-buffered, self-drawn painting so the form is drawn off-screen before it is
    ''' shown. AllPaintingInWmPaint skips the separate background erase, which is one source of
    ''' flicker.
    ''' </summary>
    Sub EnableDoubleBuffering()

        ' Set the value of the double-buffering style bits to true. 
        Me.SetStyle(ControlStyles.DoubleBuffer Or _
                    ControlStyles.UserPaint Or _
                    ControlStyles.AllPaintingInWmPaint, _
                    True)

        ' SetStyle alone only records the bits, and UpdateStyles applies them to the existing
        ' window handle.
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' The order matters. Component tables are trimmed before the tree reads them, and the
    ''' dtTdYogusma columns exist before any month values are read. The Çizelge table schemas are
    ''' added only here, because adding a column name that already exists throws.
    ''' </summary>
    Private Sub Yogusma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AsmolenliDatalarıSetEt()

        TdTableOlustur()
        dtNoktaTableOlustur()
        TdDegerleriYaz()
        NemDegerleriYaz()
        ListeDoldur()
        Cizelge1RPTTableOlustur()
        Cizelge3RPTTableOlustur()
        Cizelge4RPTTableOlustur()

        ' The result tabs start hidden. tbYogusma_SelectedIndexChanged also sends the user back to
        ' tab 0 until a component is chosen.
        tbYogusma.TabPages(1).Visible = False
        tbYogusma.TabPages(2).Visible = False
        tbYogusma.TabPages(3).Visible = False
        tbYogusma.TabPages(4).Visible = False

        ' Arithmetic binds tighter than &, so the subtraction runs first: with YogusmaTi = 20 the
        ' message reads "18°C".
        RPTMesaji1 = "* İç Yüzey Sıcaklığı " & YogusmaTi - 2 & "°C'nin üzerinde olduğundan iç yüzeyde küf oluşma riski yoktur."
        RPTMesaji2 = "* İç Yüzey Sıcaklığı " & YogusmaTi - 2 & " °C'nin altında olduğundan iç yüzeyde küf oluşma riski vardır.Standarta uygun değildir."


    End Sub

    ''' <summary>
    ''' Works on the six ceiling and floor kinds only; the two wall sets are not touched. Each ASMY
    ''' set marks which component tables to trim, and the matching Y table loses the row right after
    ''' its first "5.1.1" row.
    ''' </summary>
    Sub AsmolenliDatalarıSetEt()

        For x = 0 To dsTavanCatiliKullanilanASMY.Tables.Count - 1
            Try
                ' A table counts only if its first cell is non-empty. A table with no rows throws
                ' here, and the Catch skips it.
                If dsTavanCatiliKullanilanASMY.Tables(x).Rows(0).Item(0) <> "" Then

                    ' The ASMY table's name is a 1-based component number; for example, name "3"
                    ' gives Y table index 2. A name that is not numeric throws and is skipped by
                    ' the Catch.
                    Dim TableId As Integer = CInt(dsTavanCatiliKullanilanASMY.Tables(x).TableName) - 1

                    For y = 0 To dsTavanCatiliKullanilanY.Tables(TableId).Rows.Count - 1
                        If Strings.Left(dsTavanCatiliKullanilanY.Tables(TableId).Rows(y).Item(2), 5) = "5.1.1" Then
                            ' Only the row after the first match is removed, and Exit For stops
                            ' the scan right after the delete. If the match is the last row, y + 1
                            ' is out of range, the exception is swallowed, and nothing is deleted.
                            dsTavanCatiliKullanilanY.Tables(TableId).Rows(y + 1).Delete()
                            Exit For
                        End If
                    Next

                End If

            Catch ex As Exception
            End Try
        Next

        ' Same trim as above, for the unused pitched-roof ceiling components.
        For x = 0 To dsTavanCatiliKullanilmayanASMY.Tables.Count - 1
            Try
                If dsTavanCatiliKullanilmayanASMY.Tables(x).Rows(0).Item(0) <> "" Then

                    Dim TableId As Integer = CInt(dsTavanCatiliKullanilmayanASMY.Tables(x).TableName) - 1

                    For y = 0 To dsTavanCatiliKullanilmayanY.Tables(TableId).Rows.Count - 1
                        If Strings.Left(dsTavanCatiliKullanilmayanY.Tables(TableId).Rows(y).Item(2), 5) = "5.1.1" Then
                            dsTavanCatiliKullanilmayanY.Tables(TableId).Rows(y + 1).Delete()
                            Exit For
                        End If
                    Next

                End If

            Catch ex As Exception
            End Try
        Next

        ' Same trim, for ceilings open to the outside above.
        For x = 0 To dsTavanUzeriAcikASMY.Tables.Count - 1
            Try
                If dsTavanUzeriAcikASMY.Tables(x).Rows(0).Item(0) <> "" Then

                    Dim TableId As Integer = CInt(dsTavanUzeriAcikASMY.Tables(x).TableName) - 1

                    For y = 0 To dsTavanUzeriAcikY.Tables(TableId).Rows.Count - 1
                        If Strings.Left(dsTavanUzeriAcikY.Tables(TableId).Rows(y).Item(2), 5) = "5.1.1" Then
                            dsTavanUzeriAcikY.Tables(TableId).Rows(y + 1).Delete()
                            Exit For
                        End If
                    Next

                End If

            Catch ex As Exception
            End Try
        Next

        ' Same trim, for floors touching the ground.
        For x = 0 To dsTabanTopragaTemasEdenASMY.Tables.Count - 1
            Try
                If dsTabanTopragaTemasEdenASMY.Tables(x).Rows(0).Item(0) <> "" Then

                    Dim TableId As Integer = CInt(dsTabanTopragaTemasEdenASMY.Tables(x).TableName) - 1

                    For y = 0 To dsTabanTopragaTemasEdenY.Tables(TableId).Rows.Count - 1
                        If Strings.Left(dsTabanTopragaTemasEdenY.Tables(TableId).Rows(y).Item(2), 5) = "5.1.1" Then
                            dsTabanTopragaTemasEdenY.Tables(TableId).Rows(y + 1).Delete()
                            Exit For
                        End If
                    Next

                End If

            Catch ex As Exception
            End Try
        Next

        ' Same trim, for floors next to an unheated inside space.
        For x = 0 To dsTabanIsititilmayanIcOrtamaBitisikASMY.Tables.Count - 1
            Try
                If dsTabanIsititilmayanIcOrtamaBitisikASMY.Tables(x).Rows(0).Item(0) <> "" Then

                    Dim TableId As Integer = CInt(dsTabanIsititilmayanIcOrtamaBitisikASMY.Tables(x).TableName) - 1

                    For y = 0 To dsTabanIsititilmayanIcOrtamaBitisikY.Tables(TableId).Rows.Count - 1
                        If Strings.Left(dsTabanIsititilmayanIcOrtamaBitisikY.Tables(TableId).Rows(y).Item(2), 5) = "5.1.1" Then
                            dsTabanIsititilmayanIcOrtamaBitisikY.Tables(TableId).Rows(y + 1).Delete()
                            Exit For
                        End If
                    Next

                End If

            Catch ex As Exception
            End Try
        Next

        ' Same trim, for floors above an open passage.
        For x = 0 To dsTabanAcikGecitUzeriASMY.Tables.Count - 1
            Try
                If dsTabanAcikGecitUzeriASMY.Tables(x).Rows(0).Item(0) <> "" Then

                    Dim TableId As Integer = CInt(dsTabanAcikGecitUzeriASMY.Tables(x).TableName) - 1

                    For y = 0 To dsTabanAcikGecitUzeriY.Tables(TableId).Rows.Count - 1
                        If Strings.Left(dsTabanAcikGecitUzeriY.Tables(TableId).Rows(y).Item(2), 5) = "5.1.1" Then
                            dsTabanAcikGecitUzeriY.Tables(TableId).Rows(y + 1).Delete()
                            Exit For
                        End If
                    Next

                End If

            Catch ex As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Adds the nine text columns of the Çizelge 1 layer report, which RaporlariBas hands to the
    ''' report as a copy.
    ''' </summary>
    Sub Cizelge1RPTTableOlustur()

        dtCizelge1RPT.Columns.Add("No", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("Malzeme", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("D", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("U", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("SD", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("SDT", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("Lamda", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("R", Type.GetType("System.String"))
        dtCizelge1RPT.Columns.Add("RT", Type.GetType("System.String"))

    End Sub

    ''' <summary>
    ''' Rebuilds the tree from scratch. Each Getir method fills only its own root, so their call
    ''' order does not change the result. Any exception stops the remaining kinds without a message.
    ''' </summary>
    Sub ListeDoldur()

        Try
            ListeSil()

            DuvarBileseniGetir()
            DuvarTopragaTemasEdenBileseniGetir()
            TavanUzeriAcikBileseniGetir()
            TavanCatiliKullanilanBileseniGetir()
            TavanCatiliKullanilmayanBileseniGetir()

            TabanTopragaTemasEdenGetir()
            TabanIsititilmayanIcOrtamaBitisikGetir()
            TabanAcikGecitUzeriGetir()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Adds one child under root 0 for each wall table that has rows, and makes sure the component
    ''' has a Sonuc table. Empty tables get no node. The same pattern repeats for roots 1 to 7.
    ''' </summary>
    Sub DuvarBileseniGetir()
        If dsDuvarDisHavayaAcikY.Tables.Count > 0 Then
            For x = 0 To dsDuvarDisHavayaAcikY.Tables.Count - 1
                If dsDuvarDisHavayaAcikY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(0).Nodes.Add(dsDuvarDisHavayaAcikY.Tables(x).TableName)
                    ' Nodes.Add appends, so the new node is the last child, and ImageIndex 1 gives
                    ' it the component icon.
                    trvYapiBilesenleri.Nodes(0).Nodes(trvYapiBilesenleri.Nodes(0).Nodes.Count - 1).ImageIndex = 1

                    ' The root index passed here picks the Sonuc set. It must equal this method's
                    ' tree root so btnTamam_Click finds the table again.
                    SonucIcinTabloOlustur(0, dsDuvarDisHavayaAcikY.Tables(x).TableName)
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Root 1: walls touching the ground.
    ''' </summary>
    Sub DuvarTopragaTemasEdenBileseniGetir()
        If dsDuvarTopragaTemasEdenY.Tables.Count > 0 Then
            For x = 0 To dsDuvarTopragaTemasEdenY.Tables.Count - 1
                If dsDuvarTopragaTemasEdenY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(1).Nodes.Add(dsDuvarTopragaTemasEdenY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(1).Nodes(trvYapiBilesenleri.Nodes(1).Nodes.Count - 1).ImageIndex = 1

                    SonucIcinTabloOlustur(1, dsDuvarTopragaTemasEdenY.Tables(x).TableName)
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Root 2: ceilings open above.
    ''' </summary>
    Sub TavanUzeriAcikBileseniGetir()
        If dsTavanUzeriAcikY.Tables.Count > 0 Then
            For x = 0 To dsTavanUzeriAcikY.Tables.Count - 1
                If dsTavanUzeriAcikY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(2).Nodes.Add(dsTavanUzeriAcikY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(2).Nodes(trvYapiBilesenleri.Nodes(2).Nodes.Count - 1).ImageIndex = 1

                    SonucIcinTabloOlustur(2, dsTavanUzeriAcikY.Tables(x).TableName)
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Root 3: used pitched-roof ceilings, after AsmolenliDatalarıSetEt has trimmed them.
    ''' </summary>
    Sub TavanCatiliKullanilanBileseniGetir()
        If dsTavanCatiliKullanilanY.Tables.Count > 0 Then
            For x = 0 To dsTavanCatiliKullanilanY.Tables.Count - 1
                If dsTavanCatiliKullanilanY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(3).Nodes.Add(dsTavanCatiliKullanilanY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(3).Nodes(trvYapiBilesenleri.Nodes(3).Nodes.Count - 1).ImageIndex = 1
                    SonucIcinTabloOlustur(3, dsTavanCatiliKullanilanY.Tables(x).TableName)
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Root 4: unused pitched-roof ceilings.
    ''' </summary>
    Sub TavanCatiliKullanilmayanBileseniGetir()
        If dsTavanCatiliKullanilmayanY.Tables.Count > 0 Then

            For x = 0 To dsTavanCatiliKullanilmayanY.Tables.Count - 1
                If dsTavanCatiliKullanilmayanY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(4).Nodes.Add(dsTavanCatiliKullanilmayanY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(4).Nodes(trvYapiBilesenleri.Nodes(4).Nodes.Count - 1).ImageIndex = 1

                    SonucIcinTabloOlustur(4, dsTavanCatiliKullanilmayanY.Tables(x).TableName)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Root 5: floors touching the ground.
    ''' </summary>
    Sub TabanTopragaTemasEdenGetir()
        If dsTabanTopragaTemasEdenY.Tables.Count > 0 Then
            For x = 0 To dsTabanTopragaTemasEdenY.Tables.Count - 1
                If dsTabanTopragaTemasEdenY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(5).Nodes.Add(dsTabanTopragaTemasEdenY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(5).Nodes(trvYapiBilesenleri.Nodes(5).Nodes.Count - 1).ImageIndex = 1

                    SonucIcinTabloOlustur(5, dsTabanTopragaTemasEdenY.Tables(x).TableName)
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Root 6: floors next to an unheated inside space.
    ''' </summary>
    Sub TabanIsititilmayanIcOrtamaBitisikGetir()
        If dsTabanIsititilmayanIcOrtamaBitisikY.Tables.Count > 0 Then
            For x = 0 To dsTabanIsititilmayanIcOrtamaBitisikY.Tables.Count - 1
                If dsTabanIsititilmayanIcOrtamaBitisikY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(6).Nodes.Add(dsTabanIsititilmayanIcOrtamaBitisikY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(6).Nodes(trvYapiBilesenleri.Nodes(6).Nodes.Count - 1).ImageIndex = 1

                    SonucIcinTabloOlustur(6, dsTabanIsititilmayanIcOrtamaBitisikY.Tables(x).TableName)
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Root 7: floors above an open passage.
    ''' </summary>
    Sub TabanAcikGecitUzeriGetir()
        If dsTabanAcikGecitUzeriY.Tables.Count > 0 Then
            For x = 0 To dsTabanAcikGecitUzeriY.Tables.Count - 1
                If dsTabanAcikGecitUzeriY.Tables(x).Rows.Count > 0 Then
                    trvYapiBilesenleri.Nodes(7).Nodes.Add(dsTabanAcikGecitUzeriY.Tables(x).TableName)
                    trvYapiBilesenleri.Nodes(7).Nodes(trvYapiBilesenleri.Nodes(7).Nodes.Count - 1).ImageIndex = 1

                    SonucIcinTabloOlustur(7, dsTabanAcikGecitUzeriY.Tables(x).TableName)
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Only the children are cleared; the eight kind roots stay, so the tree must have at least
    ''' eight roots.
    ''' </summary>
    Sub ListeSil()
        trvYapiBilesenleri.Nodes(0).Nodes.Clear()
        trvYapiBilesenleri.Nodes(1).Nodes.Clear()
        trvYapiBilesenleri.Nodes(2).Nodes.Clear()
        trvYapiBilesenleri.Nodes(3).Nodes.Clear()
        trvYapiBilesenleri.Nodes(4).Nodes.Clear()
        trvYapiBilesenleri.Nodes(5).Nodes.Clear()
        trvYapiBilesenleri.Nodes(6).Nodes.Clear()
        trvYapiBilesenleri.Nodes(7).Nodes.Clear()
    End Sub

    ''' <summary>
    ''' YogusmaDegerleri must hold at least four "|"-separated parts; "a|b|c|d" fills the four
    ''' labels in that order, and fewer parts throw.
    ''' </summary>
    Sub YogusmaDegerleriniAl()
        YogusmaArr = Split(YogusmaDegerleri, "|")

        lblTYic.Text = YogusmaArr(0)
        lblNemYic.Text = YogusmaArr(1)
        lblDSBYic.Text = YogusmaArr(2)
        lblSBKBYic.Text = YogusmaArr(3)
    End Sub


    ''' <summary>
    ''' Fires both when the form is shown and when it is hidden. Position, the four inside values
    ''' and the region's Td row are reloaded each time, while the humidity labels are not reloaded
    ''' here.
    ''' </summary>
    Private Sub Yogusma_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        SetFormPosition(Me)
        YogusmaDegerleriniAl()
        TdDegerleriYaz()

    End Sub

    Sub TdDegerleriYaz()


        ' The district ID is converted to its region before the lookup. NemDegerleriYaz passes IlceID
        ' as it is.
        Dim BolgeId As Integer = BolgeGetir(IlceID)

        ' Clears the old table object, then the field is replaced by the lookup result, so the
        ' columns from TdTableOlustur do not carry over.
        dtTdYogusma.Rows.Clear()
        dtTdYogusma = YogusmaTdGetir(BolgeId)
        ' Region 3, for example, is shown as "(3. Bölge)".
        lblBolgeNe.Text = "(" & CStr(BolgeId) & ". Bölge)"


        ' Each month goes to both its label and TdArr, and TdArr must hold at least twelve items.
        ' With several rows the last row wins. With none, the labels and TdArr keep their earlier
        ' values.
        For Each dr As DataRow In dtTdYogusma.Rows
            lbl1.Text = dr.Item("Ocak")
            lbl2.Text = dr.Item("Subat")
            lbl3.Text = dr.Item("Mart")
            lbl4.Text = dr.Item("Nisan")
            lbl5.Text = dr.Item("Mayis")
            lbl6.Text = dr.Item("Haziran")
            lbl7.Text = dr.Item("Temmuz")
            lbl8.Text = dr.Item("Agustos")
            lbl9.Text = dr.Item("Eylul")
            lbl10.Text = dr.Item("Ekim")
            lbl11.Text = dr.Item("Kasim")
            lbl12.Text = dr.Item("Aralik")

            TdArr(0) = dr.Item("Ocak")
            TdArr(1) = dr.Item("Subat")
            TdArr(2) = dr.Item("Mart")
            TdArr(3) = dr.Item("Nisan")
            TdArr(4) = dr.Item("Mayis")
            TdArr(5) = dr.Item("Haziran")
            TdArr(6) = dr.Item("Temmuz")
            TdArr(7) = dr.Item("Agustos")
            TdArr(8) = dr.Item("Eylul")
            TdArr(9) = dr.Item("Ekim")
            TdArr(10) = dr.Item("Kasim")
            TdArr(11) = dr.Item("Aralik")

        Next

    End Sub

    ''' <summary>
    ''' Uses the same dtTdYogusma field as TdDegerleriYaz, so after this runs the field holds
    ''' humidity rows, not Td rows. Later Td reads come from TdArr or the labels.
    ''' </summary>
    Sub NemDegerleriYaz()

        dtTdYogusma.Rows.Clear()

        Try
            dtTdYogusma = AylikNemOraniGetir(IlceID)
            For Each dr As DataRow In dtTdYogusma.Rows
                ' Stored percentages become fractions: 75 is shown as 0.75. These label texts are
                ' copied into the NemOrani column of Çizelge 4 by RaporlariBas.
                lblNem1.Text = dr.Item("Ocak") / 100
                lblNem2.Text = dr.Item("Subat") / 100
                lblNem3.Text = dr.Item("Mart") / 100
                lblNem4.Text = dr.Item("Nisan") / 100
                lblNem5.Text = dr.Item("Mayis") / 100
                lblNem6.Text = dr.Item("Haziran") / 100
                lblNem7.Text = dr.Item("Temmuz") / 100
                lblNem8.Text = dr.Item("Agustos") / 100
                lblNem9.Text = dr.Item("Eylul") / 100
                lblNem10.Text = dr.Item("Ekim") / 100
                lblNem11.Text = dr.Item("Kasim") / 100
                lblNem12.Text = dr.Item("Aralik") / 100
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Column names must match the month keys that TdDegerleriYaz and NemDegerleriYaz read. BolgeId
    ''' is the only integer column and the twelve months are doubles.
    ''' </summary>
    Sub TdTableOlustur()

        dtTdYogusma.Columns.Add("BolgeId", Type.GetType("System.Int32"))
        dtTdYogusma.Columns.Add("Ocak", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Subat", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Mart", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Nisan", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Mayis", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Haziran", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Temmuz", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Agustos", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Eylul", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Ekim", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Kasim", Type.GetType("System.Double"))
        dtTdYogusma.Columns.Add("Aralik", Type.GetType("System.Double"))


    End Sub

    ''' <summary>
    ''' Both viewers share one empty report object and are refreshed so the blank sheet is drawn at
    ''' once.
    ''' </summary>
    Sub BosRaporlar()
        Dim rptBos As New rptBosCizelge

        CryRptCizelge1.ReportSource = rptBos
        CryRptCizelge3.ReportSource = rptBos

        CryRptCizelge1.RefreshReport()

        CryRptCizelge3.RefreshReport()

    End Sub

    ' Each component gets one table, named after it, in the Sonuc set of its kind (the tree's root
    ' order). Its one UserValue row holds the user's material limits, "kod|sınır" for each point.
    Public Sub SonucIcinTabloOlustur(ByVal Kok As Integer, ByVal Ad As String)
        ' The Contains check keeps a stored user value when the tree is rebuilt. The default
        ' "0|0|0|0" is two "0|0" pairs, one for each condensation point.
        If Not SonucSetiGetir(Kok).Tables.Contains(Ad) Then
            Dim dt As New DataTable(Ad)
            dt.Columns.Add("UserValue", Type.GetType("System.String"))
            dt.Rows.Add(New Object() {"0|0|0|0"})
            SonucSetiGetir(Kok).Tables.Add(dt)
        End If
    End Sub

    ''' <summary>
    ''' The array is built on each call in tree-root order, so Kok 0 to 7 picks a kind and any other
    ''' value throws.
    ''' </summary>
    Private Function SonucSetiGetir(ByVal Kok As Integer) As DataSet
        Dim dsSonuc() As DataSet = {dsDuvarDisHavayaAcikSonuc, dsDuvarTopragaTemasEdenSonuc, dsTavanUzeriAcikSonuc, dsTavanCatiliKullanilanSonuc, _
                                    dsTavanCatiliKullanilmayanSonuc, dsTabanTopragaTemasEdenSonuc, dsTabanIsititilmayanIcOrtamaBitisikSonuc, dsTabanAcikGecitUzeriSonuc}
        Return dsSonuc(Kok)
    End Function

    ' Çizelge 1 (the layers) and the monthly results (Çizelge 4) of the chosen component.
    Public Sub RaporlariBas()
        Dim rptCizelge1 As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' A copy is passed, so later changes to dtCizelge1RPT do not reach this report. Çizelge 3
        ' is only refreshed with its current source.
        rptCizelge1.SetDataSource(dtCizelge1RPT.Copy)
        CryRptCizelge1.ReportSource = rptCizelge1
        CryRptCizelge1.RefreshReport()
        CryRptCizelge3.RefreshReport()

        ' Month i reads its Td and humidity from the i-th label, so both arrays must stay in
        ' January-to-December order.
        Dim lblT() As Label = {lbl1, lbl2, lbl3, lbl4, lbl5, lbl6, lbl7, lbl8, lbl9, lbl10, lbl11, lbl12}
        Dim lblNem() As Label = {lblNem1, lblNem2, lblNem3, lblNem4, lblNem5, lblNem6, lblNem7, lblNem8, lblNem9, lblNem10, lblNem11, lblNem12}
        Dim KumMiktar As Double = 0
        dtCizelge4RPT.Rows.Clear()
        For i As Integer = 0 To 11
            ' Without condensation the masses of the component chosen before are not shown.
            If Not YogusmaVarMi Then YogusanSuKutlesi(i, 0) = 0 : YogusanSuKutlesi(i, 1) = 0
            ' Running total of the first mass: monthly values 0.1 and 0.2 give cumulative values
            ' 0.1 and 0.3.
            KumMiktar = KumMiktar + YogusanSuKutlesi(i, 0)
            ' btnTamam_Click reads these rows back by the column names AyAdi, Td, NemOrani and
            ' Miktar, so the value order here must fit those columns.
            dtCizelge4RPT.Rows.Add(New Object() {AylikSuKutlesiParametreleri(i, 1), AyAdiGetirTR(i), lblT(i).Text, lblNem(i).Text, YogusanSuKutlesi(i, 0), KumMiktar})
        Next
    End Sub

    Private Sub tbYogusma_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbYogusma.SelectedIndexChanged
        ' The other tabs show the chosen component; with none chosen yet, back to the first tab.
        If trvYapiBilesenleri.SelectedNode Is Nothing OrElse trvYapiBilesenleri.SelectedNode.Parent Is Nothing Then
            tbYogusma.SelectedIndex = 0
        End If
    End Sub

    ' The user's limits for the condensation sheet, kept in the component's Sonuc table, then the
    ' sheet of one point or of two.
    Private Sub btnTamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTamam.Click
        ' KokIndeks must be the root of the selected node, because the table is looked up by the
        ' node's text only within that kind's Sonuc set.
        Dim Sonuc As DataRow = SonucSetiGetir(KokIndeks).Tables(trvYapiBilesenleri.SelectedNode.Text).Rows(0)
        ' The stored value is offered as the default. InputBox returns an empty string on Cancel
        ' or on a cleared box, so the stored value is left unchanged.
        Dim Deger As String = InputBox("Her yoğuşma noktası için kod|sınır (kg/m²)" & vbCrLf & "1: işlenmiş ahşap % 5, 2: işlenmiş ahşap % 3" & vbCrLf & _
                                       "3: 0,5 kg/m², 4: 1 kg/m², 0: yok", "Kullanıcı Bilgi Girişi", Sonuc(0))
        If Deger = "" Then Exit Sub
        ' The new text is stored before anything else runs and is not checked for format.
        Sonuc(0) = Deger

        ' Twelve months by five columns: month name, Td, humidity, first mass and second mass.
        ' dtCizelge4RPT must already hold the twelve rows from RaporlariBas.
        Dim SonucDizisi(11, 4) As String
        For i As Integer = 0 To 11
            SonucDizisi(i, 0) = dtCizelge4RPT.Rows(i)("AyAdi")
            SonucDizisi(i, 1) = dtCizelge4RPT.Rows(i)("Td")
            SonucDizisi(i, 2) = dtCizelge4RPT.Rows(i)("NemOrani")
            SonucDizisi(i, 3) = dtCizelge4RPT.Rows(i)("Miktar")
            SonucDizisi(i, 4) = YogusanSuKutlesi(i, 1)
        Next
        ' True opens the one-point sheet with the whole text. Otherwise the two-point sheet gets
        ' the first point's text and the remainder as the second point.
        If TekNoktaMiCiftNoktaMi Then
            Dim frmSonuc As New SonucCizelgesiTek
            frmSonuc.p_YogusmaSuKutlesi = SonucDizisi
            frmSonuc.p_TicValue = TiKontrol
            frmSonuc.p_UserData = Deger
            frmSonuc.ShowDialog(Me)
        Else
            Dim frmSonuc As New SonucCizelgesiCift
            frmSonuc.p_YogusmaSuKutlesi = SonucDizisi
            frmSonuc.p_TicValue = TiKontrol
            frmSonuc.p_UserData1 = Deger
            ' The second point's "kod|sınır" follows the first one's.
            frmSonuc.p_UserData2 = Split(Deger & "||", "|", 3)(2)
            frmSonuc.ShowDialog(Me)
        End If
    End Sub

End Class
