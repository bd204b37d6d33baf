' Builds the Malzeme form's visual state from the layer tables and the regional U limits.
' FormDuzenle reads the computed U of the current table (picked by lblCount) through UTableSorgula
' and compares it with the region's default limit. It then picks a picture and caption for the
' building part in YapiKismi, and HavaliAlanKontrolu may swap that picture for a ventilated
' variant. BolgeUDegerleriniDoldur fills a four-row label grid of regional limits, which
' RenkDuzenle highlights. The remaining handlers select, delete, copy and cut rows in
' dgYapiGirdileri, and deletion renumbers the "No" column.
Imports IK_TNM.TanimFonksiyonlari

Partial Public Class Malzeme
    Inherits System.Windows.Forms.Form

#Region "Değişken Tanımlama"
#End Region

    ''' <summary>
    ''' Highlights one row of the 4x5 regional U-value label grid: the row whose number equals
    ''' BolgeID gets Coral and the other three get SeaShell. A BolgeID outside 1–4 matches no Case,
    ''' so every label keeps its current colour.
    ''' </summary>
    Private Sub RenkDuzenle(ByVal BolgeID As Integer)
        Dim RenkTip1, RenkTip2 As System.Drawing.Color

        ' Both colours are resolved by their known colour names, so each call builds them again.
        RenkTip1 = System.Drawing.Color.FromName("Coral")
        RenkTip2 = System.Drawing.Color.FromName("SeaShell")

        Select Case BolgeID
            Case 1
                lblU10.BackColor = RenkTip1
                lblU11.BackColor = RenkTip1
                lblU12.BackColor = RenkTip1
                lblU13.BackColor = RenkTip1
                lblU14.BackColor = RenkTip1
                lblU20.BackColor = RenkTip2
                lblU21.BackColor = RenkTip2
                lblU22.BackColor = RenkTip2
                lblU23.BackColor = RenkTip2
                lblU24.BackColor = RenkTip2
                lblU30.BackColor = RenkTip2
                lblU31.BackColor = RenkTip2
                lblU32.BackColor = RenkTip2
                lblU33.BackColor = RenkTip2
                lblU34.BackColor = RenkTip2
                lblU40.BackColor = RenkTip2
                lblU41.BackColor = RenkTip2
                lblU42.BackColor = RenkTip2
                lblU43.BackColor = RenkTip2
                lblU44.BackColor = RenkTip2
            Case 2
                lblU10.BackColor = RenkTip2
                lblU11.BackColor = RenkTip2
                lblU12.BackColor = RenkTip2
                lblU13.BackColor = RenkTip2
                lblU14.BackColor = RenkTip2
                lblU20.BackColor = RenkTip1
                lblU21.BackColor = RenkTip1
                lblU22.BackColor = RenkTip1
                lblU23.BackColor = RenkTip1
                lblU24.BackColor = RenkTip1
                lblU30.BackColor = RenkTip2
                lblU31.BackColor = RenkTip2
                lblU32.BackColor = RenkTip2
                lblU33.BackColor = RenkTip2
                lblU34.BackColor = RenkTip2
                lblU40.BackColor = RenkTip2
                lblU41.BackColor = RenkTip2
                lblU42.BackColor = RenkTip2
                lblU43.BackColor = RenkTip2
                lblU44.BackColor = RenkTip2
            Case 3
                lblU10.BackColor = RenkTip2
                lblU11.BackColor = RenkTip2
                lblU12.BackColor = RenkTip2
                lblU13.BackColor = RenkTip2
                lblU14.BackColor = RenkTip2
                lblU20.BackColor = RenkTip2
                lblU21.BackColor = RenkTip2
                lblU22.BackColor = RenkTip2
                lblU23.BackColor = RenkTip2
                lblU24.BackColor = RenkTip2
                lblU30.BackColor = RenkTip1
                lblU31.BackColor = RenkTip1
                lblU32.BackColor = RenkTip1
                lblU33.BackColor = RenkTip1
                lblU34.BackColor = RenkTip1
                lblU40.BackColor = RenkTip2
                lblU41.BackColor = RenkTip2
                lblU42.BackColor = RenkTip2
                lblU43.BackColor = RenkTip2
                lblU44.BackColor = RenkTip2
            Case 4
                lblU10.BackColor = RenkTip2
                lblU11.BackColor = RenkTip2
                lblU12.BackColor = RenkTip2
                lblU13.BackColor = RenkTip2
                lblU14.BackColor = RenkTip2
                lblU20.BackColor = RenkTip2
                lblU21.BackColor = RenkTip2
                lblU22.BackColor = RenkTip2
                lblU23.BackColor = RenkTip2
                lblU24.BackColor = RenkTip2
                lblU30.BackColor = RenkTip2
                lblU31.BackColor = RenkTip2
                lblU32.BackColor = RenkTip2
                lblU33.BackColor = RenkTip2
                lblU34.BackColor = RenkTip2
                lblU40.BackColor = RenkTip1
                lblU41.BackColor = RenkTip1
                lblU42.BackColor = RenkTip1
                lblU43.BackColor = RenkTip1
                lblU44.BackColor = RenkTip1
        End Select

    End Sub
    ''' <summary>
    ''' Returns the U value computed for the current layer table as text. The table index is
    ''' lblCount minus one, and the value comes from row 0 of column "HesaplananU". For example,
    ''' lblCount "2" reads ds.Tables(1).
    ''' </summary>
    Public Function UTableSorgula(ByVal ds As DataSet) As String
        ' This sentinel is returned when the table has no rows and also when anything throws. That
        ' covers non-numeric lblCount text, an index past the last table and a missing column.
        ' Callers tell a real value from it with IsNumeric.
        Dim ReturnVal As String = "UHesaplanmamis"
        Try
            If ds.Tables(CType(lblCount.Text, Integer) - 1).Rows.Count > 0 Then

                ReturnVal = ds.Tables(CType(lblCount.Text, Integer) - 1).Rows(0)("HesaplananU").ToString
            End If
            Return ReturnVal
        Catch ex As Exception
            Return ReturnVal
        End Try
    End Function
    ''' <summary>
    ''' Returns False, after warning the user, when the form is not for a floor and at least one
    ''' table exists but none is judged case 2 by HangiDurumGecerli. Otherwise it returns True.
    ''' </summary>
    Public Function DigerTablolardaDonatiliVarMi() As Boolean
        '' Diğer tablolarda aynı türde yapı kısmı olup olmadığı incelenir.
        '' Ana tabloda yapıkısmı duvar ya da tavan ise diğer tablolarda,
        ''aynı tip renkliland. yapı kısmı için kolon kiriş bölümü girilmemişse hata verir.
        Dim HangiYapiKismi As Integer
        Dim DonatiID As Integer = CInt(CDbl(lblCount.Text) - 1)
        Dim AyniDonatili As Integer = 1
        Dim i As Integer

        ' Floor input (Taban) skips the whole check and always passes.
        If GirdiTipi <> YapiGirdileri.Taban Then
            ' The scan stops at the first table for which HangiDurumGecerli returns 2, because one
            ' such table is enough.
            For i = 0 To dsVeri.Tables.Count - 1
                HangiYapiKismi = HangiDurumGecerli(dsVeri.Tables(i))
                If HangiYapiKismi = 2 Then
                    AyniDonatili = 2
                    Exit For

                End If
            Next

            ' Zero tables leaves AyniDonatili at 1 but still passes, because of the Count > 0
            ' test.
            If AyniDonatili = 1 And dsVeri.Tables.Count > 0 Then
                MessageBox.Show("Lütfen Kolon-Kiriş yapısı girmeyi unutmayınız!", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Sets the picture and caption of grpDuvar for the current YapiKismi. Each branch compares the
    ''' region's default limit (Ud for walls, UTavan for ceilings, UTaban for floors) with the
    ''' computed U. Odd image indices are used when the limit is greater than U, and the even index
    ''' just below is used otherwise or when U is not numeric.
    ''' </summary>
    Public Sub FormDuzenle()
        Dim U As String
        Dim Zemin As Boolean = False
        Dim Uduvar As Double
        Dim DonatiIs, IslemID As Integer
        Try
            ' U is the string from UTableSorgula. It can be the non-numeric sentinel, which is why
            ' every comparison below is guarded by IsNumeric.
            U = UTableSorgula(dsVeriAU)
            Select Case Me.YapiKismi

                Case GirdiKisimlari.DuvarDisHavayaAcik
                    Uduvar = 0
                    ' The default wall limit for the region of the district in IlceID. It is
                    ' compared below with U, which VB converts from String to Double. For example,
                    ' Ud 0.6 and U "0.45" give 0.6 > 0.45, so image 1 is chosen and Zemin becomes
                    ' True.
                    Uduvar = VarsayilanUDegeriGetir(BolgeGetir(IlceID), "Ud")
                    grpDuvar.Text = "Duvar (Dış Havaya Açık)"
                    Try

                        ' The state of the current layer table picks the image family. With a
                        ' single table, states 1 and 2 map to IslemID 1 and 2. With more than one
                        ' table, state 2 maps to IslemID 3 instead. Any other state leaves IslemID
                        ' at 0, so no image is set.
                        DonatiIs = HangiDurumGecerli(dsVeri.Tables(CType(lblCount.Text, Integer) - 1))
                        If dsVeri.Tables.Count = 1 Then 'İlk donatili olduğunu gösterir.
                            If DonatiIs = 1 Then
                                IslemID = 1 'Tek donatili
                            ElseIf DonatiIs = 2 Then
                                IslemID = 2 'çift donatili
                            End If
                        ElseIf dsVeri.Tables.Count > 1 Then
                            If DonatiIs = 1 Then  'Kolon
                                IslemID = 1
                            End If
                            If DonatiIs = 2 Then  'Kiriş
                                IslemID = 3
                            End If
                        End If
                    Catch ex As Exception
                        ' If the table lookup fails, for example because lblCount points past the
                        ' last table, the plain single-layer picture family is used.
                        IslemID = 1
                    End Try
                    ' Image pairs by IslemID: 1 uses 0/1, 2 uses 4/5 and 3 uses 2/3. The higher
                    ' index of each pair marks a U below the limit.
                    Select Case IslemID
                        Case 1 'tek donatili
                            If IsNumeric(U) Then
                                If Uduvar > U Then
                                    imgDuvar.Image = imgList.Images.Item(1)
                                    Zemin = True
                                Else
                                    imgDuvar.Image = imgList.Images.Item(0)
                                    Zemin = False
                                End If
                            Else
                                imgDuvar.Image = imgList.Images.Item(0)
                            End If
                        Case 2
                            If IsNumeric(U) Then
                                If Uduvar > U Then
                                    imgDuvar.Image = imgList.Images.Item(5)
                                    Zemin = True
                                Else
                                    imgDuvar.Image = imgList.Images.Item(4)
                                    Zemin = False

                                End If
                            Else
                                imgDuvar.Image = imgList.Images.Item(4)
                            End If
                        Case 3
                            If IsNumeric(U) Then
                                If Uduvar > U Then
                                    imgDuvar.Image = imgList.Images.Item(3)
                                    Zemin = True
                                Else
                                    imgDuvar.Image = imgList.Images.Item(2)
                                    Zemin = False
                                End If
                            Else
                                imgDuvar.Image = imgList.Images.Item(2)
                                Zemin = False
                            End If
                        Case 4
                            imgDuvar.Image = imgList.Images.Item(0)
                            Zemin = False
                    End Select

                ' This branch and the other unheated or ground-contact branches never set Zemin,
                ' so the ventilation step receives False from them.
                Case GirdiKisimlari.DuvarIsitilmayanIcOrtamaBitisik
                    If IsNumeric(U) Then
                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "Ud") > U Then
                            imgDuvar.Image = imgList.Images.Item(7)

                        Else
                            imgDuvar.Image = imgList.Images.Item(6)
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(6)
                    End If
                    grpDuvar.Text = "Duvar (Istıtılmayan İç Ortama Bitişik)"
                Case GirdiKisimlari.DuvarTopragaTemasEden
                    If IsNumeric(U) Then
                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "Ud") > U Then
                            imgDuvar.Image = imgList.Images.Item(9)

                        Else
                            imgDuvar.Image = imgList.Images.Item(8)
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(8)
                    End If

                    grpDuvar.Text = "Duvar (Toprağa Temas Eden)"
                ' Ceiling branches compare against the region's UTavan limit instead of Ud.
                Case GirdiKisimlari.TavanUzeriAcik 'Teras
                    If IsNumeric(U) Then

                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "UTavan") > U Then
                            imgDuvar.Image = imgList.Images.Item(11)
                            Zemin = True
                        Else
                            imgDuvar.Image = imgList.Images.Item(10)


                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(10)
                    End If


                    grpDuvar.Text = "Tavan (Teras Çatı)"
                Case GirdiKisimlari.TavanCatiliKullanilan 'Kırma Çatı
                    If IsNumeric(U) Then
                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "UTavan") > U Then
                            imgDuvar.Image = imgList.Images.Item(13)
                            Zemin = True
                        Else
                            imgDuvar.Image = imgList.Images.Item(12)
                            Zemin = False
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(12)
                    End If
                    grpDuvar.Text = "Tavan (Kırma Çatı-Kullanılan)"
                Case GirdiKisimlari.TavanCatiliKullanilmayan
                    If IsNumeric(U) Then

                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "UTavan") > U Then
                            imgDuvar.Image = imgList.Images.Item(15)
                            Zemin = True
                        Else
                            imgDuvar.Image = imgList.Images.Item(14)
                            Zemin = False
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(14)
                        Zemin = False
                    End If
                    grpDuvar.Text = "Tavan (Kırma Çatı-Kullanılmayan)"
                ' Floor branches compare against UTaban. Only the first floor branch updates
                ' Zemin.
                Case GirdiKisimlari.TabanDisHavayaAcik
                    If IsNumeric(U) Then
                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "UTaban") > U Then
                            imgDuvar.Image = imgList.Images.Item(17)
                            Zemin = True
                        Else
                            imgDuvar.Image = imgList.Images.Item(16)
                            Zemin = False
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(16)
                        Zemin = False
                    End If

                    grpDuvar.Text = "Taban (Toprağa Temas Eden)"
                Case GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik
                    If IsNumeric(U) Then
                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "UTaban") > U Then
                            imgDuvar.Image = imgList.Images.Item(19)

                        Else
                            imgDuvar.Image = imgList.Images.Item(18)
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(18)
                    End If
                    grpDuvar.Text = "Taban (Istıtılmayan İç Ortama Bitişik)"
                Case GirdiKisimlari.TabanAcikGecitUzeri
                    If IsNumeric(U) Then
                        If VarsayilanUDegeriGetir(BolgeGetir(IlceID), "UTaban") > U Then
                            imgDuvar.Image = imgList.Images.Item(21)

                        Else
                            imgDuvar.Image = imgList.Images.Item(20)
                        End If
                    Else
                        imgDuvar.Image = imgList.Images.Item(20)
                    End If
                    grpDuvar.Text = "Taban (Açık Geçit Üzeri)"
            End Select

            ' Zemin tells the ventilation step whether to use the below-limit variant of the
            ' ventilated picture. The call is skipped when anything above throws.
            HavaliAlanKontrolu(Zemin)
        Catch ex As Exception
            ' Any failure while choosing pictures, including an out-of-range image index, ends up
            ' here with an informational message and no ventilation update.
            MessageBox.Show("HATA :Resimler oluşturulurken hata oluştu. ", "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the ventilation checkbox from saved data and, for the wall or roof types that allow
    ''' ventilation, replaces the picture with a ventilated one. Renk chooses the odd (below-limit)
    ''' index of each pair, from 22/23 through 28/29.
    ''' </summary>
    Public Sub HavaliAlanKontrolu(ByVal Renk As Boolean)
        ' The checkbox is reloaded only when the current dsVeriAU table has a saved row. Otherwise
        ' it keeps whatever state it already had. An index error here is not caught locally, so
        ' when called from FormDuzenle it reaches that method's handler.
        If dsVeriAU.Tables(CInt(CDbl(lblCount.Text) - 1)).Rows.Count > 0 Then 'Edit edilebildiği anlamına gelir.
            Try
                ' A stored value of 1 in column "Image" means ventilation was chosen. A missing
                ' column or a value that can't be compared falls to the Catch and clears the
                ' checkbox.
                If 1 = dsVeriAU.Tables(CInt(CDbl(lblCount.Text) - 1)).Rows(0)("Image") Then 'Havalandırma seçili gelsin
                    chkHavalandirma.Checked = True
                Else
                    chkHavalandirma.Checked = False
                End If
            Catch ex As Exception
                chkHavalandirma.Checked = False
            End Try
        End If
        ' Only outside-air walls and the three roof types enable the checkbox. Every other part
        ' disables it but leaves its checked state and the image as they are.
        Select Case YapiKismi
            Case GirdiKisimlari.DuvarDisHavayaAcik
                chkHavalandirma.Enabled = True
                chkHavalandirma.Text = HavalandirmaDuvar
                ' The picture is replaced only when ventilation is checked. Otherwise the image
                ' chosen by FormDuzenle stays.
                If chkHavalandirma.Checked = True Then
                    If Renk Then

                        imgDuvar.Image = imgList.Images.Item(23)
                    Else

                        imgDuvar.Image = imgList.Images.Item(22)

                    End If

                End If
            Case GirdiKisimlari.TavanCatiliKullanilan
                chkHavalandirma.Enabled = True
                chkHavalandirma.Text = HavalandirmaTavan
                If chkHavalandirma.Checked Then
                    If Renk Then

                        imgDuvar.Image = imgList.Images.Item(25)
                    Else

                        imgDuvar.Image = imgList.Images.Item(24)

                    End If

                End If
            Case GirdiKisimlari.TavanCatiliKullanilmayan
                chkHavalandirma.Enabled = True
                chkHavalandirma.Text = HavalandirmaTavan
                If chkHavalandirma.Checked Then
                    If Renk Then

                        imgDuvar.Image = imgList.Images.Item(27)
                    Else

                        imgDuvar.Image = imgList.Images.Item(26)

                    End If

                End If
            Case GirdiKisimlari.TavanUzeriAcik
                chkHavalandirma.Enabled = True
                chkHavalandirma.Text = HavalandirmaTavan
                If chkHavalandirma.Checked Then
                    If Renk Then
                        imgDuvar.Image = imgList.Images.Item(29)

                    Else
                        imgDuvar.Image = imgList.Images.Item(28)
                    End If


                End If
            Case Else
                chkHavalandirma.Enabled = False

        End Select

    End Sub

    ''' <summary>
    ''' Fills the regional U-limit label grid from BolgeUDegerleriGetir. The first four rows
    ''' returned go to label rows 1–4, with columns for name, Ud, UTavan, UTaban and Up. Rows beyond
    ''' the fourth are ignored, and with fewer rows the remaining labels keep their old text.
    ''' </summary>
    Public Sub BolgeUDegerleriniDoldur()
        'Bölge U Değerlerini buradan doldurulur.


        Dim drtable As DataTable
        Dim dr As DataRow
        Dim j As Integer = 1
        drtable = New DataTable


        drtable.Columns.Add("BolgeID", System.Type.GetType("System.Int32"))
        drtable.Columns.Add("Ad", System.Type.GetType("System.Double"))
        drtable.Columns.Add("Ap", System.Type.GetType("System.Double"))
        drtable.Columns.Add("ATavan", System.Type.GetType("System.Double"))
        drtable.Columns.Add("ATaban", System.Type.GetType("System.Double"))


        ' Only the table returned by BolgeUDegerleriGetir is read from here on.
        drtable = BolgeUDegerleriGetir()


        ' RenkDuzenle highlights grid row n for BolgeID n, so the highlight matches the labels
        ' only when the rows come back in region order 1 to 4.
        For Each dr In drtable.Rows
            If j = 1 Then
                lblU10.Text = dr("BolgeID") & ". Bölge"
                lblU11.Text = dr("Ud")
                lblU12.Text = dr("UTavan")
                lblU13.Text = dr("UTaban")
                lblU14.Text = dr("Up")

            ElseIf j = 2 Then
                lblU20.Text = dr("BolgeID") & ". Bölge"
                lblU21.Text = dr("Ud")
                lblU22.Text = dr("UTavan")
                lblU23.Text = dr("UTaban")
                lblU24.Text = dr("Up")


            ElseIf j = 3 Then
                lblU30.Text = dr("BolgeID") & ". Bölge"
                lblU31.Text = dr("Ud")
                lblU32.Text = dr("UTavan")
                lblU33.Text = dr("UTaban")
                lblU34.Text = dr("Up")


            ElseIf j = 4 Then
                lblU40.Text = dr("BolgeID") & ". Bölge"
                lblU41.Text = dr("Ud")
                lblU42.Text = dr("UTavan")
                lblU43.Text = dr("UTaban")
                lblU44.Text = dr("Up")

            End If
            ' The counter moves on for every row, so a fifth or later row matches no branch.
            j = j + 1
        Next
        drtable = Nothing
    End Sub

    ''' <summary>
    ''' Selects the grid row under the mouse and clears the selection of the row hit last time,
    ''' tracked in OldHitRow. Returns the new row index. If any step throws, the exception is
    ''' swallowed and the function falls through to the Integer default of 0.
    ''' </summary>
    Public Function GridSatiriSec(ByRef dbg As DataGrid, ByVal e As MouseEventArgs) As Integer
        '' Sag buton yada sol butona tıklandığında grid kontrolündeki kayıtın çerçeve içine
        '' alınmasını sağlar. (toplu seçim işlemlerinde)
        Dim hti As DataGrid.HitTestInfo
        Try
            With e
                hti = dbg.HitTest(.X, .Y)
                ' The previous row is unselected first so that only one row stays marked by mouse
                ' clicks.
                dbg.UnSelect(OldHitRow)
                dbg.Select(hti.Row)
                OldHitRow = hti.Row
                ' The hit row is saved before returning so the next call can unselect it.
                Return hti.Row
            End With
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Handles mouse clicks on the layer grid. A right click on a cell selects that row into
    ''' hitRow, and any right click enables Paste. A left click on a cell updates hitRow. Any left
    ''' click then selects hitRow again, which keeps the last chosen row when the click was outside
    ''' the cells.
    ''' </summary>
    Private Sub dgYapiGirdileri_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgYapiGirdileri.MouseDown
        Dim hti As DataGrid.HitTestInfo

        hti = dgYapiGirdileri.HitTest(e.X, e.Y)

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            If hti.Type = DataGrid.HitTestType.Cell Then
                hitRow = GridSatiriSec(Me.dgYapiGirdileri, e)
            End If
            ' Paste is enabled on every right click, whether or not a cell was hit.
            Me.mnItemYapistir.Enabled = True

        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            ' Errors from a left click are ignored, so a click that fails to select leaves the
            ' grid unchanged.
            Try
                If hti.Type = DataGrid.HitTestType.Cell Then
                    hitRow = GridSatiriSec(Me.dgYapiGirdileri, e)
                End If
                'El' tıklandıgında ilgili satırı seçer.
                dgYapiGirdileri.Select(hitRow)
            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' The menu item only delegates, so the delete logic can also be called directly as
    ''' mnItemSilSub.
    ''' </summary>
    Private Sub mnItemSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnItemSil.Click
        mnItemSilSub()

    End Sub

    ''' <summary>
    ''' Deletes every selected row of the grid's DataTable and then numbers the "No" column again
    ''' from 1. The grid is rebound and KesitGoruntuleriAyarla refreshes the section images. Any
    ''' failure shows a message that includes the exception text.
    ''' </summary>
    Public Sub mnItemSilSub()
        '' Grid içerisindeki herhangi bir kayıtın üzerine gelince
        '' Yapıştır işlemini sil ve kopyala işlemlerini aktif yapmak için
        '' Seçilen kayıt hitrow property' sine aktarılır.
        Dim dtYapiGirdileri As DataTable
        Dim dr As DataRow
        Dim i, j As Integer
        ' The array starts with one slot and gains one for each selected row, so it always has one
        ' extra slot at the end. For example, selecting rows 1 and 3 gives {1, 3, 0}.
        Dim segment(0) As Integer
        Try
            dtYapiGirdileri = dgYapiGirdileri.DataSource
            Dim kGridTableRow As Integer
            i = 0
            kGridTableRow = dtYapiGirdileri.Rows.Count
            j = 0
            ' The scan covers row positions 0 to Count−1 of the bound table and asks the grid
            ' which of them are selected.
            For i = 0 To kGridTableRow - 1
                If (dgYapiGirdileri.IsSelected(i)) Then
                    Try
                        ReDim Preserve segment(UBound(segment) + 1)
                        segment(j) = i
                        j = j + 1
                    Catch ex As Exception
                        'Silmek istenilen kayıt yok
                    End Try
                End If
            Next
            ' Trims the extra slot, so {1, 3, 0} becomes {1, 3}. With no selection the array has
            ' only slot 0, and it is left alone.
            If UBound(segment) <> 0 Then
                '' Ana sayfa fonksiyonlarının  hata vermemesi için yapıldı.
                '' Silmeyi yapan kodlar içerisinde tekrar kontrol edilecek.
                ReDim Preserve segment(UBound(segment) - 1)
            End If
            ' Starts from the last stored index. When nothing was selected, j is 0 and i becomes
            ' −1, so the loop below does nothing.
            i = UBound(segment)
            If j = 0 Then
                i = -1
            End If

            ' Rows are removed from the highest index down, so each RemoveAt leaves the lower
            ' indices still waiting in the array valid. For {1, 3}, row 3 goes first and then row
            ' 1. A failed removal is skipped and the loop continues.
            While (i >= 0)
                Try
                    If IsNumeric(segment(i)) Then
                        dtYapiGirdileri.Rows.RemoveAt(segment(i))
                    End If
                Catch ex As Exception

                End Try
                i = i - 1
            End While

            ''Seçili satır silindiği için sıra numaraları tekrar ayarlanıyor.

            j = 1
            ' Gives the remaining rows consecutive numbers 1..n so that "No" stays without gaps
            ' after rows are removed.
            For Each dr In dtYapiGirdileri.Rows
                dr("No") = j
                j = j + 1
            Next
            ' The table is bound again so the grid shows the removed rows and new numbers, and the
            ' section images are rebuilt from the same source.
            dgYapiGirdileri.DataSource = dtYapiGirdileri
            KesitGoruntuleriAyarla(dgYapiGirdileri.DataSource)

        Catch ex As Exception
            MessageBox.Show("Silme hatası" & ControlChars.NewLine & "Hata Mesajı:" & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Copy only delegates to mnItemKopyalaSub.
    ''' </summary>
    Private Sub mnItemKopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnItemKopyala.Click
        mnItemKopyalaSub()

    End Sub

    ''' <summary>
    ''' Unlike Copy, any exception from cutting is swallowed here with no message.
    ''' </summary>
    Private Sub mnItemKes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnItemKes.Click
        Try
            mnItemKesSub()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The group box whose caption FormDuzenle sets to the name of the current building part.
    ''' </summary>
    Friend WithEvents grpDuvar As System.Windows.Forms.GroupBox

End Class
