' This partial class part of AnaForm moves data between the child editing forms and the _SaveFile
' object, and checks that data before the project is used. Each DataAktar method copies a child
' form's datasets or control values into _SaveFile and then sets the form field to Nothing, so it
' has to run while that form still holds the user's input. The page methods do the reverse: each
' creates a child form as an MDI child, sets __Page, fills the form from _SaveFile and shows it
' maximized. CheckForms runs the validation methods in a fixed order, and the Closing handler asks
' whether to save before the main window closes.
#Region "Imports"

Imports System
Imports System.ComponentModel 'Kullanıcı dan CloseForm kontrolu icin
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Math
Imports System.Data.OleDb

Imports System.Drawing.Printing


#End Region

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

#Region "Field"

#Region "Formlar"

    ''' <summary>
    ''' Holds the page-15 form from the moment OdaYuksekligi_15 creates it until
    ''' OdaYuksekligiDataAktar reads it and clears it; it is Nothing while no page-15 form is
    ''' current.
    ''' </summary>
    Dim frmOdaYuksekligi As OdaYuksekligi

#End Region

#End Region

#Region "Property"


#End Region

#Region "Gecici Veri Aktarimlari"

    ''' <summary>
    ''' Only one of the two door datasets is stored: when kpdugumIndex is 0 it is dsKapi, otherwise
    ''' dsIstKapi, and the other slot in _SaveFile keeps its earlier value. DataSet is a reference
    ''' type, so the saved slot and the form share the same object.
    ''' </summary>
    Public Sub KapiDataAktar()
        If Not frmKapi Is Nothing Then
            If Me.frmKapi.kpdugumIndex = 0 Then
                Me._SaveFile.dsKapi = Me.frmKapi.dsKapi
            Else
                Me._SaveFile.dsIstKapi = Me.frmKapi.dsIstKapi
            End If
        End If
        Try
            ' The field is cleared even when no form existed, so a second call does nothing until
            ' a new door form is assigned.
            frmKapi = Nothing
        Catch ex As Exception
            frmKapi = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as KapiDataAktar: pncdugumIndex 0 stores dsPencere, any other value stores
    ''' dsIstPencere, and the field is cleared afterwards.
    ''' </summary>
    Public Sub PencereDataAktar()
        If Not frmPencere Is Nothing Then
            If Me.frmPencere.pncdugumIndex = 0 Then
                Me._SaveFile.dsPencere = Me.frmPencere.dsPencere
            Else
                Me._SaveFile.dsIstPencere = Me.frmPencere.dsIstPencere
            End If
        End If
        Try
            frmPencere = Nothing
        Catch ex As Exception
            frmPencere = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Marks material rows in frmMalzeme.dsVeri that are not an unchanged stored material. Column 2
    ''' holds text that starts with a material code, and columns 3 and 4 hold the user's two values.
    ''' A row that already contains "(*)" is skipped, so calling this again leaves marked rows as
    ''' they are. frmMalzeme must not be Nothing, which MalzemeDataAktar ensures before calling it.
    ''' </summary>
    Public Sub MalzemeDataKontrolForUserValues()

        Dim dtKatmanlar As DataTable
        Dim degisti As Boolean
        Dim dtKayitliMalzeme As DataTable
        Dim kullaniciLamda As Double
        Dim kullaniciMu As Double
        Dim malzemeKodu As String

        For Each dtKatmanlar In frmMalzeme.dsVeri.Tables
            For satir As Integer = 0 To dtKatmanlar.Rows.Count - 1
                ' Reset for each row, so a mismatch in one row never marks the next one.
                degisti = False

                ' InStr returns 0 only when "(*)" is absent, so only unmarked rows are examined.
                If InStr(dtKatmanlar.Rows(satir).Item(2).ToString, "(*)") = 0 Then

                    'Kullanici denk malzeme girmemis ise

                    'Esas olarak kontrol edilmesi gereken kisim: Malzeme Tanımı, malzeme kalinligi ve malzeme nem degerinin kullanici tarafindan hic degismemesi.
                    If dtKatmanlar.Rows(satir).Item(2).ToString = "" Or Not IsNumeric(Mid(dtKatmanlar.Rows(satir).Item(2).ToString, 1, 1)) Then
                        ' Empty text, or text that does not start with a digit, has no code to
                        ' look up, so the mark is put in front of the whole text.
                        dtKatmanlar.Rows(satir).Item(2) = " (*) " & dtKatmanlar.Rows(satir).Item(2).ToString
                        GoTo SonrakiSatir
                    End If

                    'Get denk material name
                    malzemeKodu = Split(dtKatmanlar.Rows(satir).Item(2).ToString, " ")(0)

                    'UserValue of denk material
                    ' An empty or non-numeric value is not the stored one, so the row is marked.
                    Try
                        ' Assigning the cell text to a Double converts it with the current
                        ' culture; the Catch below handles the failure.
                        kullaniciLamda = dtKatmanlar.Rows(satir).Item(3).ToString
                        kullaniciMu = dtKatmanlar.Rows(satir).Item(4).ToString
                    Catch ex As Exception
                        degisti = True
                    End Try


                    'Get system denk material values
                    dtKayitliMalzeme = IK_TNM.TanimFonksiyonlari.NumaraGetir(malzemeKodu)

                    'Malzeme orijinalmi kontrolu
                    If dtKayitliMalzeme.Rows.Count = 0 Then
                        ' An unknown code is replaced by the mark. Mid starts just after the code,
                        ' so for the text "4 X" the code is "4", Mid from position 2 gives " X",
                        ' and the cell becomes " (*)  X".
                        dtKatmanlar.Rows(satir).Item(2) = " (*) " & Mid(dtKatmanlar.Rows(satir).Item(2).ToString, Len(malzemeKodu) + 1)
                        ' Jumps to the label at the end of the If block, which skips the value
                        ' checks for this row.
                        GoTo SonrakiSatir
                    End If

                    'check for Deger values
                    Try
                        ' The stored value has a dot replaced by a comma before it is compared
                        ' with the Double. The string is then converted with the current culture,
                        ' so under a comma-decimal culture "0.70" becomes "0,70" and reads as 0.7.
                        ' If the conversion throws, the Catch leaves degisti unchanged and the
                        ' row is not marked on this value.
                        If kullaniciLamda <> Replace(dtKayitliMalzeme.Rows(0)(5), ".", ",") Then
                            degisti = True
                        End If
                    Catch ex As Exception
                    End Try


                    'Check for Demet Values
                    Try
                        ' Same check as above, for stored column 6 against the user's column 4.
                        If kullaniciMu <> Replace(dtKayitliMalzeme.Rows(0)(6), ".", ",") Then
                            degisti = True
                        End If
                    Catch ex As Exception
                    End Try

                    ' A known code whose values differ keeps the code and gets the mark after it.
                    ' For "4 X" the cell becomes "4 (*)  X".
                    If degisti = True Then dtKatmanlar.Rows(satir).Item(2) = malzemeKodu & " (*) " & Mid(dtKatmanlar.Rows(satir).Item(2).ToString, Len(malzemeKodu) + 1)

