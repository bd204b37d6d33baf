' Reads a saved project text file into the form's _SaveFile store by splitting it into lines and
' addressing every value by its position. Index 0 carries a format marker and indices 1 to 19 hold
' the project details. From index 21 on, each line is tested against section markers: material
' layers, specific values, solar gains, doors, windows, condensation results, depreciation,
' condensation parameters and thermal bridges. Each matched section is then read at fixed offsets
' from its marker line. Parallel arrays pair each material or condensation section name with the
' DataSet it fills, so the shared index is what links a name to its target.
Partial Public Class AnaForm
    Inherits Form

#Region "DosyadanOku"

    ''' <summary>
    ''' Loads a saved project file into _SaveFile. Every value is addressed by its line index, so
    ''' the file layout must match these offsets exactly. Material and condensation DataSets are
    ''' appended to, not cleared, so they must be empty on entry. False when the file is not a
    ''' project (the message has been shown).
    ''' </summary>
    Public Function DosyadanOku(ByVal projeadi As String) As Boolean

        ' The nine material DataSets share their index with dsName, dsAU and dsAsm. A section
        ' whose header matches dsName(m) fills dsDataSetleri(m), dsAU(m) and dsAsm(m), so the four
        ' arrays must stay in the same order.
        Dim dsDataSetleri(8) As DataSet
        dsDataSetleri(0) = _SaveFile.Malzeme_DuvarDisHavayaAcik
        dsDataSetleri(1) = _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik
        dsDataSetleri(2) = _SaveFile.Malzeme_DuvarTopragaTemasEden
        dsDataSetleri(3) = _SaveFile.Malzeme_TavanUzeriAcik
        dsDataSetleri(4) = _SaveFile.Malzeme_TavanCatiliKullanilan
        dsDataSetleri(5) = _SaveFile.Malzeme_TavanCatiliKullanilmayan
        dsDataSetleri(6) = _SaveFile.Malzeme_TabanDisHavayaAcik
        dsDataSetleri(7) = _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik
        dsDataSetleri(8) = _SaveFile.Malzeme_TabanAcikGecitUzeri

        ' These are declared As Object, so calls such as Tables.Add on them are late-bound.
        ' dsAsm(0) to dsAsm(2) hold empty strings instead of DataSets. They are never used as
        ' DataSets because every dsAsm access below is guarded by m >= 3.
        Dim dsAU(8), dsAsm(8) As Object
        Dim dsName(8) As String
        dsName(0) = "dsDuvarDisHavayaAcik"
        dsName(1) = "dsDuvarIsitilmayanIcOrtamaBitisik"
        dsName(2) = "dsDuvarTopragaTemasEden"
        dsName(3) = "dsTavanUzeriAcik"
        dsName(4) = "dsTavanCatiliKullanilan"
        dsName(5) = "dsTavanCatiliKullanilmayan"
        dsName(6) = "dsTabanDisHavayaAcik"
        dsName(7) = "dsTabanIsitilmayanIcOrtamaBitisik"
        dsName(8) = "dsTabanAcikGecitUzeri"

        dsAU(0) = _SaveFile.Malzeme_DuvarDisHavayaAcikAU
        dsAU(1) = _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU
        dsAU(2) = _SaveFile.Malzeme_DuvarTopragaTemasEdenAU
        dsAU(3) = _SaveFile.Malzeme_TavanUzeriAcikAU
        dsAU(4) = _SaveFile.Malzeme_TavanCatiliKullanilanAU
        dsAU(5) = _SaveFile.Malzeme_TavanCatiliKullanilmayanAU
        dsAU(6) = _SaveFile.Malzeme_TabanDisHavayaAcikAU
        dsAU(7) = _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU
        dsAU(8) = _SaveFile.Malzeme_TabanAcikGecitUzeriAU

        dsAsm(0) = ""
        dsAsm(1) = ""
        dsAsm(2) = ""
        dsAsm(3) = _SaveFile.Malzeme_TavanUzeriAcikASM
        dsAsm(4) = _SaveFile.Malzeme_TavanCatiliKullanilanASM
        dsAsm(5) = _SaveFile.Malzeme_TavanCatiliKullanilmayanASM
        dsAsm(6) = _SaveFile.Malzeme_TabanDisHavayaAcikASM
        dsAsm(7) = _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikASM
        dsAsm(8) = _SaveFile.Malzeme_TabanAcikGecitUzeriASM


        ' A section whose header matches dsSonucName(i) is written into dsSonuc(i), so the pairing
        ' is purely by array index and not by the text of the names.
        Dim dsSonuc(7) As Object
        Dim dsSonucName(7) As Object
        dsSonucName(0) = "dsDuvarDisHavayaAcikSonuc"
        dsSonucName(1) = "dsDuvarTopragaTemasEdenSonuc"
        dsSonucName(2) = "dsTavanUzeriAcikSonuc"
        dsSonucName(3) = "dsTavanCatiliKullanilanSonuc"
        dsSonucName(4) = "dsTavanCatiliKullanilmayanSonuc"
        dsSonucName(5) = "dsTabanAcikGecitUzeriSonuc"
        dsSonucName(6) = "dsTabanIsititilmayanIcOrtamaBitisikSonuc"
        dsSonucName(7) = "dsTabanTopragaTemasEdenSonuc"

        dsSonuc(0) = _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc
        dsSonuc(1) = _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc
        dsSonuc(2) = _SaveFile.Yogusma_TavanUzeriAcikSonuc
        dsSonuc(3) = _SaveFile.Yogusma_TavanCatiliKullanilanSonuc
        dsSonuc(4) = _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc
        dsSonuc(5) = _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc
        dsSonuc(6) = _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc
        dsSonuc(7) = _SaveFile.Yogusma_TabanDisHavayaAcikSonuc


        Dim k, m As Short
        ' The reader is closed as soon as the whole text has been read, so parsing does not hold
        ' it open.
        Dim dosya As IO.TextReader = IO.File.OpenText(projeadi)
        Dim strIcerik As String = dosya.ReadToEnd
        dosya.Close()

        ' Each element is one line of the file, and every later offset indexes into this array.
        ' The file must therefore use vbNewLine line breaks, or the whole text ends up as a single
        ' element.
        Dim parcalanmis As Array = Split(strIcerik, vbNewLine)

        ' The first line must contain "::". Without it, the file is treated as an old version.
        If UBound(Split(parcalanmis(0), "::")) >= 1 AndAlso Split(parcalanmis(0), "::")(1) = "valtevan" Then
            ' Index 1 must be the "ProjeBilgileri" header, and indices 2 to 19 map one-to-one onto
            ' the project fields below. Index 20 is not read, and section scanning starts at 21.
            If parcalanmis(1) = "ProjeBilgileri" Then
                _SaveFile._Proje_txtSahibi = parcalanmis(2)
                _SaveFile._Proje_txtKatAdedi = parcalanmis(3)
                _SaveFile._Proje_txtAdiSoyadi = parcalanmis(4)
                _SaveFile._Proje_txtUnvani = parcalanmis(5)
                _SaveFile._Proje_txtSicilNo = parcalanmis(6)
                _SaveFile._Proje_txtKurulusu = parcalanmis(7)
                _SaveFile._Proje_cmbilID = parcalanmis(8)
                _SaveFile._Proje_cmbilceID = parcalanmis(9)
                _SaveFile._Proje_txtMahalle = parcalanmis(10)
                _SaveFile._Proje_txtSokak = parcalanmis(11)
                _SaveFile._Proje_txtPafta = parcalanmis(12)
                _SaveFile._Proje_txtAda = parcalanmis(13)
                _SaveFile._Proje_txtParsel = parcalanmis(14)
                _SaveFile._Proje_txtImza = parcalanmis(15)
                _SaveFile.__Proje_ilIDText = parcalanmis(16)
                _SaveFile.__Proje_ilceIDText = parcalanmis(17)
                _SaveFile._Proje_txtAmortismanUP = parcalanmis(18)
                _SaveFile._Proje_EnerjiKazanciTipiP = parcalanmis(19)
            Else
                ' Only the project fields above can have been set at this point, so returning
                ' False here leaves every DataSet untouched.
                MessageBox.Show("Dosya formatı hatalı! Proje Bilgilerine ulaşılamadı. ", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                Return False
            End If

            ' Every line is visited one at a time, including lines inside a section already read,
            ' so a section body must never contain a line that equals another section's marker.
            ' Exceptions raised outside the Try blocks propagate to the caller and leave _SaveFile
            ' partly filled.
            For k = 21 To parcalanmis.Length - 1
                ' All nine material section names are at least 15 characters long, so shorter
                ' lines cannot match and skip the name loop. This check gates only the material
                ' loop; the other markers are tested on every line.
                If CStr(parcalanmis(k)).Length >= 15 Then
                    For m = 0 To 8
                        ' The header line has the form "name::tableCount". Each table that follows
                        ' starts with a "tableName::layerCount" line and three lines for area,
                        ' computed U and image. After those come layerCount layer lines.
                        If Split(parcalanmis(k), "::")(0) = dsName(m) Then

                            Dim yenihucre As Short = 1
                            ' The count is a string, so subtracting 1 converts it late-bound to a
                            ' number before Math.Round. For example, "3" gives iii = 0 to 2, which
                            ' adds three tables, and "0" gives an empty loop.
                            For iii = 0 To Math.Round(Split(parcalanmis(k), "::")(1) - 1)
                                Dim dsCopyTable As New DataTable
                                dsCopyTable.Columns.Add("Alan") : dsCopyTable.Columns.Add("HesaplananU") : dsCopyTable.Columns.Add("Image")

                                ' Each pass adds exactly one table, so Tables(iii) addresses the
                                ' table just added only while the DataSet started empty.
                                dsAU(m).Tables.Add(dsCopyTable.Copy)

                                Dim dsRow2 As DataRow
                                dsRow2 = dsAU(m).Tables(iii).NewRow

                                dsRow2(0) = parcalanmis(k + yenihucre + 1)
                                dsRow2(1) = parcalanmis(k + yenihucre + 2)
                                dsRow2(2) = parcalanmis(k + yenihucre + 3)

                                dsAU(m).Tables(iii).Rows.Add(dsRow2)


                                Dim dsDataTable As New DataTable
                                dsDataTable.Columns.Add("No") : dsDataTable.Columns.Add("d(m)")
                                dsDataTable.Columns.Add("Malzeme Adı") : dsDataTable.Columns.Add("Lamda(W/mK)") : dsDataTable.Columns.Add("µ")
                                dsDataSetleri(m).Tables.Add(dsDataTable.Copy)
                                ' The table is named from the first field of its
                                ' "tableName::layerCount" header line.
                                dsDataSetleri(m).Tables(iii).TableName = Split(parcalanmis(k + yenihucre), "::")(0)

                                Dim dsTable2 As New DataTable
                                dsTable2.Columns.Add("Li") : dsTable2.Columns.Add("BilesenAdi")

                                ' A Li table is added for every table index of a ceiling or floor
                                ' section, even when no layer carries a Li value. This keeps
                                ' dsAsm(m).Tables(iii) aligned with the layer table of the same
                                ' index.
                                If m >= 3 Then
                                    dsAsm(m).tables.add(dsTable2.copy)
                                End If

                                Dim ki As Short
                                Dim dsRow As DataRow

                                For ki = 0 To Math.Round(Split(parcalanmis(k + yenihucre), "::")(1) - 1)
                                    dsRow = dsDataSetleri(m).Tables(iii).NewRow
                                    ' A layer line sits after the header and the three
                                    ' area/U/image lines, at k + yenihucre + 4 + ki. Fields 2 to 6
                                    ' are No, thickness, name, lambda and µ, and field 7 is Li, or
                                    ' "?" when there is none.
                                    Dim dsVar As Array = Split(parcalanmis(k + yenihucre + ki + 4), "::")

                                    dsRow(0) = dsVar(2)
                                    dsRow(1) = dsVar(3)
                                    ' In the file, "##" stands for an apostrophe in material
                                    ' names, so it is turned back here and again for the Li table.
                                    dsRow(2) = Replace(dsVar(4), "##", "'")
                                    dsRow(3) = dsVar(5)
                                    dsRow(4) = dsVar(6)

                                    dsDataSetleri(m).Tables(iii).Rows.Add(dsRow)

                                    ' And evaluates both operands, so dsVar(7) is read for wall
                                    ' sections as well. Every layer line therefore needs at least
                                    ' eight fields.
                                    If m >= 3 And dsVar(7) <> "?" Then

                                        ' The Li table is named with its 1-based position, for
                                        ' example "2" for iii = 1. It gets this name only when at
                                        ' least one of its layers has a Li value.
                                        dsAsm(m).Tables(iii).Tablename = CStr(iii + 1)

                                        Dim dsAsmRow As DataRow = dsAsm(m).Tables(iii).NewRow

                                        dsAsmRow(0) = dsVar(7)
                                        dsAsmRow(1) = Replace(dsVar(4), "##", "'")

                                        dsAsm(m).Tables(iii).Rows.Add(dsAsmRow)

                                    End If

                                Next


                                ' This moves past the header, the three area/U/image lines and all
                                ' layer lines. For example, with yenihucre = 1 and 2 layers it
                                ' becomes 1 + 2 + 4 = 7, which is where the next table's header
                                ' line sits.
                                yenihucre = yenihucre + (Split(parcalanmis(k + yenihucre), "::")(1) + 4)

                                dsRow = Nothing
                                dsCopyTable = Nothing
                                dsDataTable = Nothing
                                dsTable2 = Nothing

                            Next
                        End If
                    Next
                End If

                ' The line right after the marker is not read. The fields are not in storage
                ' order: k+5 is total area, k+6 is gross volume and k+7 is the A/V value. Numeric
                ' fields that are empty become 0; for example, an empty line at k+8 stores 0 in
                ' txtTi.
                If parcalanmis(k) = "Ozguldegerler" Then
                    _SaveFile.__OzgulDegerler_cmbBinalar = parcalanmis(k + 2)
                    _SaveFile.__OzgulDegerler_rdbBuyukYukseklik = parcalanmis(k + 3)
                    _SaveFile.__OzgulDegerler_rdbDogal = parcalanmis(k + 4)
                    _SaveFile.__OzgulDegerler_txtAToplam = IIf(parcalanmis(k + 5) = "", 0, parcalanmis(k + 5))
                    _SaveFile.__OzgulDegerler_txtAV = IIf(parcalanmis(k + 7) = "", 0, parcalanmis(k + 7))
                    _SaveFile.__OzgulDegerler_txtTi = IIf(parcalanmis(k + 8) = "", 0, parcalanmis(k + 8))
                    _SaveFile.__OzgulDegerler_txtHi = IIf(parcalanmis(k + 9) = "", 0, parcalanmis(k + 9))
                    _SaveFile.__OzgulDegerler_txtNh = IIf(parcalanmis(k + 10) = "", 0, parcalanmis(k + 10))
                    _SaveFile.__OzgulDegerler_txtHh = IIf(parcalanmis(k + 11) = "", 0, parcalanmis(k + 11))
                    _SaveFile.__OzgulDegerler_txtH = IIf(parcalanmis(k + 12) = "", 0, parcalanmis(k + 12))
                    _SaveFile.__OzgulDegerler_txtVBrut = IIf(parcalanmis(k + 6) = "", 0, parcalanmis(k + 6))
                    _SaveFile.__OzgulDegerler_txtHesaplananQ = IIf(parcalanmis(k + 13) = "", 0, parcalanmis(k + 13))

                    _SaveFile.__OzgulDegerler_cmbBinalarText = parcalanmis(k + 14)

                End If


                ' k+1 is skipped, and k+2 holds the number of four-line blocks that follow from
                ' k+3. Each block holds the R, G and AP strings and then the table name. For
                ' example, a count of 2 reads k+3 to k+6 and k+7 to k+10.
                If parcalanmis(k) = "Gunesdegerleri" Then

                    ' The count is a string compared with 0 late-bound. Existing solar tables are
                    ' replaced only when the count is nonzero; a zero count leaves them as they
                    ' were.
                    If parcalanmis(k + 2) <> 0 Then
                        Dim intToplamCopyTable, intToplamRow As Integer
                        intToplamCopyTable = parcalanmis(k + 2)
                        intToplamRow = k + 3

                        _SaveFile.dsGunesIsiKazanci.Tables.Clear()
                        Dim dsGunesIsiKazanci As New DataTable
                        dsGunesIsiKazanci.Columns.Add("RDegeri", Type.GetType("System.String"))
                        dsGunesIsiKazanci.Columns.Add("GDegeri", Type.GetType("System.String"))
                        dsGunesIsiKazanci.Columns.Add("APDegeri", Type.GetType("System.String"))

                        Dim dsGunesRow As DataRow
                        ' A single working row is created with default strings, so that Rows(0)
                        ' exists to be overwritten by each block below.
                        dsGunesRow = dsGunesIsiKazanci.NewRow

                        dsGunesRow(0) = "1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8"
                        dsGunesRow(1) = "1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85"
                        dsGunesRow(2) = "0|0|0|0|0|0|0|0|0"


                        dsGunesIsiKazanci.Rows.Add(dsGunesRow)
                        dsGunesRow = Nothing

                        ' The same working table and row are reused for every block. Copy
                        ' snapshots the table, so later blocks do not change tables already added.
                        For i As Integer = 1 To intToplamCopyTable
                            Try
                                dsGunesIsiKazanci.TableName = parcalanmis(intToplamRow + 3)

                                dsGunesRow = dsGunesIsiKazanci.Rows(0)

                                dsGunesRow(0) = parcalanmis(intToplamRow)
                                dsGunesRow(1) = parcalanmis(intToplamRow + 1)
                                dsGunesRow(2) = parcalanmis(intToplamRow + 2)

                                _SaveFile.dsGunesIsiKazanci.Tables.Add(dsGunesIsiKazanci.Copy)

                            Catch ex As Exception

                            End Try

                            intToplamRow = intToplamRow + 4
                        Next

                        dsGunesIsiKazanci = Nothing
                    End If
                End If


                ' The header line is "dsIstKapi::groupCount". Each group then takes three lines:
                ' "groupName::count", A and U.
                If Split(parcalanmis(k), "::")(0) = "dsIstKapi" Then
                    ' Only the first group's count is tested, so the section is loaded only when
                    ' that count is above zero.
                    If Split(parcalanmis(k + 1), "::")(1) > 0 Then
                        ' Clear removes the rows and Tables.Clear the tables themselves, so the
                        ' loaded groups replace whatever the set held before.
                        _SaveFile.dsIstKapi.Clear()
                        Try
                            ' All tables are removed. Tables(i) below assumes the collection is
                            ' empty afterwards.
                            _SaveFile.dsIstKapi.Tables.Clear()
                        Catch EX As Exception
                        End Try

                        Dim p As Short = 1
                        For i As Short = 0 To CInt(Split(parcalanmis(k), "::")(1)) - 1
                            ' Tables(i) assumes each earlier group has added exactly one table, so
                            ' that group i's table sits at index i.
                            If CInt(Split(parcalanmis(k + p), "::")(1)) > 0 Then
                                For r As Short = 0 To CInt(Split(parcalanmis(k + p), "::")(1)) - 1
                                    Dim dsIstKapi As New DataTable
                                    dsIstKapi.Columns.Add("A")
                                    dsIstKapi.Columns.Add("U")

                                    _SaveFile.dsIstKapi.Tables.Add(dsIstKapi.Copy)

                                    Dim dsIstKapiRow As DataRow
                                    dsIstKapiRow = _SaveFile.dsIstKapi.Tables(i).NewRow

                                    dsIstKapiRow(0) = parcalanmis(k + p + 1)
                                    dsIstKapiRow(1) = parcalanmis(k + p + 2)

                                    _SaveFile.dsIstKapi.Tables(i).Rows.Add(dsIstKapiRow)

                                    dsIstKapi = Nothing
                                Next
                                _SaveFile.dsIstKapi.Tables(i).Tablename = Split(parcalanmis(k + p), "::")(0)

                            End If
                            ' p advances by three whether or not the group had entries, so the
                            ' next group's header is always three lines further on.
                            p = p + 3
                        Next

                    End If
                End If
                ' This uses the same three-line group layout and the same rules as the dsIstKapi
                ' section above, but fills _SaveFile.dsKapi.
                If Split(parcalanmis(k), "::")(0) = "dsKapi" Then
                    If Split(parcalanmis(k + 1), "::")(1) > 0 Then
                        _SaveFile.dsKapi.Clear()
                        Try
                            _SaveFile.dsKapi.Tables.Clear()
                        Catch EX As Exception
                        End Try

                        Dim p As Short = 1
                        For i As Short = 0 To CInt(Split(parcalanmis(k), "::")(1)) - 1
                            ' As with the dsIstKapi section, Tables(i) relies on one table having
                            ' been added for each earlier group.
                            If CInt(Split(parcalanmis(k + p), "::")(1)) > 0 Then
                                For r As Short = 0 To CInt(Split(parcalanmis(k + p), "::")(1)) - 1
                                    Dim dsKapi As New DataTable
                                    dsKapi.Columns.Add("A")
                                    dsKapi.Columns.Add("U")

                                    _SaveFile.dsKapi.Tables.Add(dsKapi.Copy)

                                    Dim dsKapiRow As DataRow
                                    dsKapiRow = _SaveFile.dsKapi.Tables(i).NewRow

                                    dsKapiRow(0) = parcalanmis(k + p + 1)
                                    dsKapiRow(1) = parcalanmis(k + p + 2)

                                    _SaveFile.dsKapi.Tables(i).Rows.Add(dsKapiRow)

                                    dsKapi = Nothing
                                Next
                                _SaveFile.dsKapi.Tables(i).Tablename = Split(parcalanmis(k + p), "::")(0)

                            End If
                            ' For example, the group at p = 1 occupies k+1 to k+3, and the next
                            ' group's header is at k+4.
                            p = p + 3
                        Next

                    End If
                End If
                If Split(parcalanmis(k), "::")(0) = "dsIstPencere" Then
                    ' Loading depends on the first group's count, read from k+1, being above zero;
                    ' otherwise the existing window tables stay in place.
                    If Split(parcalanmis(k + 1), "::")(1) > 0 Then
                        _SaveFile.dsIstPencere.Clear()
                        Try
                            _SaveFile.dsIstPencere.Tables.Clear()
                        Catch EX As Exception
                        End Try

                        ' Each window group is seven lines: "name::count", then A, U, Image, Name,
                        ' Satir, Sutun. A group with count 0 (a window page left empty) adds no
                        ' table and is not named.
                        Dim p As Short = 1
                        For i As Short = 0 To CInt(Split(parcalanmis(k), "::")(1)) - 1
                            ' Tables(i) assumes one table per earlier group, so group i's table
                            ' sits at index i.
                            For r As Short = 0 To CInt(Split(parcalanmis(k + p), "::")(1)) - 1
                                Dim dsIstPencere As New DataTable
                                dsIstPencere.Columns.Add("A")
                                dsIstPencere.Columns.Add("U")
                                dsIstPencere.Columns.Add("Image")
                                dsIstPencere.Columns.Add("Name")
                                dsIstPencere.Columns.Add("Satir")
                                dsIstPencere.Columns.Add("Sutun")

                                _SaveFile.dsIstPencere.Tables.Add(dsIstPencere.Copy)

                                Dim dsIstPencereRow As DataRow
                                dsIstPencereRow = _SaveFile.dsIstPencere.Tables(i).NewRow

                                dsIstPencereRow(0) = parcalanmis(k + p + 1)
                                dsIstPencereRow(1) = parcalanmis(k + p + 2)
                                dsIstPencereRow(2) = parcalanmis(k + p + 3)
                                dsIstPencereRow(3) = parcalanmis(k + p + 4)
                                dsIstPencereRow(4) = parcalanmis(k + p + 5)
                                dsIstPencereRow(5) = parcalanmis(k + p + 6)


                                _SaveFile.dsIstPencere.Tables(i).Rows.Add(dsIstPencereRow)

                                dsIstPencereRow = Nothing
                                dsIstPencere = Nothing

                            Next
                            If CInt(Split(parcalanmis(k + p), "::")(1)) > 0 Then _SaveFile.dsIstPencere.Tables(i).Tablename = Split(parcalanmis(k + p), "::")(0)

                            ' For example, groups start at k+1, k+8, k+15, and so on.
                            p = p + 7

                        Next

                    End If
                End If

                ' This fills _SaveFile.dsPencere using the same seven-line group layout and rules
                ' as the dsIstPencere section above.
                If Split(parcalanmis(k), "::")(0) = "dsPencere" Then
                    If Split(parcalanmis(k + 1), "::")(1) > 0 Then
                        _SaveFile.dsPencere.Clear()
                        Try
                            _SaveFile.dsPencere.Tables.Clear()
                        Catch EX As Exception
                        End Try

                        Dim p As Short = 1
                        For i As Short = 0 To CInt(Split(parcalanmis(k), "::")(1)) - 1
                            ' A group whose count is 0 skips this loop, adds no table and gets no
                            ' name, but still advances p by seven.
                            For r As Short = 0 To CInt(Split(parcalanmis(k + p), "::")(1)) - 1
                                Dim dsPencere As New DataTable
                                dsPencere.Columns.Add("A")
                                dsPencere.Columns.Add("U")
                                dsPencere.Columns.Add("Image")
                                dsPencere.Columns.Add("Name")
                                dsPencere.Columns.Add("Satir")
                                dsPencere.Columns.Add("Sutun")

                                _SaveFile.dsPencere.Tables.Add(dsPencere.Copy)

                                Dim dsPencereRow As DataRow
                                dsPencereRow = _SaveFile.dsPencere.Tables(i).NewRow

                                dsPencereRow(0) = parcalanmis(k + p + 1)
                                dsPencereRow(1) = parcalanmis(k + p + 2)
                                dsPencereRow(2) = parcalanmis(k + p + 3)
                                dsPencereRow(3) = parcalanmis(k + p + 4)
                                dsPencereRow(4) = parcalanmis(k + p + 5)
                                dsPencereRow(5) = parcalanmis(k + p + 6)


                                _SaveFile.dsPencere.Tables(i).Rows.Add(dsPencereRow)

                                dsPencereRow = Nothing
                                dsPencere = Nothing
                            Next
                            ' The table is named from its group header only when the group added a
                            ' table.
                            If CInt(Split(parcalanmis(k + p), "::")(1)) > 0 Then _SaveFile.dsPencere.Tables(i).Tablename = Split(parcalanmis(k + p), "::")(0)

                            p = p + 7

                        Next

                    End If
                End If


                ' A condensation result section has the header "name::groupCount". Each group then
                ' takes two lines: "tableName::count" and a single UserValue.
                For i As Short = 0 To 7
                    If Split(parcalanmis(k), "::")(0) = dsSonucName(i) Then
                        ' As with the door and window sections, only the first group's count is
                        ' tested before anything is loaded.
                        If Split(parcalanmis(k + 1), "::")(1) > 0 Then


                            Dim toplamHucre As Short = 1


                            For h As Short = 0 To CInt(Split(parcalanmis(k), "::")(1)) - 1
                                For l As Short = 0 To CInt(Split(parcalanmis(k + toplamHucre), "::")(1)) - 1
                                    Dim yenidsTable As New DataTable
                                    yenidsTable.Columns.Add("UserValue", Type.GetType("System.String"))

                                    ' These tables are appended without clearing first, so
                                    ' Tables(h) reaches the right table only if dsSonuc(i) started
                                    ' empty.
                                    dsSonuc(i).Tables.Add(yenidsTable.Copy)

                                    Dim yenidsRow As DataRow
                                    yenidsRow = dsSonuc(i).Tables(h).NewRow

                                    yenidsRow(0) = parcalanmis(k + toplamHucre + 1)


                                    dsSonuc(i).Tables(h).Rows.Add(yenidsRow)

                                    yenidsTable = Nothing

                                    yenidsRow = Nothing
                                Next
                                dsSonuc(i).Tables(h).TableName = Split(parcalanmis(k + toplamHucre), "::")(0)

                                ' For example, groups sit at k+1/k+2, k+3/k+4, and so on.
                                toplamHucre = toplamHucre + 2
                            Next
                        End If
                    End If
                Next

                ' All eleven values sit on the single line after the marker, separated by "::".
                ' Field 10, the fuel type, comes after the seven calculated values 4 to 9 even
                ' though it is assigned with the input fields.
                If parcalanmis(k) = "Amortisman" Then
                    _SaveFile._AmortismanP_txtKazanVerimi = Split(parcalanmis(k + 1), "::")(0)
                    _SaveFile._AmortismanP_txtAltIsilDegeri = Split(parcalanmis(k + 1), "::")(1)
                    _SaveFile._AmortismanP_txtBirimFiyati = Split(parcalanmis(k + 1), "::")(2)
                    _SaveFile._AmortismanP_txtEnflasyonOrani = Split(parcalanmis(k + 1), "::")(3)
                    _SaveFile._AmortismanP_txtYakitTuru = Split(parcalanmis(k + 1), "::")(10)
                    _SaveFile._Amortisman_txtMYalitim = Split(parcalanmis(k + 1), "::")(4)
                    _SaveFile._Amortisman_txtQYalitimli = Split(parcalanmis(k + 1), "::")(5)
                    _SaveFile._Amortisman_txtQYalitimsiz = Split(parcalanmis(k + 1), "::")(6)
                    _SaveFile._Amortisman_txtMY = Split(parcalanmis(k + 1), "::")(7)
                    _SaveFile._Amortisman_txtDQ = Split(parcalanmis(k + 1), "::")(8)
                    _SaveFile._Amortisman_txtToplamFiyat = Split(parcalanmis(k + 1), "::")(9)
                End If

                ' The four indoor condensation inputs share one "::"-separated line, and an empty
                ' field is stored as 0.
                If parcalanmis(k) = "YogusmaParametreleri" Then
                    _SaveFile._YogusmaP_txtDSBYic = IIf(Split(parcalanmis(k + 1), "::")(0) = "", 0, Split(parcalanmis(k + 1), "::")(0))
                    _SaveFile._YogusmaP_txtNemYIc = IIf(Split(parcalanmis(k + 1), "::")(1) = "", 0, Split(parcalanmis(k + 1), "::")(1))
                    _SaveFile._YogusmaP_txtSBKBYic = IIf(Split(parcalanmis(k + 1), "::")(2) = "", 0, Split(parcalanmis(k + 1), "::")(2))
                    _SaveFile._YogusmaP_txtTYic = IIf(Split(parcalanmis(k + 1), "::")(3) = "", 0, Split(parcalanmis(k + 1), "::")(3))
                End If

                'Isı Köprüleri
                If Split(parcalanmis(k), "::")(0) = "Isikoprusu" Then
                    ' Only the first "::" field of the marker line is compared, so the marker line
                    ' may carry extra fields. The two strings are stored as they are, and an empty
                    ' k+3 becomes 0.
                    _SaveFile.__IsiKoprusu_ListBoxString = parcalanmis(k + 1)
                    _SaveFile.__IsiKoprusu_OtherString = parcalanmis(k + 2)
                    _SaveFile.__IsiKoprusu_IsiKoprusuGetir = IIf(parcalanmis(k + 3) = "", 0, parcalanmis(k + 3))
                End If



            Next

        Else
            ' This branch is reached when index 0 has no "::" or its second field is not the
            ' expected marker. Nothing has been loaded at that point.
            MessageBox.Show("Dosya Solrarex programının eski versiyonu ile oluşturulmuştur. İşlem iptal edildi.", "Dosya Okunamadı", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        ' True is returned once the scan finishes, whether or not any section markers were found.
        Return True
    End Function
#End Region

End Class
