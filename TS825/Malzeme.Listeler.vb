' Keeps a series of material lists on this form, each a DataTable in dsVeri with an area-and-U
' table in dsVeriAU at the same index. lblCount.Text holds the 1-based number of the list on
' screen, and nearly every method subtracts one from it to get a table index, so it must stay
' between 1 and the table count. Adding a list builds a new named table and moves lblCount to the
' new count. Deleting always drops the last table of each set and moves to the new last list. Back
' and forward step lblCount, then rebind through SetDGSource and SetAlanU, while TempTableEkle
' writes a chosen material into the current table.
Imports IK_TNM.TanimFonksiyonlari

Partial Public Class Malzeme
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to 0 whenever a list is added, deleted or switched.
    ''' </summary>
    Public hitRow As Integer
    ''' <summary>
    ''' Holds the list name last passed to GridStyleOlustur.
    ''' </summary>
    Public NameOfTable As String

    ''' <summary>
    ''' txtAlan and txtUDegeri show the current list's area and U; both must be non-empty before
    ''' btnListeEkle adds a second or later list.
    ''' </summary>
    Friend WithEvents txtListeAdi As System.Windows.Forms.TextBox
    Friend WithEvents txtAlan As System.Windows.Forms.TextBox
    Friend WithEvents txtUDegeri As System.Windows.Forms.TextBox

    Public Sub TempTableEkle(ByVal pAd As String, ByVal lamda As Double, ByVal u As Long)

        ' Names are cut to 255 characters, so a 300-character name keeps its first 255.
        Dim pMalzemeAdi As String
        If pAd.Length > 255 Then
            pMalzemeAdi = pAd.Substring(0, 255)
        Else
            pMalzemeAdi = pAd
        End If
        Dim veriRow As System.Data.DataRow
        Dim yenirow As System.Data.DataRow
        Try
            If YapiKismi = GirdiKisimlari.DuvarDisHavayaAcik Or YapiKismi = GirdiKisimlari.DuvarIsitilmayanIcOrtamaBitisik Or YapiKismi = GirdiKisimlari.DuvarTopragaTemasEden Then

                Dim Sayi As Integer = 0
                ' Walks the current list's rows with Sayi as the row index; the first row whose
                ' name column (index 2) is null or empty takes the material, so blank rows are
                ' filled before anything else.
                For Each veriRow In dsVeri.Tables(CInt(lblCount.Text) - 1).Rows
                    If veriRow(2) Is DBNull.Value = True Then
                        dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(2) = pMalzemeAdi
                        dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(3) = lamda
                        dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(4) = u
                        Me.dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                        Exit Sub
                    Else
                        If veriRow(2) = "" Then
                            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(2) = pMalzemeAdi
                            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(3) = lamda
                            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(4) = u
                            Me.dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                            Exit Sub
                        Else
                            ' Seçili Satsırsa...
                            If dgYapiGirdileri.IsSelected(Sayi) = True AndAlso Not BosSatirVar(dsVeri.Tables(CInt(lblCount.Text) - 1)) Then
                                ' Reached only for a filled row that is selected while no row in
                                ' the table is blank. Because BosSatirVar checks the whole table,
                                ' a selected row 1 and an empty row 3 lead the loop past row 1 to
                                ' fill row 3.
                                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(2) = pMalzemeAdi
                                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(3) = lamda
                                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(4) = u
                                Me.dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                                Exit Sub
                            End If

                        End If
                    End If
                    Sayi = Sayi + 1
                Next
                ' No existing row took the material, so one is appended; its No is the old row
                ' count plus one, e.g. 4 rows give No 5.
                Dim yeniRowNr As Integer = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Count
                yenirow = dsVeri.Tables(CInt(lblCount.Text) - 1).NewRow
                yenirow("No") = yeniRowNr + 1
                yenirow("Malzeme Adı") = pMalzemeAdi
                yenirow("Lamda(W/mK)") = lamda
                yenirow("µ") = u
                ' Rows are added with the grid unbound and SetDGSource binds it again: Mono's grid
                ' stops taking clicks when a row comes into an empty list it shows.
                Me.dgYapiGirdileri.DataSource = Nothing
                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Add(yenirow)
            Else
                ' Same row choice as the wall branch: first blank name, then the selected row when
                ' no row is blank, else a new row.
                Dim Sayi As Integer = 0
                For Each veriRow In dsVeri.Tables(CInt(lblCount.Text) - 1).Rows
                    If veriRow(2) Is DBNull.Value = True Then
                        dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(2) = pMalzemeAdi
                        dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(3) = lamda
                        dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(4) = u
                        Me.dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                        Exit Sub
                    Else
                        If veriRow(2) = "" Then
                            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(2) = pMalzemeAdi
                            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(3) = lamda
                            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(4) = u
                            Me.dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                            Exit Sub
                        Else
                            ' Seçili Satsırsa...
                            If dgYapiGirdileri.IsSelected(Sayi) = True AndAlso Not BosSatirVar(dsVeri.Tables(CInt(lblCount.Text) - 1)) Then
                                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(2) = pMalzemeAdi
                                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(3) = lamda
                                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(Sayi).Item(4) = u
                                Me.dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                                Exit Sub
                            End If
                        End If
                    End If
                    Sayi = Sayi + 1
                Next
                Dim yeniRowNr As Integer = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Count
                yenirow = dsVeri.Tables(CInt(lblCount.Text) - 1).NewRow
                yenirow("No") = yeniRowNr + 1
                yenirow("Malzeme Adı") = pMalzemeAdi
                yenirow("Lamda(W/mK)") = lamda
                yenirow("µ") = u
                ' Unbound before the add for the same grid reason given in the wall branch.
                Me.dgYapiGirdileri.DataSource = Nothing
                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Add(yenirow)
            End If
            ' Rebinds the grid to the current table after an append and turns off its new-row line
            ' again.
            SetDGSource(True)
            yenirow = Nothing
            veriRow = Nothing
        Catch ex As Exception
            MsgBox("HATA --> TempTable Ekle Function, Message : " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' True as soon as any row has a null or empty name column, the same test TempTableEkle uses;
    ''' an empty table gives False.
    ''' </summary>
    Private Function BosSatirVar(ByVal tablo As System.Data.DataTable) As Boolean
        For Each satir As System.Data.DataRow In tablo.Rows
            If satir(2) Is DBNull.Value OrElse CStr(satir(2)) = "" Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Builds the tables for the name in txtListeAdi and points the first table style at that name
    ''' so it matches the bound table. NeredenGeliyor reaches SetDGSource, where True binds the
    ''' table at lblCount and False the first table. False is used for the first list, before
    ''' lblCount is set.
    ''' </summary>
    Public Sub GridStyleOlustur(ByVal NeredenGeliyor As Boolean)
        NameOfTable = Me.txtListeAdi.Text
        GridTableOlustur(NameOfTable)
        GridTableOlusturAU(NeredenGeliyor)
        dgYapiGirdileri.TableStyles(0).MappingName = NameOfTable
        dgYapiGirdileri.CaptionVisible = False
        Me.SetDGSource(NeredenGeliyor)
    End Sub

    ''' <summary>
    ''' Maps the three part types to their names; any other value leaves the result as Nothing.
    ''' </summary>
    Public Function GirdiTipiniGetir(ByVal GirdiTipi As YapiGirdileri) As String
        Select Case GirdiTipi
            Case YapiGirdileri.Duvar
                GirdiTipiniGetir = "Duvar"
            Case YapiGirdileri.Taban
                GirdiTipiniGetir = "Taban"
            Case YapiGirdileri.Tavan
                GirdiTipiniGetir = "Tavan"
        End Select
    End Function

    Private Sub btnListeEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListeEkle.Click
        Try
            hitRow = 0

            ' No list exists yet, so the first one is created and the grid, material list and
            ' navigation buttons are enabled.
            If dsVeri.Tables.Count = 0 Then
                'Add yapiliyorsa : DataGrid İlk Tablo Oluşturuluyor...
                Me.lwMalzemeler.Enabled = True
                Me.dgYapiGirdileri.Enabled = True
                Me.btnIleri.Enabled = True
                Me.btnGeri.Enabled = True
                Me.btnListeSil.Enabled = True
                txtListeAdi.Text = TableListeAdiDondur()
                GridStyleOlustur(False)
                ' Set after GridStyleOlustur so the count includes the table it just built.
                lblCount.Text = dsVeri.Tables.Count
                Me.SetAlanU()

                'TEMIZLE
                chkHavalandirma.Checked = False
                FormDuzenle()
            Else
                'dataGrid İkinci veya üçüncü Tablo Oluşturuluyor...
                If (Len(txtAlan.Text) <> 0) And (Len(txtUDegeri.Text) <> 0) Then
                    ' The area and U check passed; the current list must have both before another
                    ' is added.
                    DigerTablolardaDonatiliVarMi()
                    Me.btnListeSil.Enabled = True
                    Me.btnGeri.Enabled = True
                    txtListeAdi.Text = TableListeAdiDondur()
                    ' This binds the table at the old lblCount, so SetDGSource below rebinds once
                    ' lblCount holds the new count.
                    GridStyleOlustur(True)
                    lblCount.Text = dsVeri.Tables.Count
                    SetDGSource(True)
                    Me.SetAlanU()
                    FormDuzenle()
                Else
                    MessageBox.Show("Lütfen Yapı Bileseninin Alanını (A) giriniz ve hesapla butonuna basınız.", _
                   "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnListeSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListeSil.Click
        ' Taken before anything is removed; these are the 1-based numbers of the last list and the
        ' last area table.
        Dim LastIndexTableNrBefore As Integer = dsVeri.Tables.Count
        Dim LastIndexUNrBefore As Integer = dsVeriAU.Tables.Count

        ' DEGERLERI SIFIRLA
        txtAlan.Text = ""
        txtUDegeri.Text = ""

        hitRow = 0
        'DataGrid VE Liste aktif hale getiriliyor.....
        Me.dgYapiGirdileri.Enabled = True
        Me.lwMalzemeler.Enabled = True
        ' #################################################BURAYA DIKKAT!
        Me.lblCount.Text = IIf(LastIndexTableNrBefore = 1, 1, LastIndexTableNrBefore - 1)
        ' Single list: after mnTumunuSil the first table is rebound and its name shown, with back
        ' and forward turned off.
        If LastIndexTableNrBefore = 1 Then
            'Tabloyu ve Na Verisini Sil..
            mnTumunuSil()
            Me.btnListeSil.Enabled = True
            Me.btnIleri.Enabled = False
            Me.btnGeri.Enabled = False
            SetDGSource(False)
            SetAlanU()
            'Set Table Name
            txtListeAdi.Text = TableNameDondur(False)
            dgYapiGirdileri.TableStyles(0).MappingName = txtListeAdi.Text
            'Havalandirma ComboBox ina göre ayarlanir...
            ChkAsmolenAyarla()
        End If
        If LastIndexTableNrBefore > 1 Then
            'Eger Birden Fazla Tablo Varsa Son Tabloyu Sil ve yine en sondaki tablo goster...
            RemoveTable(LastIndexTableNrBefore)
            RemoveAlanU(LastIndexUNrBefore)
            txtListeAdi.Text = TableNameDondur(True)
            SetDGSource(True)
            SetAlanU()
            dgYapiGirdileri.TableStyles(0).MappingName = txtListeAdi.Text
            'Havalandirma ComboBox ina göre ayarlanir...
            ChkAsmolenAyarla()
            ' lblCount already points at the new last list, so forward is off and back on.
            Me.btnIleri.Enabled = False
            Me.btnGeri.Enabled = True
            Me.btnListeSil.Enabled = True
        End If
        FormDuzenle()
    End Sub

    ''' <summary>
    ''' Appends start plus one and endOf with a dot, e.g. "Duvar", 0, 3 gives "Duvar1.3", the same
    ''' shape as TableListeAdiDondur's names.
    ''' </summary>
    Public Shared Function NameSettings(ByVal str As String, ByVal start As Integer, ByVal endOf As Integer) As String
        str += (start + 1).ToString + "." + endOf.ToString
        Return str
    End Function

    ''' <summary>
    ''' Runs on both showing and hiding; it repositions the form and passes the region found for
    ''' IlceID to RenkDuzenle.
    ''' </summary>
    Private Sub Malzeme_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        SetFormPosition(Me)
        RenkDuzenle(BolgeGetir(IlceID))
    End Sub

    ''' <summary>
    ''' True gives the table at lblCount, False the first table; if the lookup throws, the result is
    ''' Nothing.
    ''' </summary>
    Public Function TableDondur(ByVal durum As Boolean) As DataTable
        Dim dtNew As System.Data.DataTable
        Try
            If durum = True Then
                dtNew = dsVeri.Tables(CInt(lblCount.Text) - 1)
            Else
                dtNew = dsVeri.Tables(0)
            End If
        Catch ex As Exception
        End Try
        Return dtNew
    End Function


    ''' <summary>
    ''' Prefix and digit come from the part kind, then the table count plus one, e.g. two tables and
    ''' DuvarTopragaTemasEden give "Duvar3.3". Kinds not listed, or an exception, return Nothing.
    ''' </summary>
    Public Function TableListeAdiDondur() As String
        Try
            Select Case YapiKismi
                Case GirdiKisimlari.DuvarDisHavayaAcik
                    Return "Duvar1." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.DuvarIsitilmayanIcOrtamaBitisik
                    Return "Duvar2." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.DuvarTopragaTemasEden
                    Return "Duvar3." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.TavanUzeriAcik
                    Return "Tavan1." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.TavanCatiliKullanilan
                    Return "Tavan2." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.TavanCatiliKullanilmayan
                    Return "Tavan3." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.TabanDisHavayaAcik
                    Return "Taban1." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik
                    Return "Taban2." + (dsVeri.Tables.Count + 1).ToString
                Case GirdiKisimlari.TabanAcikGecitUzeri
                    Return "Taban3." + (dsVeri.Tables.Count + 1).ToString
            End Select
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 when reading the count throws.
    ''' </summary>
    Public Function TableAUCount() As Integer
        Dim sayi As Integer
        Try
            sayi = dsVeriAU.Tables.Count
        Catch ex As Exception
        End Try
        Return sayi
    End Function

    ''' <summary>
    ''' Count is 1-based and removed at Count - 1. An out-of-range number throws inside RemoveAt and
    ''' is dropped without a message.
    ''' </summary>
    Public Sub RemoveAlanU(ByVal Count As Integer)
        Try
            If dsVeriAU.Tables.Count >= 1 Then
                dsVeriAU.Tables.RemoveAt(Count - 1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same 1-based numbering and silent failure as RemoveAlanU, applied to dsVeri.
    ''' </summary>
    Public Sub RemoveTable(ByVal count)
        Try
            If dsVeri.Tables.Count >= 1 Then
                dsVeri.Tables.RemoveAt(count - 1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' True names the table at lblCount, False the first table; an exception gives Nothing.
    ''' </summary>
    Public Function TableNameDondur(ByVal nereden As Boolean) As String
        Try
            'TRUE ise Add TRUE ise DataGridden geliyor...
            If nereden = True Then
                Return dsVeri.Tables(CInt(lblCount.Text) - 1).TableName
            Else
                Return dsVeri.Tables(0).TableName
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' True binds the table at lblCount, False the first table; the same table goes to
    ''' KesitGoruntuleriAyarla.
    ''' </summary>
    Public Sub SetDGSource(ByVal durum As Boolean)
        Try
            'TRUE ise Add TRUE ise DataGridden geliyor...
            If durum = True Then
                dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                KesitGoruntuleriAyarla(dsVeri.Tables(CInt(lblCount.Text) - 1))
            Else
                dgYapiGirdileri.DataSource = dsVeri.Tables(0)
                KesitGoruntuleriAyarla(dsVeri.Tables(0))
            End If
            ' DataSource is reached late-bound as the DataTable, and switching off AllowNew on its
            ' view hides the grid's add line, so rows come only through TempTableEkle.
            Me.dgYapiGirdileri.DataSource.DefaultView.AllowNew = False
        Catch ex As Exception
            MsgBox("HATA : SetDGSource  Function")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the area and U boxes from the first row of the dsVeriAU table at lblCount, rounded by
    ''' RakamYuvarla; an empty table clears both.
    ''' </summary>
    Public Sub SetAlanU()
        Try
            ' The label text goes through CDbl before CInt, and one is subtracted for the table
            ' index.
            If Me.dsVeriAU.Tables(CInt(CDbl(lblCount.Text) - 1)).Rows.Count >= 1 Then
                Me.txtAlan.Text = RakamYuvarla(dsVeriAU.Tables(CInt(CDbl(lblCount.Text) - 1)).Rows(0)("Alan").ToString())
                Me.txtUDegeri.Text = RakamYuvarla(dsVeriAU.Tables(CInt(CDbl(lblCount.Text) - 1)).Rows(0)("HesaplananU").ToString())
            Else
                Me.txtAlan.Text = ""
                Me.txtUDegeri.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show("Hata Oluştu : Fonksiyon -> (SetAlanU) " & Chr(13) + Chr(10) & " Hata Mesajı : " & ex.Message, _
        "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ' On any error both boxes are cleared after the message, so stale values from another
            ' list are not left showing.
            Me.txtAlan.Text = ""
            Me.txtUDegeri.Text = ""
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Moves only when UDegeriKontrolEt returns True; otherwise the warning asks for area and U
    ''' first.
    ''' </summary>
    Private Sub btnGeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeri.Click
        If UDegeriKontrolEt() = True Then
            hitRow = 0
            ' Steps back only from list 2 or higher, then rebinds the table, style mapping and
            ' area/U boxes for the new number.
            If CInt(lblCount.Text) > 1 Then
                lblCount.Text = CInt(lblCount.Text) - 1
                txtListeAdi.Text = TableNameDondur(True)
                dgYapiGirdileri.TableStyles(0).MappingName = txtListeAdi.Text
                SetDGSource(True)
                Me.SetAlanU()
                'Havalandirma ComboBox ina göre ayarlanir...
                ChkAsmolenAyarla()
            End If
            ' Back is turned off at the first list, and forward is turned on when later lists
            ' exist.
            If CInt(lblCount.Text) = 1 Then
                btnGeri.Enabled = False
            End If

            If CInt(lblCount.Text) < dsVeri.Tables.Count Then
                btnIleri.Enabled = True
            End If
            FormDuzenle()
        Else
            MessageBox.Show("Lütfen Yapı Bileseninin Alanını (A) giriniz ve hesapla butonuna basınız.", _
                   "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If
    End Sub

    Public Sub ChkAsmolenAyarla()
    End Sub

    ''' <summary>
    ''' Mirror of btnGeri_Click: same check, steps lblCount up to the table count at most, and sets
    ''' the buttons for the new position.
    ''' </summary>
    Private Sub btnIleri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIleri.Click
        If UDegeriKontrolEt() = True Then
            hitRow = 0
            If CInt(lblCount.Text) < dsVeri.Tables.Count Then
                lblCount.Text = CInt(lblCount.Text) + 1
                txtListeAdi.Text = TableNameDondur(True)
                dgYapiGirdileri.TableStyles(0).MappingName = txtListeAdi.Text
                SetDGSource(True)
                Me.SetAlanU()
                'Havalandirma ComboBox ina göre ayarlanir...
                ChkAsmolenAyarla()
            End If
            ' Forward is turned off on the last list, and back is turned on past the first.
            If CInt(lblCount.Text) = dsVeri.Tables.Count Then
                btnIleri.Enabled = False
            End If
            If CInt(lblCount.Text) > 1 Then
                btnGeri.Enabled = True
            End If
            FormDuzenle()
        Else
            MessageBox.Show("Lütfen Yapı Bileseninin Alanını (A) giriniz ve hesapla butonuna basınız.", _
                   "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If
    End Sub

    Private Sub txtListeAdi_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtListeAdi.Leave
        ' A non-blank name is trimmed and applied to the table. A blank one shows a message and
        ' puts the focus back, so the box cannot be left empty.
        If Trim(Me.txtListeAdi.Text) <> "" Then
            Me.txtListeAdi.Text = Trim(Me.txtListeAdi.Text)
            TableNameUpdate()
        Else
            MessageBox.Show("Liste Adını Boş Girmezsiniz.", "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Me.txtListeAdi.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Renames the current list's table. A DataSet rejects a duplicate table name; that error is
    ''' shown here and the box goes back to the table's current name.
    ''' </summary>
    Public Sub TableNameUpdate()
        Try
            ' The table is renamed before the style mapping changes, so a rejected name leaves the
            ' mapping on the old name.
            dsVeri.Tables(CInt(Me.lblCount.Text) - 1).TableName = txtListeAdi.Text
            dgYapiGirdileri.TableStyles(0).MappingName = txtListeAdi.Text
        Catch ex As Exception
            MessageBox.Show("Hata Oluştu : Fonksiyon -> (TableNameUpdate) " & Chr(13) + Chr(10) & " Hata Mesajı : " & ex.Message, _
        "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Me.txtListeAdi.Text = TableNameDondur(True)
        End Try
    End Sub
End Class