' The label sits inside the If block, so a jump here ends the work for this row and the loop moves
' on to the next row.
SonrakiSatir:
                End If

            Next

        Next

    End Sub

    ''' <summary>
    ''' The marking check runs first, so the datasets stored below already carry the "(*)" marks.
    ''' </summary>
    Public Sub MalzemeDataAktar()
        If Not frmMalzeme Is Nothing Then
            MalzemeDataKontrolForUserValues()
            ' YapiKismi decides which _SaveFile slots receive the form's datasets. The three wall
            ' cases store dsVeri and dsVeriAU, and the six floor and ceiling cases also store
            ' dsVeriASM. A value with no Case stores nothing, because there is no Case Else.
            Select Case Me.frmMalzeme.YapiKismi
                Case Malzeme.GirdiKisimlari.DuvarDisHavayaAcik
                    Me._SaveFile.Malzeme_DuvarDisHavayaAcik = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_DuvarDisHavayaAcikAU = Me.frmMalzeme.dsVeriAU

                Case Malzeme.GirdiKisimlari.DuvarIsitilmayanIcOrtamaBitisik
                    Me._SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU = Me.frmMalzeme.dsVeriAU

                Case Malzeme.GirdiKisimlari.DuvarTopragaTemasEden
                    Me._SaveFile.Malzeme_DuvarTopragaTemasEden = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_DuvarTopragaTemasEdenAU = Me.frmMalzeme.dsVeriAU

                Case Malzeme.GirdiKisimlari.TabanAcikGecitUzeri
                    Me._SaveFile.Malzeme_TabanAcikGecitUzeri = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_TabanAcikGecitUzeriAU = Me.frmMalzeme.dsVeriAU
                    Me._SaveFile.Malzeme_TabanAcikGecitUzeriASM = Me.frmMalzeme.dsVeriASM

                Case Malzeme.GirdiKisimlari.TabanDisHavayaAcik
                    Me._SaveFile.Malzeme_TabanDisHavayaAcik = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_TabanDisHavayaAcikAU = Me.frmMalzeme.dsVeriAU
                    Me._SaveFile.Malzeme_TabanDisHavayaAcikASM = Me.frmMalzeme.dsVeriASM

                Case Malzeme.GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik
                    Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU = Me.frmMalzeme.dsVeriAU
                    Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikASM = Me.frmMalzeme.dsVeriASM

                Case Malzeme.GirdiKisimlari.TavanCatiliKullanilan
                    Me._SaveFile.Malzeme_TavanCatiliKullanilan = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_TavanCatiliKullanilanAU = Me.frmMalzeme.dsVeriAU
                    Me._SaveFile.Malzeme_TavanCatiliKullanilanASM = Me.frmMalzeme.dsVeriASM

                Case Malzeme.GirdiKisimlari.TavanCatiliKullanilmayan
                    Me._SaveFile.Malzeme_TavanCatiliKullanilmayan = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_TavanCatiliKullanilmayanAU = Me.frmMalzeme.dsVeriAU
                    Me._SaveFile.Malzeme_TavanCatiliKullanilmayanASM = Me.frmMalzeme.dsVeriASM

                Case Malzeme.GirdiKisimlari.TavanUzeriAcik
                    Me._SaveFile.Malzeme_TavanUzeriAcik = Me.frmMalzeme.dsVeri
                    Me._SaveFile.Malzeme_TavanUzeriAcikAU = Me.frmMalzeme.dsVeriAU
                    Me._SaveFile.Malzeme_TavanUzeriAcikASM = Me.frmMalzeme.dsVeriASM
            End Select
        End If


        ' When frmMalzeme is Nothing, reading dtKopyalananMlz throws, and the Catch still clears
        ' the field, so a call with no form open does not fail.
        Try
            If Not Me.frmMalzeme.dtKopyalananMlz Is Nothing Then
                ' MlzGridCopy is only overwritten when the form holds a copied table, so an
                ' earlier copy survives otherwise.
                Me._SaveFile.MlzGridCopy = frmMalzeme.dtKopyalananMlz
            End If
            frmMalzeme = Nothing
        Catch ex As Exception
            frmMalzeme = Nothing
        End Try
    End Sub

    Public Sub OdaYuksekligiDataAktar()
        If Not frmOdaYuksekligi Is Nothing Then
            ' The building type is stored only when something is selected. Both the index and the
            ' text are kept, but the pages reopen it by searching for the text.
            If frmOdaYuksekligi.cmbBinalar.SelectedIndex >= 0 Then
                Me._SaveFile.__OzgulDegerler_cmbBinalar = frmOdaYuksekligi.cmbBinalar.SelectedIndex
                Me._SaveFile.__OzgulDegerler_cmbBinalarText = frmOdaYuksekligi.cmbBinalar.Text
            End If
            ' Stored as 1 or 0; OdaYuksekligi_15 turns these back into radio states by testing for
            ' = 1 and <> 1.
            Me._SaveFile.__OzgulDegerler_rdbBuyukYukseklik = IIf(frmOdaYuksekligi.rdbBuyukYukseklik.Checked, 1, 0)
            Me._SaveFile.__OzgulDegerler_rdbDogal = IIf(frmOdaYuksekligi.rdbDogal.Checked, 1, 0)
            ' An empty text box is stored as 0, as in ParametreDataAktar.
            Me._SaveFile.__OzgulDegerler_txtAToplam = IIf(frmOdaYuksekligi.txtAToplam.Text = "", 0, frmOdaYuksekligi.txtAToplam.Text)
            Me._SaveFile.__OzgulDegerler_txtVBrut = IIf(frmOdaYuksekligi.txtVBrut.Text = "", 0, frmOdaYuksekligi.txtVBrut.Text)
            Me._SaveFile.__OzgulDegerler_txtAV = IIf(frmOdaYuksekligi.txtAV.Text = "", 0, frmOdaYuksekligi.txtAV.Text)
            Me._SaveFile.__OzgulDegerler_txtTi = IIf(frmOdaYuksekligi.txtTi.Text = "", 0, frmOdaYuksekligi.txtTi.Text)
            Me._SaveFile.__OzgulDegerler_txtHi = IIf(frmOdaYuksekligi.txtHi.Text = "", 0, frmOdaYuksekligi.txtHi.Text)
            Me._SaveFile.__OzgulDegerler_txtNh = IIf(frmOdaYuksekligi.txtNh.Text = "", 0, frmOdaYuksekligi.txtNh.Text)
            Me._SaveFile.__OzgulDegerler_txtHh = IIf(frmOdaYuksekligi.txtHh.Text = "", 0, frmOdaYuksekligi.txtHh.Text)
            Me._SaveFile.__OzgulDegerler_txtH = IIf(frmOdaYuksekligi.txtH.Text = "", 0, frmOdaYuksekligi.txtH.Text)
            Me._SaveFile.__OzgulDegerler_txtHesaplananQ = IIf(frmOdaYuksekligi.txtHesaplananQ.Text = "", 0, frmOdaYuksekligi.txtHesaplananQ.Text)
        End If
        ' No Try is needed here, because frmOdaYuksekligi is read only inside the Nothing check.
        frmOdaYuksekligi = Nothing
    End Sub

    ''' <summary>
    ''' The district is kept in _Proje_cmbilceID, which every other page takes as its IlceID and
    ''' the calculation turns into the climate region with BolgeGetir.
    ''' </summary>
    Public Sub ProjeDataAktar()
        ' Like OdaYuksekligiDataAktar, this writes __OzgulDegerler_cmbBinalar and its text, so
        ' whichever of the two pages is saved last decides the stored building type.
        If Not frmProje Is Nothing Then
            Me._SaveFile._Proje_txtSahibi = frmProje.txtSahibi.Text
            Me._SaveFile._Proje_txtKullanimAmaci = frmProje.txtKullanimAmaci.Text
            ' The building's use is its building type, which page 15 and the calculation read.
            If frmProje.txtKullanimAmaci.SelectedIndex >= 0 Then
                Me._SaveFile.__OzgulDegerler_cmbBinalar = frmProje.txtKullanimAmaci.SelectedIndex
                Me._SaveFile.__OzgulDegerler_cmbBinalarText = frmProje.txtKullanimAmaci.Text
            End If
            Me._SaveFile._Proje_txtKatAdedi = frmProje.txtKatAdedi.Text
            ' The ID and its display text are replaced only when SelectedValue is numeric; with no
            ' selection the earlier ID and text stay in _SaveFile.
            If IsNumeric(frmProje.cmbilID.SelectedValue) Then
                Me._SaveFile._Proje_cmbilID = frmProje.cmbilID.SelectedValue
                Me._SaveFile.__Proje_ilIDText = frmProje.cmbilID.Text
            End If
            If IsNumeric(frmProje.cmbilceID.SelectedValue) Then
                Me._SaveFile._Proje_cmbilceID = frmProje.cmbilceID.SelectedValue
                Me._SaveFile.__Proje_ilceIDText = frmProje.cmbilceID.Text
            End If
            Me._SaveFile._Proje_txtMahalle = frmProje.txtMahalle.Text
            Me._SaveFile._Proje_txtSokak = frmProje.txtSokak.Text
            Me._SaveFile._Proje_txtPafta = frmProje.txtPafta.Text
            Me._SaveFile._Proje_txtAda = frmProje.txtAda.Text
            Me._SaveFile._Proje_txtParsel = frmProje.txtParsel.Text
            Me._SaveFile._Proje_txtAdiSoyadi = frmProje.txtAdiSoyadi.Text
            Me._SaveFile._Proje_txtUnvani = frmProje.txtUnvani.Text
            Me._SaveFile._Proje_txtSicilNo = frmProje.txtSicilNo.Text
            Me._SaveFile._Proje_txtKurulusu = frmProje.txtKurulusu.Text
            Me._SaveFile._Proje_txtImza = frmProje.txtImza.Text
            ' A non-numeric depreciation entry is stored as 0.
            Me._SaveFile._Proje_txtAmortismanUP = IIf(IsNumeric(frmProje.txtAmortismanUP.Text), frmProje.txtAmortismanUP.Text, 0)
            ' Only two states are kept: "Normal" when rdbNormal is checked, and "Yüksek" in every
            ' other case. Proj_1 reads the value back by checking rdbYuksek whenever the stored
            ' value is not "Normal".
            Me._SaveFile._Proje_EnerjiKazanciTipiP = IIf(frmProje.rdbNormal.Checked, "Normal", "Yüksek")
        End If
        frmProje = Nothing
    End Sub

    Public Sub IsiKoprusuDataAktar()
        If Not frmIsiKoprusu Is Nothing Then
            ' Three values are taken from the form's own getters. IsiKoprusu_21 passes back only
            ' the first two, through DegerleriYukle.
            Me._SaveFile.__IsiKoprusu_ListBoxString = frmIsiKoprusu.ListBoxStringGetir()
            Me._SaveFile.__IsiKoprusu_OtherString = frmIsiKoprusu.OtherStringGetir()
            Me._SaveFile.__IsiKoprusu_IsiKoprusuGetir = frmIsiKoprusu.IsiKoprusuGetir()
        End If
        frmIsiKoprusu = Nothing
    End Sub

    ''' <summary>
    ''' Page 1, project information.
    ''' </summary>
    Public Sub Proj_1()
        __Page = 1
        frmProje = New Proje
        frmProje.MdiParent = Me
        ' BinaGetir runs before the building-type list is searched below. When FindStringExact
        ' finds no exact match it returns -1, and assigning -1 leaves the combo box with no
        ' selection.
        frmProje.BinaGetir()
        frmProje.txtSahibi.Text = _SaveFile._Proje_txtSahibi
        frmProje.txtKullanimAmaci.SelectedIndex = frmProje.txtKullanimAmaci.FindStringExact(_SaveFile.__OzgulDegerler_cmbBinalarText)
        frmProje.txtKatAdedi.Text = _SaveFile._Proje_txtKatAdedi
        ' The province ID is set before the district ID.
        frmProje.IDSec(frmProje.cmbilID, _SaveFile._Proje_cmbilID)
        frmProje.IDSec(frmProje.cmbilceID, _SaveFile._Proje_cmbilceID)
        frmProje.txtMahalle.Text = _SaveFile._Proje_txtMahalle
        frmProje.txtSokak.Text = _SaveFile._Proje_txtSokak
        frmProje.txtPafta.Text = _SaveFile._Proje_txtPafta
        frmProje.txtAda.Text = _SaveFile._Proje_txtAda
        frmProje.txtParsel.Text = _SaveFile._Proje_txtParsel
        frmProje.txtAdiSoyadi.Text = _SaveFile._Proje_txtAdiSoyadi
        frmProje.txtUnvani.Text = _SaveFile._Proje_txtUnvani
        frmProje.txtSicilNo.Text = _SaveFile._Proje_txtSicilNo
        frmProje.txtKurulusu.Text = _SaveFile._Proje_txtKurulusu
        frmProje.txtImza.Text = _SaveFile._Proje_txtImza
        frmProje.txtAmortismanUP.Text = _SaveFile._Proje_txtAmortismanUP
        ' Only rdbYuksek is set; every stored value other than "Normal" checks it.
        frmProje.rdbYuksek.Checked = (_SaveFile._Proje_EnerjiKazanciTipiP <> "Normal")
        frmProje.WindowState = FormWindowState.Maximized
        frmProje.Show()
    End Sub

    ''' <summary>
    ''' Page 15. A toplam and Hi are taken anew from the entered components, Ti follows the
    ''' building type, and the rest is computed again when V brüt is known.
    ''' </summary>
    Public Sub OdaYuksekligi_15()
        __Page = 15
        frmOdaYuksekligi = New OdaYuksekligi
        frmOdaYuksekligi.MdiParent = Me
        ' The district chosen on page 1 is passed to this page as its IlceID.
        frmOdaYuksekligi.IlceID = _SaveFile._Proje_cmbilceID
        ' The saved A toplam (the first "|"-separated field from ParametreleriGetir) and Hi are
        ' overwritten before they are displayed. If either call throws, the saved values from
        ' before stay in place.
        Try
            _SaveFile.__OzgulDegerler_txtAToplam = Split(ParametreleriGetir(), "|")(0)
            _SaveFile.__OzgulDegerler_txtHi = HiGetir()
        Catch ex As Exception
        End Try
        ' As in Proj_1, a building-type text with no exact match gives -1, which leaves nothing
        ' selected.
        frmOdaYuksekligi.cmbBinalar.SelectedIndex = frmOdaYuksekligi.cmbBinalar.FindStringExact(_SaveFile.__OzgulDegerler_cmbBinalarText)
        frmOdaYuksekligi.rdbBuyukYukseklik.Checked = (_SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 1)
        frmOdaYuksekligi.rdbMekanik.Checked = (_SaveFile.__OzgulDegerler_rdbDogal <> 1)
        ' A stored 0 leaves txtNh as the form set it, because OdaYuksekligiDataAktar also stores
        ' an empty box as 0.
        If _SaveFile.__OzgulDegerler_txtNh <> 0 Then frmOdaYuksekligi.txtNh.Text = _SaveFile.__OzgulDegerler_txtNh
        frmOdaYuksekligi.txtAToplam.Text = _SaveFile.__OzgulDegerler_txtAToplam
        frmOdaYuksekligi.txtHi.Text = _SaveFile.__OzgulDegerler_txtHi
        ' Hesapla runs only when V brüt is non-zero, and only after all the inputs above have been
        ' filled in, so that it reads the restored values. When V brüt is 0 the computed boxes are
        ' left as the form shows them.
        If _SaveFile.__OzgulDegerler_txtVBrut <> 0 Then
            frmOdaYuksekligi.txtVBrut.Text = _SaveFile.__OzgulDegerler_txtVBrut
            frmOdaYuksekligi.Hesapla()
        End If
        frmOdaYuksekligi.WindowState = FormWindowState.Maximized
        frmOdaYuksekligi.Show()
    End Sub

    ''' <summary>
    ''' Page 21, heat bridges.
    ''' </summary>
    Public Sub IsiKoprusu_21()
        __Page = 21
        frmIsiKoprusu = New IsiKoprusu
        frmIsiKoprusu.MdiParent = Me
        ' The two strings saved by IsiKoprusuDataAktar rebuild the form's list and its other
        ' entries.
        frmIsiKoprusu.DegerleriYukle(_SaveFile.__IsiKoprusu_ListBoxString, _SaveFile.__IsiKoprusu_OtherString)
        frmIsiKoprusu.WindowState = FormWindowState.Maximized
        frmIsiKoprusu.Show()
    End Sub

    Public Sub ParametreDataAktar()
        If Not frmParametre Is Nothing Then
            ' Each empty text box is stored as 0; any other text is stored unchanged.
            Me._SaveFile._YogusmaP_txtDSBYic = IIf(frmParametre.txtDSBYic.Text = "", 0, frmParametre.txtDSBYic.Text)
            Me._SaveFile._YogusmaP_txtNemYIc = IIf(frmParametre.txtNemYIc.Text = "", 0, frmParametre.txtNemYIc.Text)
            Me._SaveFile._YogusmaP_txtSBKBYic = IIf(frmParametre.txtSBKBYic.Text = "", 0, frmParametre.txtSBKBYic.Text)
            Me._SaveFile._YogusmaP_txtTYic = IIf(frmParametre.txtTYic.Text = "", 0, frmParametre.txtTYic.Text)
        End If
        Try
            frmParametre = Nothing
        Catch ex As Exception
            frmParametre = Nothing
        End Try
    End Sub

    Public Sub YogusmaDataAktar()
        ' Each result dataset of the condensation form is copied by reference into its _SaveFile
        ' slot, and the field is cleared afterwards.
        If Not frmYogusma Is Nothing Then
            Me._SaveFile.Yogusma_DuvarDisHavayaAcikSonuc = Me.frmYogusma.dsDuvarDisHavayaAcikSonuc
            Me._SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc = Me.frmYogusma.dsDuvarTopragaTemasEdenSonuc
            Me._SaveFile.Yogusma_TavanCatiliKullanilanSonuc = Me.frmYogusma.dsTavanCatiliKullanilanSonuc
            Me._SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc = Me.frmYogusma.dsTavanCatiliKullanilmayanSonuc
            Me._SaveFile.Yogusma_TavanUzeriAcikSonuc = Me.frmYogusma.dsTavanUzeriAcikSonuc
            Me._SaveFile.Yogusma_TabanAcikGecitUzeriSonuc = Me.frmYogusma.dsTabanAcikGecitUzeriSonuc
            Me._SaveFile.Yogusma_TabanDisHavayaAcikSonuc = Me.frmYogusma.dsTabanTopragaTemasEdenSonuc
            Me._SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc = Me.frmYogusma.dsTabanIsititilmayanIcOrtamaBitisikSonuc
        End If

        Try
            frmYogusma = Nothing
        Catch ex As Exception
            frmYogusma = Nothing
        End Try
    End Sub

#End Region

#Region "Kontroller"

    Private Sub AnaForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim TestMessageBox As Integer
        ' MessageBoxOptions.DefaultDesktopOnly shows the box on the default desktop, and the
        ' Integer result is compared with the DialogResult values below.
        TestMessageBox = MessageBox.Show("Değişiklikleri kaydetip çıkmak istiyorsanız [Evet] e basınız." & vbCrLf & _
        "Değişiklikleri kaydetmeden çıkmak istiyorsanız [Hayır] a basınız." & vbCrLf & _
        "İşlemi iptal etmek istiyorsanız [İptal] tuşuna basınız.", "Dikkat", _
        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        ' Yes: the project is saved and the form closes, unless the save fails. Cancel: e.Cancel
        ' keeps the form open. No matches neither branch, so the form closes without saving.
        If TestMessageBox = DialogResult.Yes Then
            ' ProjeKaydedildiMi returning False keeps the main form open.
            If Not ProjeKaydedildiMi() Then e.Cancel = True
        ElseIf TestMessageBox = DialogResult.Cancel Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as any table in one of the eight material datasets checked below has at
    ''' least one row, and False when none do. Each dataset sits in its own Try, so an exception,
    ''' such as a dataset that is Nothing, only skips that dataset. For example, if every table is
    ''' empty except one row in Malzeme_TabanDisHavayaAcik, the seventh block returns True.
    ''' </summary>
    Public Function CheckDataSet() As Boolean
        CheckDataSet = False
        Try
            ' A dataset with no tables counts as empty, and the check goes on to the next dataset.
            If Me._SaveFile.Malzeme_DuvarDisHavayaAcik.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_DuvarDisHavayaAcik.Tables.Count - 1
                    If Me._SaveFile.Malzeme_DuvarDisHavayaAcik.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
            CheckDataSet = False
        End Try

        Try
            If Me._SaveFile.Malzeme_DuvarTopragaTemasEden.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_DuvarTopragaTemasEden.Tables.Count - 1
                    If Me._SaveFile.Malzeme_DuvarTopragaTemasEden.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
            CheckDataSet = False
        End Try

        Try
            If Me._SaveFile.Malzeme_TavanCatiliKullanilan.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_TavanCatiliKullanilan.Tables.Count - 1
                    If Me._SaveFile.Malzeme_TavanCatiliKullanilan.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
            CheckDataSet = False
        End Try

        Try
            If Me._SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables.Count - 1
                    If Me._SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        Try
            If Me._SaveFile.Malzeme_TavanUzeriAcik.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_TavanUzeriAcik.Tables.Count - 1
                    If Me._SaveFile.Malzeme_TavanUzeriAcik.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
            CheckDataSet = False
        End Try

        Try
            If Me._SaveFile.Malzeme_TabanAcikGecitUzeri.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_TabanAcikGecitUzeri.Tables.Count - 1
                    If Me._SaveFile.Malzeme_TabanAcikGecitUzeri.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
            CheckDataSet = False
        End Try

        Try
            If Me._SaveFile.Malzeme_TabanDisHavayaAcik.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_TabanDisHavayaAcik.Tables.Count - 1
                    If Me._SaveFile.Malzeme_TabanDisHavayaAcik.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        Try
            If Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables.Count = 0 Then
                CheckDataSet = False
            Else
                For I As Integer = 0 To Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables.Count - 1
                    If Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables(I).Rows.Count > 0 Then
                        Return True
                    Else
                        CheckDataSet = False
                    End If
                Next
            End If
        Catch ex As Exception
            CheckDataSet = False
        End Try
    End Function

    ''' <summary>
    ''' Runs MalzemeCheck, PencereCheck, KapiCheck and OdaYuksekligiCheck in that order and stops at
    ''' the first one that returns False. Only a failed room-height check also opens page 15 before
    ''' False is returned.
    ''' </summary>
    Public Function CheckForms() As Boolean
        Dim retForm As Boolean = True
        retForm = MalzemeCheck()
        If retForm = False Then
            Return False
        Else
            retForm = PencereCheck()
            If retForm = False Then
                Return False
            Else
                retForm = KapiCheck()
                If retForm = False Then
                    Return False
                Else
                    retForm = OdaYuksekligiCheck()
                    If retForm = False Then
                        OdaYuksekligi_15()
                        Return False
                    Else
                        Return retForm
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Compares the total window area in dsPencere with the sum of the areas entered for solar gain
    ''' in dsGunesIsiKazanci. Both sums are rounded to two decimals, and a message box names the
    ''' direction of any mismatch. For example, 10.004 and 10.001 both round to 10.00 and pass,
    ''' while 10.2 against 10.0 shows the first error.
    ''' </summary>
    Public Function PencereCheck() As Boolean
        Dim AlanToplami As Double = 0
        Dim GirilenToplam As Double = 0
        If Me._SaveFile.dsPencere.Tables.Count > 0 Then
            For z As Integer = 0 To Me._SaveFile.dsPencere.Tables.Count - 1
                ' Only the first row of each table is read, and only its column 0; tables with no
                ' rows and empty cells add nothing.
                If Me._SaveFile.dsPencere.Tables(z).Rows.Count > 0 Then
                    If Not Me._SaveFile.dsPencere.Tables(z).Rows(0).Item(0).ToString = "" Then
                        ' Adding the cell text to a Double converts it to a number with the
                        ' current culture.
                        AlanToplami = AlanToplami + Me._SaveFile.dsPencere.Tables(z).Rows(0).Item(0).ToString
                    End If
                End If
            Next
        End If

        Dim strgirdi As String

        ' Each table's first row holds in column 2 a "|"-separated string of which nine fields are
        ' summed. A table with no row, fewer than nine fields or a non-numeric field throws before
        ' the assignment, so the Catch skips that whole table rather than adding part of it.
        For I As Integer = 0 To Me._SaveFile.dsGunesIsiKazanci.Tables.Count - 1
            Try
                strgirdi = Me._SaveFile.dsGunesIsiKazanci.Tables(I).Rows(0).Item(2).ToString()
                ' Because GirilenToplam is a Double, each following string field is converted and
                ' added numerically rather than joined as text.
                GirilenToplam = GirilenToplam + Split(strgirdi, "|")(0) + Split(strgirdi, "|")(1) + Split(strgirdi, "|")(2) + _
                                Split(strgirdi, "|")(3) + Split(strgirdi, "|")(4) + Split(strgirdi, "|")(5) + Split(strgirdi, "|")(6) + _
                                Split(strgirdi, "|")(7) + Split(strgirdi, "|")(8)
            Catch ex As Exception
            End Try
        Next
        ' Rounding both sums to two decimals keeps small floating-point differences from failing
        ' the check.
        If Round(AlanToplami, 2) > Round(GirilenToplam, 2) Then
            MessageBox.Show("Toplam pencere alanı [Pencere Bilgileri] bölümünde girilen pencere alanları toplamından küçüktür. Lütfen girmiş olduğunuz değerleri kontrol ediniz...", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf Round(AlanToplami, 2) < Round(GirilenToplam, 2) Then
            MessageBox.Show("Toplam pencere alanı [Pencere Bilgileri] bölümünde girilen pencere alanları toplamından büyüktür. Lütfen girmiş olduğunuz değerleri kontrol ediniz...", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Return True
        End If
    End Function

#End Region

End Class
