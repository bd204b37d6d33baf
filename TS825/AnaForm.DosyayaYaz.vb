' Writes the whole project held in _SaveFile, plus ProjeIDs, to a plain text file at the path the
' caller gives. The file is a fixed sequence of sections, and each section opens with a marker
' line such as ProjeBilgileri, Formlar, Ozguldegerler or Amortisman. Scalar values go one per line
' or are joined with ::. Each DataSet is written as a name::tableCount line, then for each table a
' tableName::rowCount line and a fixed number of lines or :: fields per row. Nothing marks where a
' section ends, so a reader can parse the file only by taking sections, counts and field positions
' in exactly this order. _SaveFile is only read, never changed.
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Math
Imports System.runtime.InteropServices

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serializes the current project to projeadi, creating the file or replacing an existing one.
    ''' All writes sit inside Try, so Finally closes the file even when a write throws. There is no
    ''' Catch, so such an exception still reaches the caller and the message box at the end is
    ''' skipped. In that case the file keeps only the lines written before the failure.
    ''' </summary>
    Public Sub DosyayaYaz(ByVal projeadi As String)
        ' Get a StreamWriter to write with.
        Dim str As String
        ' apDegeri, gDegeri, rDegeri and tabloadi receive the first-row values and the name of
        ' each dsGunesIsiKazanci table; they are overwritten on every pass of that loop.
        Dim apDegeri As String
        Dim str3 As String
        Dim str4 As String
        Dim str5 As String
        Dim gDegeri As String
        ' num indexes the tables in every DataSet loop below. As an Int16 it holds at most 32767,
        ' so a loop bound above that cannot be converted to it.
        Dim num As Int16
        Dim tabloadi As String
        ' Table count of dsGunesIsiKazanci, written ahead of its groups so a reader knows how many
        ' four-line groups to expect.
        Dim tabloSayisi As Integer
        Dim rDegeri As String
        ' CreateText opens the file for UTF-8 text and truncates any existing file of that name.
        ' It sits before Try because, if it fails, there is no writer for Finally to close.
        Dim sw As System.IO.TextWriter = System.IO.File.CreateText(projeadi)
        Try
        ' DosyadanOku splits on CR LF, so every line ends with it on any system.
        sw.NewLine = vbNewLine

        ' Write file header.
        sw.WriteLine(Replace(projeadi, IK_TNM.TanimFonksiyonlari.AppPath, "") & "::valtevan")

        ' Write the Proje Bilgileri.
        sw.WriteLine("ProjeBilgileri")
        ' Eighteen project values follow, one per line, with no labels, so only their position
        ' identifies them. Adding, removing or moving a line here shifts every value after it for
        ' whatever reads the file back.
        sw.WriteLine(_SaveFile._Proje_txtSahibi)
        sw.WriteLine(_SaveFile._Proje_txtKatAdedi)
        sw.WriteLine(_SaveFile._Proje_txtAdiSoyadi)
        sw.WriteLine(_SaveFile._Proje_txtUnvani)
        sw.WriteLine(_SaveFile._Proje_txtSicilNo)
        sw.WriteLine(_SaveFile._Proje_txtKurulusu)
        sw.WriteLine(_SaveFile._Proje_cmbilID)
        sw.WriteLine(_SaveFile._Proje_cmbilceID)
        sw.WriteLine(_SaveFile._Proje_txtMahalle)
        sw.WriteLine(_SaveFile._Proje_txtSokak)
        sw.WriteLine(_SaveFile._Proje_txtPafta)
        sw.WriteLine(_SaveFile._Proje_txtAda)
        sw.WriteLine(_SaveFile._Proje_txtParsel)
        sw.WriteLine(_SaveFile._Proje_txtImza)
        ' The text values that belong with _Proje_cmbilID and _Proje_cmbilceID are written here,
        ' after the signature field rather than next to the IDs, so a reader must look for them at
        ' these two positions.
        sw.WriteLine(_SaveFile.__Proje_ilIDText)
        sw.WriteLine(_SaveFile.__Proje_ilceIDText)
        sw.WriteLine(_SaveFile._Proje_txtAmortismanUP)
        sw.WriteLine(_SaveFile._Proje_EnerjiKazanciTipiP)

        ' Write the Formlar table.
        sw.WriteLine("Formlar")

        ' A Formlar DataSet is written only when it has at least one table and its first table has
        ' at least one row. If table 0 is empty, the whole section is left out, including rows of
        ' later tables, and no placeholder line is written.
        If _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables.Count > 0 Then
            If _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables(0).Rows.Count > 0 Then
                ' Write the dsDuvarDisHavayaAcik table.
                sw.WriteLine("dsDuvarDisHavayaAcik" & "::" & _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables.Count)
                ' The block for each table is its tableName::rowCount line, then three lines taken
                ' from the matching AU DataSet, then one line per row. Example: table T at index 0
                ' with 2 rows gives T::2, three AU lines, and two row lines beginning 0::0:: and
                ' 0::1::.
                For num = 0 To _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_DuvarDisHavayaAcik.Tables(num).TableName & "::" & _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables(num).Rows.Count)

                    ' Each AU value has its own Try. A missing AU table, a missing row 0 or a row
                    ' shorter than three items writes 0 in that slot only, so every table block
                    ' always carries exactly three AU lines after its header.
                    Try
                        ' AU tables are matched to material tables by index num, not by name; only
                        ' row 0 of the AU table is read.
                        sw.WriteLine(_SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarDisHavayaAcikAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    ' irow restarts at 0 for every table, so the row index written in each line
                    ' counts from 0 within its own table.
                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_DuvarDisHavayaAcik.Tables(num).Rows
                        ' Row line: table index, row index, the first five columns, and ? as an
                        ' eighth field, all joined with ::. Apostrophes in column 2 are written as
                        ' ##, so the stored text holds none, and a reader must turn ## back into
                        ' an apostrophe to get the text. Example: num 1, irow 2 and columns 10,
                        ' 20, Tas'li, 0.5, 0.04 give 1::2::10::20::Tas##li::0.5::0.04::?.
                        sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        irow = irow + 1
                    Next
                Next
            End If
        End If

        ' Same layout and same skip rule as the section above: three AU lines per table, and row
        ' lines whose eighth field is always ?.
        If _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables.Count > 0 Then
            If _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables(0).Rows.Count > 0 Then
                ' Write the dsDuvarIsitilmayanIcOrtamaBitisik table.
                sw.WriteLine("dsDuvarIsitilmayanIcOrtamaBitisik" & "::" & _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables(num).TableName & "::" & _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik.Tables(num).Rows
                        sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        irow = irow + 1
                    Next
                Next
            End If
        End If

        ' Third section in the Duvar layout, again written only when table 0 has rows and again
        ' ending every row line with ?.
        If _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables.Count > 0 Then
            If _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables(0).Rows.Count > 0 Then
                ' Write the dsDuvarTopragaTemasEden table.
                sw.WriteLine("dsDuvarTopragaTemasEden" & "::" & _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_DuvarTopragaTemasEden.Tables(num).TableName & "::" & _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarTopragaTemasEdenAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarTopragaTemasEdenAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_DuvarTopragaTemasEdenAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_DuvarTopragaTemasEden.Tables(num).Rows
                        sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        irow = irow + 1
                    Next
                Next
            End If
        End If

        ' The Tavan and Taban sections from here on keep the same header and AU lines. Only the
        ' eighth field of each row line differs: it comes from a parallel ASM DataSet.
        If _SaveFile.Malzeme_TavanUzeriAcik.Tables.Count > 0 Then
            If _SaveFile.Malzeme_TavanUzeriAcik.Tables(0).Rows.Count > 0 Then
                ' Write the dsTavanUzeriAcik table.
                sw.WriteLine("dsTavanUzeriAcik" & "::" & _SaveFile.Malzeme_TavanUzeriAcik.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_TavanUzeriAcik.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_TavanUzeriAcik.Tables(num).TableName & "::" & _SaveFile.Malzeme_TavanUzeriAcik.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanUzeriAcikAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanUzeriAcikAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanUzeriAcikAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_TavanUzeriAcik.Tables(num).Rows
                        ' The ASM value sits in its own Try so that a missing ASM table or row
                        ' does not stop the save. Each material row then still produces exactly
                        ' one line.
                        Try
                            ' The eighth field is item 0 of row irow in the ASM table at index
                            ' num, so ASM rows pair with material rows by position. Example: with
                            ' 3 material rows and 2 ASM rows, rows 0 and 1 end with ASM values and
                            ' row 2 falls to the Catch and ends with ?.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::" & _SaveFile.Malzeme_TavanUzeriAcikASM.Tables(num).Rows(irow).ItemArray(0))
                        Catch ex As Exception
                            ' Same line with ? as the eighth field. This line reads the row's own
                            ' five columns again, so a failure in those columns is not hidden here
                            ' and leaves the method.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        End Try

                        ' irow moves forward after either path, so the next material row is paired
                        ' with the next ASM row.
                        irow = irow + 1
                    Next
                Next
            End If
        End If

        ' Same ASM-paired layout as dsTavanUzeriAcik, with its own AU and ASM DataSets matched by
        ' table index.
        If _SaveFile.Malzeme_TavanCatiliKullanilan.Tables.Count > 0 Then
            If _SaveFile.Malzeme_TavanCatiliKullanilan.Tables(0).Rows.Count > 0 Then
                ' Write the dsTavanCatiliKullanilan table.
                sw.WriteLine("dsTavanCatiliKullanilan" & "::" & _SaveFile.Malzeme_TavanCatiliKullanilan.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_TavanCatiliKullanilan.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilan.Tables(num).TableName & "::" & _SaveFile.Malzeme_TavanCatiliKullanilan.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilanAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_TavanCatiliKullanilan.Tables(num).Rows
                        Try
                            ' ASM table num and row irow supply the eighth field; if either is
                            ' absent, the Catch writes ? instead.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::" & _SaveFile.Malzeme_TavanCatiliKullanilanASM.Tables(num).Rows(irow).ItemArray(0))
                        Catch ex As Exception
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        End Try
                        irow = irow + 1
                    Next
                Next
            End If
        End If


        ' Same ASM-paired layout; the whole section is left out if its first table has no rows.
        If _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables.Count > 0 Then
            If _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables(0).Rows.Count > 0 Then
                ' Write the dsTavanCatiliKullanilmayan table.
                sw.WriteLine("dsTavanCatiliKullanilmayan" & "::" & _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables(num).TableName & "::" & _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TavanCatiliKullanilmayanAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_TavanCatiliKullanilmayan.Tables(num).Rows
                        Try
                            ' Eighth field from the matching ASM row by position, with ? written
                            ' when that row cannot be read.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::" & _SaveFile.Malzeme_TavanCatiliKullanilmayanASM.Tables(num).Rows(irow).ItemArray(0))
                        Catch ex As Exception
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        End Try
                        irow = irow + 1
                    Next
                Next
            End If
        End If

        ' First of the Taban sections, written in the same ASM-paired layout as the Tavan ones.
        If _SaveFile.Malzeme_TabanDisHavayaAcik.Tables.Count > 0 Then
            If _SaveFile.Malzeme_TabanDisHavayaAcik.Tables(0).Rows.Count > 0 Then
                ' Write the dsTabanDisHavayaAcik table.
                sw.WriteLine("dsTabanDisHavayaAcik" & "::" & _SaveFile.Malzeme_TabanDisHavayaAcik.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_TabanDisHavayaAcik.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_TabanDisHavayaAcik.Tables(num).TableName & "::" & _SaveFile.Malzeme_TabanDisHavayaAcik.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanDisHavayaAcikAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_TabanDisHavayaAcik.Tables(num).Rows
                        Try
                            ' Item 0 of the ASM row at the same index as the material row; Catch
                            ' below keeps one line per row.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::" & _SaveFile.Malzeme_TabanDisHavayaAcikASM.Tables(num).Rows(irow).ItemArray(0))
                        Catch ex As Exception
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        End Try
                        irow = irow + 1
                    Next

                Next
            End If
        End If


        ' Same layout again, with its own AU and ASM DataSets paired by table and row index.
        If _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables.Count > 0 Then
            If _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables(0).Rows.Count > 0 Then
                ' Write the dsTabanIsitilmayanIcOrtamaBitisik table.
                sw.WriteLine("dsTabanIsitilmayanIcOrtamaBitisik" & "::" & _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables(num).TableName & "::" & _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Tables(num).Rows
                        Try
                            ' Eighth field from the ASM row at the same table and row index.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::" & _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikASM.Tables(num).Rows(irow).ItemArray(0))
                        Catch ex As Exception
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        End Try
                        irow = irow + 1
                    Next

                Next
            End If
        End If

        ' Last material section of Formlar. No end marker follows, so the reader goes from here
        ' straight to the Ozguldegerler marker.
        If _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables.Count > 0 Then
            If _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables(0).Rows.Count > 0 Then
                ' Write the dsTabanAcikGecitUzeri table.
                sw.WriteLine("dsTabanAcikGecitUzeri" & "::" & _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables.Count)
                For num = 0 To _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables.Count - 1

                    sw.WriteLine(_SaveFile.Malzeme_TabanAcikGecitUzeri.Tables(num).TableName & "::" & _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables(num).Rows.Count)

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables(num).Rows(0).ItemArray(0))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables(num).Rows(0).ItemArray(1))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    Try
                        sw.WriteLine(_SaveFile.Malzeme_TabanAcikGecitUzeriAU.Tables(num).Rows(0).ItemArray(2))
                    Catch ex As Exception
                        sw.WriteLine("0")
                    End Try

                    irow = 0
                    For Each row As DataRow In _SaveFile.Malzeme_TabanAcikGecitUzeri.Tables(num).Rows
                        Try
                            ' Eighth field from the ASM row at the same position; ? when that
                            ' table or row is missing.
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::" & _SaveFile.Malzeme_TabanAcikGecitUzeriASM.Tables(num).Rows(irow).ItemArray(0))
                        Catch ex As Exception
                            sw.WriteLine(num & "::" & irow & "::" & row.Item(0) & "::" & row.Item(1) & "::" & Replace(row.Item(2), "'", "##") & "::" & row.Item(3) & "::" & row.Item(4) & "::?")
                        End Try
                        irow = irow + 1
                    Next
                Next
            End If
        End If


        'ÖZEL DEĞERLER
        sw.WriteLine("Ozguldegerler")
        ' ProjeIDs opens this section and is written again at the start of Gunesdegerleri, so it
        ' appears twice in the file.
        sw.WriteLine(ProjeIDs)
        ' Thirteen Ozguldegerler values follow, one per line, identified only by their order, as
        ' with the project values.
        sw.WriteLine(_SaveFile.__OzgulDegerler_cmbBinalar)
        sw.WriteLine(_SaveFile.__OzgulDegerler_rdbBuyukYukseklik)
        sw.WriteLine(_SaveFile.__OzgulDegerler_rdbDogal)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtAToplam)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtVBrut)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtAV)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtTi)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtHi)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtNh)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtHh)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtH)
        sw.WriteLine(_SaveFile.__OzgulDegerler_txtHesaplananQ)
        sw.WriteLine(_SaveFile.__OzgulDegerler_cmbBinalarText)

        ' Write the Gunesdegerleri.
        sw.WriteLine("Gunesdegerleri")
        ' Second copy of ProjeIDs, first line of the Gunesdegerleri section.
        sw.WriteLine(ProjeIDs)
        tabloSayisi = 0
        tabloSayisi = _SaveFile.dsGunesIsiKazanci.Tables.Count
        ' This count line stands in for a name::count header. Unlike the sections before it, it is
        ' written even when the count is 0, and then no groups follow.
        sw.WriteLine(tabloSayisi)
        ' Each table adds four lines: items 0, 1 and 2 of its first row, then the table name. Here
        ' the name comes last, while in the other sections it comes first. Example: 2 tables give
        ' 1 count line plus 8 lines. Only row 0 is saved. A table with no rows makes Rows(0)
        ' throw, which ends the save as the method comment describes.
        For i = 0 To _SaveFile.dsGunesIsiKazanci.Tables.Count - 1
            ' ToString turns a DBNull cell into an empty string, so such a value is saved as an
            ' empty line rather than failing.
            rDegeri = _SaveFile.dsGunesIsiKazanci.Tables(i).Rows(0).Item(0).ToString
            gDegeri = _SaveFile.dsGunesIsiKazanci.Tables(i).Rows(0).Item(1).ToString
            apDegeri = _SaveFile.dsGunesIsiKazanci.Tables(i).Rows(0).Item(2).ToString
            tabloadi = _SaveFile.dsGunesIsiKazanci.Tables(i).TableName

            sw.WriteLine(rDegeri)
            sw.WriteLine(gDegeri)
            sw.WriteLine(apDegeri)
            sw.WriteLine(tabloadi)

        Next

        ' dsIstKapi, dsKapi, dsIstPencere and dsPencere are written whenever they have any table,
        ' even if every table is empty. An empty table gives just its name::0 line.
        If _SaveFile.dsIstKapi.Tables.Count > 0 Then
            ' Write the IstKapi table.
            sw.WriteLine("dsIstKapi" & "::" & _SaveFile.dsIstKapi.Tables.Count)
            For num = 0 To _SaveFile.dsIstKapi.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.dsIstKapi.Tables(num).TableName & "::" & _SaveFile.dsIstKapi.Tables(num).Rows.Count)

                ' For Each decides how many rows are written, while irow reads the same row again
                ' through Rows(irow); both move in step. Each row writes items 0 and 1 on two
                ' lines, so a table with 3 rows writes name::3 and then 6 lines.
                For Each row As DataRow In _SaveFile.dsIstKapi.Tables(num).Rows
                    sw.WriteLine(_SaveFile.dsIstKapi.Tables(num).Rows(irow).ItemArray(0))
                    sw.WriteLine(_SaveFile.dsIstKapi.Tables(num).Rows(irow).ItemArray(1))
                    irow = irow + 1
                Next
            Next
        End If

        ' Same two-lines-per-row layout as dsIstKapi.
        If _SaveFile.dsKapi.Tables.Count > 0 Then
            'Write the Kapi table.
            sw.WriteLine("dsKapi" & "::" & _SaveFile.dsKapi.Tables.Count)
            For num = 0 To _SaveFile.dsKapi.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.dsKapi.Tables(num).TableName & "::" & _SaveFile.dsKapi.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.dsKapi.Tables(num).Rows
                    sw.WriteLine(_SaveFile.dsKapi.Tables(num).Rows(irow).ItemArray(0))
                    sw.WriteLine(_SaveFile.dsKapi.Tables(num).Rows(irow).ItemArray(1))
                    irow = irow + 1
                Next
            Next
        End If

        ' Window-type DataSets write six lines per row, items 0 to 5. A table with 2 rows gives
        ' name::2 followed by 12 lines.
        If _SaveFile.dsIstPencere.Tables.Count > 0 Then
            'Write the IstPencere table.
            sw.WriteLine("dsIstPencere" & "::" & _SaveFile.dsIstPencere.Tables.Count)
            For num = 0 To _SaveFile.dsIstPencere.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).TableName & "::" & _SaveFile.dsIstPencere.Tables(num).Rows.Count)

                ' ItemArray needs at least six items per row here; a shorter row throws and ends
                ' the save, because there is no Try around these writes.
                For Each row As DataRow In _SaveFile.dsIstPencere.Tables(num).Rows
                    sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).Rows(irow).ItemArray(0))
                    sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).Rows(irow).ItemArray(1))
                    sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).Rows(irow).ItemArray(2))
                    sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).Rows(irow).ItemArray(3))
                    sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).Rows(irow).ItemArray(4))
                    sw.WriteLine(_SaveFile.dsIstPencere.Tables(num).Rows(irow).ItemArray(5))
                    irow = irow + 1
                Next
            Next
        End If

        ' Same six-lines-per-row layout as dsIstPencere.
        If _SaveFile.dsPencere.Tables.Count > 0 Then
            'Write the Pencere table.
            sw.WriteLine("dsPencere" & "::" & _SaveFile.dsPencere.Tables.Count)
            For num = 0 To _SaveFile.dsPencere.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.dsPencere.Tables(num).TableName & "::" & _SaveFile.dsPencere.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.dsPencere.Tables(num).Rows
                    sw.WriteLine(_SaveFile.dsPencere.Tables(num).Rows(irow).ItemArray(0))
                    sw.WriteLine(_SaveFile.dsPencere.Tables(num).Rows(irow).ItemArray(1))
                    sw.WriteLine(_SaveFile.dsPencere.Tables(num).Rows(irow).ItemArray(2))
                    sw.WriteLine(_SaveFile.dsPencere.Tables(num).Rows(irow).ItemArray(3))
                    sw.WriteLine(_SaveFile.dsPencere.Tables(num).Rows(irow).ItemArray(4))
                    sw.WriteLine(_SaveFile.dsPencere.Tables(num).Rows(irow).ItemArray(5))
                    irow = irow + 1
                Next
            Next
        End If

        ' The Yogusma result DataSets follow. Each is written when it has any table, and each
        ' writes one line per row holding only item 0.
        If _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables.Count > 0 Then
            ' Write the dsDuvarDisHavayaAcikSonuc
            sw.WriteLine("dsDuvarDisHavayaAcikSonuc" & "::" & _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables(num).Rows.Count)

                ' A table with 4 rows writes name::4 and then 4 lines, one first-column value
                ' each.
                For Each row As DataRow In _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_DuvarDisHavayaAcikSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If

        ' Same one-line-per-row layout as the section above.
        If _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables.Count > 0 Then
            ' Write the dsDuvarTopragaTemasEdenSonuc
            sw.WriteLine("dsDuvarTopragaTemasEdenSonuc" & "::" & _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If

        ' Same header rule and one-value-per-row layout.
        If _SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables.Count > 0 Then
            ' Write the dsTavanUzeriAcikSonuc
            sw.WriteLine("dsTavanUzeriAcikSonuc" & "::" & _SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_TavanUzeriAcikSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If

        ' Same layout; the section is left out only when the DataSet has no tables at all.
        If _SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables.Count > 0 Then
            ' Write the dsTavanCatiliKullanilanSonuc
            sw.WriteLine("dsTavanCatiliKullanilanSonuc" & "::" & _SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_TavanCatiliKullanilanSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If


        ' Same one-value-per-row layout as the other Yogusma sections.
        If _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables.Count > 0 Then
            ' Write the dsTavanCatiliKullanilmayanSonuc
            sw.WriteLine("dsTavanCatiliKullanilmayanSonuc" & "::" & _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If

        ' Same layout, written before the two Taban result sections that follow.
        If _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables.Count > 0 Then
            ' Write the dsTabanAcikGecitUzeriSonuc
            sw.WriteLine("dsTabanAcikGecitUzeriSonuc" & "::" & _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_TabanAcikGecitUzeriSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If


        ' The marker written here is the text a reader has to match for this section, so it must
        ' stay exactly as written.
        If _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables.Count > 0 Then
            ' Write the dsTabanIsitilmayanIcOrtamaBitisikSonuc
            sw.WriteLine("dsTabanIsititilmayanIcOrtamaBitisikSonuc" & "::" & _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If

        ' The file names this section by the marker text written below, not by the DataSet
        ' property its rows come from.
        If _SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables.Count > 0 Then
            ' Write the dsTabanDisHavayaAcikSonuc
            sw.WriteLine("dsTabanTopragaTemasEdenSonuc" & "::" & _SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables.Count)
            For num = 0 To _SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables.Count - 1
                irow = 0
                sw.WriteLine(_SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables(num).TableName & "::" & _SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables(num).Rows.Count)

                For Each row As DataRow In _SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables(num).Rows
                    sw.WriteLine(_SaveFile.Yogusma_TabanDisHavayaAcikSonuc.Tables(num).Rows(irow).ItemArray(0))
                    irow = irow + 1
                Next
            Next
        End If

        ' Amortisman
        sw.WriteLine("Amortisman")
        ' Eleven Amortisman values on one line, joined by :: with no trailing separator, so a
        ' reader splits the line on :: and takes fields by position, e.g.
        ' a::b::c::d::e::f::g::h::i::j::k. A value that itself held :: would add a field and move
        ' every later value.
        sw.WriteLine(_SaveFile._AmortismanP_txtKazanVerimi & "::" & _SaveFile._AmortismanP_txtAltIsilDegeri & "::" & _SaveFile._AmortismanP_txtBirimFiyati & "::" & _SaveFile._AmortismanP_txtEnflasyonOrani & _
                     "::" & _SaveFile._Amortisman_txtMYalitim & "::" & _SaveFile._Amortisman_txtQYalitimli & "::" & _SaveFile._Amortisman_txtQYalitimsiz & "::" & _SaveFile._Amortisman_txtMY & _
                     "::" & _SaveFile._Amortisman_txtDQ & "::" & _SaveFile._Amortisman_txtToplamFiyat & "::" & _SaveFile._AmortismanP_txtYakitTuru)

        'Yogusma parametreleri
        sw.WriteLine("YogusmaParametreleri")
        ' Four Yogusma parameters on a single line, using the same :: joining as the Amortisman
        ' line.
        sw.WriteLine(_SaveFile._YogusmaP_txtDSBYic & "::" & _SaveFile._YogusmaP_txtNemYIc & "::" & _SaveFile._YogusmaP_txtSBKBYic & "::" & _SaveFile._YogusmaP_txtTYic)

        'Isikoprusu
        sw.WriteLine("Isikoprusu")
        ' The three Isikoprusu values go one per line, as whatever text _SaveFile holds. They are
        ' the last lines of the file before it is flushed and closed.
        sw.WriteLine(_SaveFile.__IsiKoprusu_ListBoxString)
        sw.WriteLine(_SaveFile.__IsiKoprusu_OtherString)
        sw.WriteLine(_SaveFile.__IsiKoprusu_IsiKoprusuGetir)

        ' Close the output stream.
        sw.Flush()
        Finally
        ' Closing releases the file. It is reached whether or not every earlier write succeeded.
        sw.Close()
        End Try

        ' Reached only when Try and Finally complete without an exception. A failed write leaves
        ' the method before this line, so the user sees no confirmation.
        MessageBox.Show("Kaydetme işlemi tamamlandı...", "Bilgi Ekranı", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

End Class
