' Fills lookup tables on the materials form, assigns menu icons, and copies saved project values
' into two report objects before handing each one to the report viewer on frmCizelgeProje. Values
' come from fields of _SaveFile and are written into formula fields of a newly created report.
' Each value is wrapped in double quotes, with any quote inside it doubled, so that the formula
' holds one string literal. The heat report first requires a numeric boiler efficiency and lower
' heating value, then derives the fuel amount and the per-area or per-volume demand from
' QToplamIsitmaİhtiyacı. Both report methods assign the same viewer's ReportSource, so the report
' set last replaces the earlier one.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.IO.File
Imports TS825.SaveProjects
Imports System.data.OleDb

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills picDikey slots 0 to 10 with img1 to img11 and picYatay slots 0 to 12 with imgY1 to
    ''' imgY13, so the controls can be reached by position. It then fills the two-column ImgIndeks
    ''' table. Column 0 holds a dotted section code and column 1 holds an image number, both as
    ''' strings.
    ''' </summary>
    Public Sub ImageIndeksDoldur()
        frmMalzeme.picDikey(0) = frmMalzeme.img1
        frmMalzeme.picDikey(1) = frmMalzeme.img2
        frmMalzeme.picDikey(2) = frmMalzeme.img3
        frmMalzeme.picDikey(3) = frmMalzeme.img4
        frmMalzeme.picDikey(4) = frmMalzeme.img5
        frmMalzeme.picDikey(5) = frmMalzeme.img6
        frmMalzeme.picDikey(6) = frmMalzeme.img7
        frmMalzeme.picDikey(7) = frmMalzeme.img8
        frmMalzeme.picDikey(8) = frmMalzeme.img9
        frmMalzeme.picDikey(9) = frmMalzeme.img10
        frmMalzeme.picDikey(10) = frmMalzeme.img11

        frmMalzeme.picYatay(0) = frmMalzeme.imgY1
        frmMalzeme.picYatay(1) = frmMalzeme.imgY2
        frmMalzeme.picYatay(2) = frmMalzeme.imgY3
        frmMalzeme.picYatay(3) = frmMalzeme.imgY4
        frmMalzeme.picYatay(4) = frmMalzeme.imgY5
        frmMalzeme.picYatay(5) = frmMalzeme.imgY6
        frmMalzeme.picYatay(6) = frmMalzeme.imgY7
        frmMalzeme.picYatay(7) = frmMalzeme.imgY8
        frmMalzeme.picYatay(8) = frmMalzeme.imgY9
        frmMalzeme.picYatay(9) = frmMalzeme.imgY10
        frmMalzeme.picYatay(10) = frmMalzeme.imgY11
        frmMalzeme.picYatay(11) = frmMalzeme.imgY12
        frmMalzeme.picYatay(12) = frmMalzeme.imgY13

        ' ImgIndeks rows run from 0 to 23. Codes are not unique per number: rows 4, 5, 7, 10, 11
        ' and 12 all map to "3", and rows 14, 17 and 22 all map to "5".
        frmMalzeme.ImgIndeks(0, 0) = "1"
        frmMalzeme.ImgIndeks(0, 1) = "0"


        frmMalzeme.ImgIndeks(1, 0) = "2.1"
        frmMalzeme.ImgIndeks(1, 1) = "1"

        frmMalzeme.ImgIndeks(2, 0) = "2.2"
        frmMalzeme.ImgIndeks(2, 1) = "2"


        frmMalzeme.ImgIndeks(3, 0) = "3"
        frmMalzeme.ImgIndeks(3, 1) = "1"

        'Isı Sistemleri
        frmMalzeme.ImgIndeks(4, 0) = "4.1"
        frmMalzeme.ImgIndeks(4, 1) = "3"


        frmMalzeme.ImgIndeks(5, 0) = "4.2"
        frmMalzeme.ImgIndeks(5, 1) = "3"


        frmMalzeme.ImgIndeks(6, 0) = "4.3"
        frmMalzeme.ImgIndeks(6, 1) = "13"

        frmMalzeme.ImgIndeks(7, 0) = "4.4"
        frmMalzeme.ImgIndeks(7, 1) = "3"


        frmMalzeme.ImgIndeks(8, 0) = "4.5"
        frmMalzeme.ImgIndeks(8, 1) = "12"


        frmMalzeme.ImgIndeks(9, 0) = "4.6"
        frmMalzeme.ImgIndeks(9, 1) = "12"

        frmMalzeme.ImgIndeks(10, 0) = "4.7"
        frmMalzeme.ImgIndeks(10, 1) = "3"

        frmMalzeme.ImgIndeks(11, 0) = "4.8"
        frmMalzeme.ImgIndeks(11, 1) = "3"

        frmMalzeme.ImgIndeks(12, 0) = "4.9"
        frmMalzeme.ImgIndeks(12, 1) = "3"

        frmMalzeme.ImgIndeks(13, 0) = "5"
        frmMalzeme.ImgIndeks(13, 1) = "4"


        frmMalzeme.ImgIndeks(14, 0) = "6"
        frmMalzeme.ImgIndeks(14, 1) = "5"


        frmMalzeme.ImgIndeks(15, 0) = "7"
        frmMalzeme.ImgIndeks(15, 1) = "7"

        frmMalzeme.ImgIndeks(16, 0) = "7.1"
        frmMalzeme.ImgIndeks(16, 1) = "6"


        frmMalzeme.ImgIndeks(17, 0) = "7.3"
        frmMalzeme.ImgIndeks(17, 1) = "5"

        frmMalzeme.ImgIndeks(18, 0) = "8"
        frmMalzeme.ImgIndeks(18, 1) = "8"

        frmMalzeme.ImgIndeks(19, 0) = "9.1"
        frmMalzeme.ImgIndeks(19, 1) = "9"

        frmMalzeme.ImgIndeks(20, 0) = "9.2"
        frmMalzeme.ImgIndeks(20, 1) = "10"

        frmMalzeme.ImgIndeks(21, 0) = "10"
        frmMalzeme.ImgIndeks(21, 1) = "11"

        'Yeni pencere özdeğerleri
        frmMalzeme.ImgIndeks(22, 0) = "5.5"
        frmMalzeme.ImgIndeks(22, 1) = "5"

        'Yeni Aydınlatma Malzemesi
        frmMalzeme.ImgIndeks(23, 0) = "9.2.2"
        frmMalzeme.ImgIndeks(23, 1) = "14"

    End Sub

    ''' <summary>
    ''' Each call gives a menu item the picture at the given position in OfficeMenus1. The positions
    ''' used here are not consecutive: 2, 3, 14 and 16 do not appear, and the list order does not
    ''' follow the numbers.
    ''' </summary>
    Public Sub OfficeMenuPictureAyarla()
        OfficeMenus1.AddPicture(mnProjeOlustur, 0)
        OfficeMenus1.AddPicture(mnAc, 1)
        OfficeMenus1.AddPicture(mnKapat, 17)
        OfficeMenus1.AddPicture(mnKaydet, 4)
        OfficeMenus1.AddPicture(mnFarkliKaydet, 15)
        OfficeMenus1.AddPicture(mnTumunuYazdir, 5)
        OfficeMenus1.AddPicture(mnKopyala, 6)
        OfficeMenus1.AddPicture(mnYapistir, 7)
        OfficeMenus1.AddPicture(mnMalzemeSil, 8)
        OfficeMenus1.AddPicture(mnBilesenEkle, 9)
        OfficeMenus1.AddPicture(mnBilesenkaydet, 10)
        OfficeMenus1.AddPicture(mnTumunuSil, 11)
        OfficeMenus1.AddPicture(mnVeriGuncelle, 12)
        OfficeMenus1.AddPicture(mnHelpdosyasi, 13)
        OfficeMenus1.AddPicture(mnCikis, 18)
        OfficeMenus1.AddPicture(mnSatirEkle, 19)
        OfficeMenus1.AddPicture(mnKes, 20)
        OfficeMenus1.AddPicture(mnKesitYazdir, 21)
    End Sub

    Private Sub AnaForm_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles MyBase.Layout

    End Sub


#Region "Cizelge 1 e Göre Şablonunu oluşturup Raporluycak"

    ''' <summary>
    ''' Builds the project information report. It walks every formula field of a new
    ''' RptProjeBilgileri and matches each FormulaName, written with braces and the @ sign, against
    ''' a fixed list. For each match it writes the corresponding saved project text as a quoted
    ''' literal. Formula fields not in the list keep whatever text the report was designed with.
    ''' </summary>
    Public Sub Cizelge1ProjeBilgileriRaporla()

        Dim i As Integer
        Dim raporProjeBilgileri As RptProjeBilgileri
        ' Holds a single double-quote character. It is used both to wrap each value and, doubled,
        ' to escape quotes inside it.
        Dim Tirnak As String = """" 'Tırnak Ekleme için 


        ' The local variable is always Nothing at this point, so a fresh report instance is
        ' created on every call and no values carry over from a previous run.
        If raporProjeBilgileri Is Nothing Then

            raporProjeBilgileri = New RptProjeBilgileri()
        End If

        ' The loop covers every formula field of the report. Only exact name matches are filled; a
        ' name that appears twice in the report would be filled each time it matches.
        For i = 0 To raporProjeBilgileri.DataDefinition.FormulaFields.Count - 1

            'Proje Sahibi Ad Soyad
            If raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldSahibi}" Then
                ' Example of the escaping: a saved name Ali "Usta" becomes "Ali ""Usta""", which
                ' the formula reads back as the original text including its quotes. An empty saved
                ' value becomes "" and prints as blank.
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtSahibi, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldKullanmaAmaci}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile.__OzgulDegerler_cmbBinalarText, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldKatAdedi}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtKatAdedi, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldIli}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile.__Proje_ilIDText, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldIlcesi}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile.__Proje_ilceIDText, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldMahallesi}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtMahalle, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldSokagi}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtSokak, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldPafta}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtPafta, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldAda}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtAda, Tirnak, Tirnak & Tirnak) & Tirnak


            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldParsel}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtParsel, Tirnak, Tirnak & Tirnak) & Tirnak


            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldAdiSoyadi}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtAdiSoyadi, Tirnak, Tirnak & Tirnak) & Tirnak
            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldUnvani}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtUnvani, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldSicilNo}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtSicilNo, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldKurulusu}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtKurulusu, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporProjeBilgileri.DataDefinition.FormulaFields(i).FormulaName = "{@fldImza}" Then
                raporProjeBilgileri.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtImza, Tirnak, Tirnak & Tirnak) & Tirnak


            End If
        Next


        ' Showing the report means assigning it to the viewer; this replaces whatever report the
        ' viewer held before.
        frmCizelgeProje.CryReportSection.ReportSource = raporProjeBilgileri

    End Sub


    ''' <summary>
    ''' Builds the heat identity report. It validates the heating system parameters, defaults the
    ''' fuel type, and computes the yearly fuel amount. It then fills the matching formula fields of
    ''' a new rptisibelgesi with quoted text before giving the report to the same viewer used for
    ''' the project report.
    ''' </summary>
    Public Sub CizelgeIsiKimlikBilgileriRaporla()

        Dim strMahalle As String
        Dim i As Integer
        Dim raporIsiBelgesi As rptisibelgesi
        Dim strYakitTuru As String
        Dim altIsilDegeri As String
        Dim kazanVerimi As String


        Dim Tirnak As String = """" 'Tırnak Ekleme için 

        ' Both parameters are read as strings from the saved project. They are converted with CDbl
        ' only after the numeric check below succeeds.
        kazanVerimi = _SaveFile._AmortismanP_txtKazanVerimi
        altIsilDegeri = _SaveFile._AmortismanP_txtAltIsilDegeri

        'althata zorunluluğu eklendi.
        If Not (IsNumeric(kazanVerimi) And IsNumeric(altIsilDegeri)) Then
            MessageBox.Show("Lütfen Isıtma Sitemi Parametreleri'ni tamamlayınız!", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Exit Sub
        End If


        ' An empty fuel type is treated as "Doğalgaz". This choice also controls the unit and
        ' exponent fields further down.
        strYakitTuru = _SaveFile._AmortismanP_txtYakitTuru
        If strYakitTuru = "" Then
            strYakitTuru = "Doğalgaz"
        End If

        ' Yearly fuel amount = total heating demand / (efficiency × lower heating value). For
        ' example, 100000 / (0.9 × 8250) = 100000 / 7425 ≈ 13.47. Because this is Double division,
        ' a zero in either parameter gives Infinity instead of raising an error.
        Dim yakitMiktari As Double = QToplamIsitmaİhtiyacı / (CDbl(kazanVerimi) * CDbl(altIsilDegeri))

        ' Joins the neighbourhood and the street with " - ". If both are empty, the result is
        ' still " - ".
        strMahalle = _SaveFile._Proje_txtMahalle & " - " & _SaveFile._Proje_txtSokak

        If raporIsiBelgesi Is Nothing Then
            raporIsiBelgesi = New rptisibelgesi()
        End If

        For i = 0 To raporIsiBelgesi.DataDefinition.FormulaFields.Count - 1
            'İşi KArnesi Projesinin Numarası numarası 
            If raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@PrjNo}" Then
                ' The project number field is always filled with the literal 1.
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & 1 & Tirnak
                'Ada ve Parsel Bilgileri
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@AdaParsel}" Then
                ' Ada and parsel are joined with "/" first and then escaped as one string. For
                ' example, ada 12 and parsel 5 give "12/5".
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile._Proje_txtAda & "/" & _SaveFile._Proje_txtParsel, Tirnak, Tirnak & Tirnak) & Tirnak
                'İşi KArnesi Projesinin Tanımı 
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@BinaTanimi}" Then
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile.__OzgulDegerler_cmbBinalarText, Tirnak, Tirnak & Tirnak) & Tirnak

            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@CaddeBinaNo}" Then
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(strMahalle, Tirnak, Tirnak & Tirnak) & Tirnak

                'Semt ve ilçe
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@SemtIlceIl}" Then
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & VB.Replace(_SaveFile.__Proje_ilIDText & "/" & _SaveFile.__Proje_ilceIDText, Tirnak, Tirnak & Tirnak) & Tirnak

                'Yakıt Türü 
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@YakitTuru}" Then
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & strYakitTuru & Tirnak

            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@Yakit}" Then
                ' "Doğalgaz" gets the unit "m" here and the exponent "3" in {@Us}. Any other fuel
                ' gets "kg" and an empty exponent.
                If strYakitTuru = "Doğalgaz" Then
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & "m" & Tirnak
                Else
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & "kg" & Tirnak
                End If
                'Üs Değerleri
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@Us}" Then
                If strYakitTuru = "Doğalgaz" Then
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & "3" & Tirnak
                Else
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & "" & Tirnak
                End If

                'm2 Metre Küpü olarak hesapla is seçilmiş ise
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@QUssuM2}" Then
                ' rdbBuyukYukseklik selects which column pair is filled. A value of 0 fills the m2
                ' fields ({@QUssuM2}, {@QM2}), and 1 fills the m3 fields ({@QUssuM3}, {@QM3}). The
                ' other pair gets a single space, and any other value blanks all four fields.
                If _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 0 Then
                    ' The "#,###.##" pattern adds grouping and at most two decimals, so 12345.678
                    ' is shown as 12,345.68, using the current culture's separators.
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & Format(_SaveFile.__OzgulDegerler_txtHesaplananQ, "#,###.##") & Tirnak
                Else
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & " " & Tirnak
                End If
                'm3 Metre Küpü olarak hesapla is seçilmiş ise
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@QUssuM3}" Then
                If _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 1 Then
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & Format(_SaveFile.__OzgulDegerler_txtHesaplananQ, "#,###.##") & Tirnak
                Else
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & " " & Tirnak
                End If
                'Yıllık Ortalama Isı İhtiyacı 
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@QM2}" Then
                If _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 0 Then
                    ' Per-area demand divides the total demand by 0.32 × VBrut, the same product
                    ' written unformatted to {@AnDegeri}. For example, Q = 50000 and VBrut = 1000
                    ' give An = 320 and QM2 ≈ 156.25.
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & Format(QToplamIsitmaİhtiyacı / (0.32 * _SaveFile.__OzgulDegerler_txtVBrut), "#,###.##") & Tirnak
                Else
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & " " & Tirnak
                End If
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@QM3}" Then
                If _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = 1 Then
                    ' Per-volume demand divides the total demand by VBrut alone. With the same
                    ' numbers, 50000 / 1000 = 50.
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & Format(QToplamIsitmaİhtiyacı / _SaveFile.__OzgulDegerler_txtVBrut, "#,###.##") & Tirnak
                Else
                    raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & " " & Tirnak
                End If

                'Yakıt Miktarı ( m3/yıl)
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@YakitMiktari}" Then
                ' Prints the fuel amount computed before the loop, using the same number pattern
                ' as the demand fields.
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & Format(yakitMiktari, "#,###.##") & Tirnak

                'Yakıt Kazanın A Alanı 
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@Atoplam}" Then
                ' The total area and VBrut are written as stored, without the number pattern used
                ' for the demand fields.
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & _SaveFile.__OzgulDegerler_txtAToplam & Tirnak

                'Vbrüt Değeri
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@VBrutDegeri}" Then
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & _SaveFile.__OzgulDegerler_txtVBrut & Tirnak


                'A Boluşk V Değeri
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@ABoluV}" Then
                ' The A/V value is passed through IK_TNM.TanimFonksiyonlari.FormatAyarla with 2 as
                ' its second argument before being quoted.
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & IK_TNM.TanimFonksiyonlari.FormatAyarla(_SaveFile.__OzgulDegerler_txtAV, 2) & Tirnak

                'An Değeri Sonuç
            ElseIf raporIsiBelgesi.DataDefinition.FormulaFields(i).FormulaName = "{@AnDegeri}" Then
                ' Unlike the other numeric fields, this product is concatenated as a raw Double,
                ' so it shows with all its decimals and no grouping.
                raporIsiBelgesi.DataDefinition.FormulaFields(i).Text = Tirnak & (0.32 * _SaveFile.__OzgulDegerler_txtVBrut) & Tirnak

            End If
        Next

        ' Assigns the heat report to the same viewer as the project report, so it replaces any
        ' report shown there.
        frmCizelgeProje.CryReportSection.ReportSource = raporIsiBelgesi

    End Sub
#End Region


End Class
