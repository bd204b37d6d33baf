' Edits the layer grid dgYapiGirdileri of a building component and computes the component's U
' value. Copy and cut fill dtKopyalananMlz with the selected rows' last four columns. Paste writes
' those rows back in at hitRow after shifting the later rows down, and insert works the same way
' for one blank row; cut, paste and insert each renumber column 0 from 1. Components are loaded
' and saved through the Load and Save dialogs, and clearing the grid also empties the component's
' AU table, found at lblCount minus one. HesaplaU skips components that have a table in dsVeriASM,
' reads the inner and outer surface resistances as an "a|b" string, and stores U = 1 / (inner +
' sum of d/lambda + outer) with the entered area in the AU table.
Imports IK_TNM.TanimFonksiyonlari

Partial Public Class Malzeme
    Inherits Form

    ''' <summary>
    ''' Holds tables named by component number; HesaplaU and AsmolenTableCountDondur find the
    ''' current component's table by comparing each table name with lblCount.Text.
    ''' </summary>
    Public dsVeriASM As DataSet

    ''' <summary>
    ''' Fills dtKopyalananMlz with the selected grid rows, mapping grid columns 1 to 4 onto its
    ''' columns 0 to 3 and leaving out the row number; earlier clipboard contents are discarded
    ''' first. A failed CDbl or CInt, such as on an empty cell, disables paste and leaves in the
    ''' clipboard the rows copied before the failure.
    ''' </summary>
    Public Sub mnItemKopyalaSub()
        Try

            Dim tmpTable As DataTable = dgYapiGirdileri.DataSource
            Dim i As Integer
            dtKopyalananMlz.Rows.Clear()

            Dim index(0) As Integer

            For i = 0 To tmpTable.Rows.Count - 1

                If dgYapiGirdileri.IsSelected(i) Then
                    Dim tmpRow As DataRow = dtKopyalananMlz.NewRow

                    '0 S
                    tmpRow.Item(0) = CDbl(tmpTable.Rows(i).Item(1).ToString)
                    '1 - Mlz Id
                    tmpRow.Item(1) = tmpTable.Rows(i).Item(2).ToString
                    '2 - LAmda
                    tmpRow.Item(2) = CDbl(tmpTable.Rows(i).Item(3).ToString)
                    '3 - U
                    tmpRow.Item(3) = CInt(tmpTable.Rows(i).Item(4).ToString)


                    dtKopyalananMlz.Rows.Add(tmpRow)
                    tmpRow = Nothing
                End If
            Next

            mnItemYapistir.Enabled = True
        Catch ex As Exception
            mnItemYapistir.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected rows as mnItemKopyalaSub does, then deletes them from the grid's table
    ''' and renumbers what remains. There is no Try here, so a row that fails conversion raises to
    ''' the caller after the earlier rows are copied but before any row is deleted.
    ''' </summary>
    Public Sub mnItemKesSub()
        Dim tmpTable As DataTable = dgYapiGirdileri.DataSource
        Dim i As Integer
        Dim kayit_str As String : kayit_str = ""
        Dim tmpIndex(0) As Integer
        Dim substr() As String

        dtKopyalananMlz.Rows.Clear()

        For i = 0 To tmpTable.Rows.Count - 1

            If dgYapiGirdileri.IsSelected(i) Then
                Dim tmpRow As DataRow = dtKopyalananMlz.NewRow

                '0 S
                tmpRow.Item(0) = CDbl(tmpTable.Rows(i).Item(1).ToString)
                '1 - Mlz Id
                tmpRow.Item(1) = tmpTable.Rows(i).Item(2).ToString
                '2 - LAmda
                tmpRow.Item(2) = CDbl(tmpTable.Rows(i).Item(3).ToString)
                '3 - U
                tmpRow.Item(3) = CInt(tmpTable.Rows(i).Item(4).ToString)


                dtKopyalananMlz.Rows.Add(tmpRow)
                tmpRow = Nothing

                ' Selected indices are collected as text, so selected rows 1 and 3 give 1||3||,
                ' and after the trailing separator is cut this becomes 1||3.
                kayit_str += i & "||"
            End If
        Next
        If kayit_str.Length > 0 Then
            kayit_str = Microsoft.VisualBasic.Left(kayit_str, kayit_str.Length - 2)
            substr = Split(kayit_str, "||")
            ' Removal runs from the last index back, so deleting row 3 before row 1 keeps index 1
            ' pointing at the same row; going forward would move later rows up and delete the
            ' wrong ones.
            i = UBound(substr)
            While i >= 0
                tmpTable.Rows.RemoveAt(CInt(substr(i)))
                i = i - 1
            End While

        End If


        mnItemYapistir.Enabled = True

        ' Column 0 holds the 1-based row number, so after removal it is rewritten as 1, 2, 3 in
        ' table order.
        i = 0
        For i = 0 To tmpTable.Rows.Count - 1
            tmpTable.Rows(i).Item(0) = i + 1
        Next
    End Sub

    Private Sub mnItemYapistir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnItemYapistir.Click
        mnItemYapistirSub()
    End Sub
    ''' <summary>
    ''' Inserts the clipboard rows into the grid's table at hitRow, renumbers every row and
    ''' refreshes the section pictures through KesitGoruntuleriAyarla. Nothing happens when the
    ''' clipboard is empty, and any exception is swallowed by the outer Catch.
    ''' </summary>
    Public Sub mnItemYapistirSub()
        Try
            Dim l As Integer
            Dim count2 As Integer
            Dim count1 As Integer
            Dim oldCount As Integer
            Dim i As Integer
            If dtKopyalananMlz.Rows.Count < 1 Then Exit Sub


            count2 = 0
            oldCount = 0
            count1 = dtKopyalananMlz.Rows.Count

            Dim tmpTable As DataTable = dgYapiGirdileri.DataSource

            ' If the grid has no table, Rows.Count throws here and count2 stays 0; the later
            ' NewRow then fails and the outer Catch ends the paste.
            Try
                count2 = tmpTable.Rows.Count
            Catch ex As Exception : End Try

            ' oldCount is the number of existing rows at or after hitRow, which must move; when
            ' hitRow equals the row count it is 0, the shift loop does not run, and the clipboard
            ' rows go at the end.
            oldCount = count2 - hitRow

            ' Unbound while rows are added (see TempTableEkle).
            dgYapiGirdileri.DataSource = Nothing
            For i = 0 To count1 - 1
                Dim tmpRow As DataRow = tmpTable.NewRow
                tmpTable.Rows.Add(tmpRow)
                tmpRow = Nothing
            Next
            dgYapiGirdileri.DataSource = tmpTable

            ' Move the old rows from hitRow onward down by count1, starting from the bottom so no
            ' row is overwritten before it is read. Example: 5 rows, hitRow 2, 2 copied gives
            ' oldCount 3 and 7 rows in all, so rows 4, 3, 2 go to 6, 5, 4.
            For i = tmpTable.Rows.Count - 1 To tmpTable.Rows.Count - oldCount Step -1
                tmpTable.Rows.Item(i).Item(1) = tmpTable.Rows.Item(count2 - 1).Item(1)
                tmpTable.Rows.Item(i).Item(2) = tmpTable.Rows.Item(count2 - 1).Item(2)
                tmpTable.Rows.Item(i).Item(3) = tmpTable.Rows.Item(count2 - 1).Item(3)
                tmpTable.Rows.Item(i).Item(4) = tmpTable.Rows.Item(count2 - 1).Item(4)
                count2 = count2 - 1
            Next

            l = 0
            ' The copied rows fill the gap, clipboard column 0 going to grid column 1 and so on;
            ' in the example above, rows 2 and 3 receive the two copied rows.
            For i = hitRow To count1 - 1 + hitRow
                tmpTable.Rows.Item(i).Item(1) = dtKopyalananMlz.Rows.Item(l).Item(0)
                tmpTable.Rows.Item(i).Item(2) = dtKopyalananMlz.Rows.Item(l).Item(1)
                tmpTable.Rows.Item(i).Item(3) = dtKopyalananMlz.Rows.Item(l).Item(2)
                tmpTable.Rows.Item(i).Item(4) = dtKopyalananMlz.Rows.Item(l).Item(3)
                l = l + 1
            Next

            Dim dr As DataRow
            Dim in_ As Integer : in_ = 1
            For Each dr In tmpTable.Rows
                dr.Item(0) = in_
                in_ = in_ + 1
            Next

            KesitGoruntuleriAyarla(dgYapiGirdileri.DataSource)


        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnItemYeniEkle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnItemYeniEkle.Click
        mnItemYeniEkleSub()
    End Sub

    ''' <summary>
    ''' Inserts one empty layer row at hitRow in the table TableDondur returns. A blank row is
    ''' appended to make room, the rows below are shifted down by value, and then the old copy at
    ''' hitRow is replaced by the new row. Example with rows A, B, C and hitRow 1: after the append
    ''' and shift the rows read A, B, B, C, and removing index 1 and inserting the new row there
    ''' gives A, new, B, C.
    ''' </summary>
    Public Sub mnItemYeniEkleSub()
        Try
            Dim newdr, dr As DataRow
            Dim dtSource As New DataTable
            Dim dvTarget As DataView
            Dim i, index As Integer
            index = 1

            dtSource = TableDondur(True)
            dvTarget = dtSource.DefaultView
            dvTarget.Sort = "No"
            dgYapiGirdileri.DataSource = Nothing

            dr = dtSource.NewRow
            newdr = dtSource.NewRow

            dtSource.Rows.Add(dr)
            newdr.Item("No") = hitRow + 1
            newdr.Item("d(m)") = 0
            newdr.Item("Malzeme Adı") = ""
            newdr.Item("Lamda(W/mK)") = 0
            newdr.Item("µ") = 0

            ' Shift each row below hitRow down one place, taking values from the row above as they
            ' stand, empty cells included, and renumbering.
            For i = dtSource.Rows.Count - 1 To hitRow + 1 Step -1
                dtSource.Rows.Item(i).Item("No") = i + 1
                dtSource.Rows.Item(i).Item("d(m)") = dtSource.Rows.Item(i - 1).Item("d(m)")
                dtSource.Rows.Item(i).Item("Malzeme Adı") = dtSource.Rows.Item(i - 1).Item("Malzeme Adı").ToString
                dtSource.Rows.Item(i).Item("Lamda(W/mK)") = dtSource.Rows.Item(i - 1).Item("Lamda(W/mK)")
                dtSource.Rows.Item(i).Item("µ") = dtSource.Rows.Item(i - 1).Item("µ")
            Next

            ' Removing before inserting keeps the row count unchanged; the row removed is the one
            ' whose values were just copied one place down.
            i = hitRow + 1
            dtSource.Rows.RemoveAt(i - 1)
            dtSource.Rows.InsertAt(newdr, i - 1)

            dr = Nothing
            newdr = Nothing

        Catch ex As Exception
        End Try
        ' Unbound while rows are added and removed (see TempTableEkle), bound again here.
        SetDGSource(True)
    End Sub

    Private Sub mnItemBilesenEkle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnItemBilesenEkle.Click
        mnItemBilesenEkleSub()
    End Sub

    ''' <summary>
    ''' Shows the Load dialog modally and, when its BilesenYukle flag is set, adds the component
    ''' named in its cmbKayitlar box through BilesenEkle; errors are swallowed.
    ''' </summary>
    Public Sub mnItemBilesenEkleSub()
        Dim tmpForm As New Load
        Dim rsp As Integer
        Try

            rsp = tmpForm.ShowDialog
            If tmpForm.BilesenYukle Then
                tmpForm.Visible = False
                Me.BilesenEkle(tmpForm.cmbKayitlar.Text)
            End If
            tmpForm = Nothing


        Catch ex As Exception
        End Try
    End Sub
    Private Sub mnItemBilesenKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnItemBilesenKaydet.Click
        mnItemBilesenKaydetSub()
    End Sub
    ''' <summary>
    ''' Hands the grid's table to the Save dialog through DtGetir and shows the dialog modally. An
    ''' empty table only gives a notice, and a missing table makes Rows.Count throw into the silent
    ''' Catch.
    ''' </summary>
    Public Sub mnItemBilesenKaydetSub()

        Dim tmpTable As New DataTable
        Dim Kayit As New Save
        Dim rsp As Integer
        Try

            tmpTable = dgYapiGirdileri.DataSource
            If tmpTable.Rows.Count = 0 Then
                MessageBox.Show("Kaydedilecek Veri Bulunamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Kayit.DtGetir(tmpTable)
            rsp = Kayit.ShowDialog
            Kayit = Nothing
            tmpTable = Nothing

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes all layer rows from last to first, rebinds the grid, refreshes the section pictures
    ''' and clears the stored area and U through AUSil. A table that is already empty is left as it
    ''' is, and its AU data stays too.
    ''' </summary>
    Sub mnTumunuSil()
        Try

            Dim tmpTable As DataTable = dgYapiGirdileri.DataSource
            Dim i As Integer

            If tmpTable.Rows.Count > 0 Then

                For i = tmpTable.Rows.Count - 1 To 0 Step -1
                    tmpTable.Rows.RemoveAt(i)
                Next

                dgYapiGirdileri.Refresh()
                dgYapiGirdileri.DataSource = tmpTable
                KesitGoruntuleriAyarla(dgYapiGirdileri.DataSource)
                AUSil()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties the AU table of the current component, which sits at lblCount minus one, and blanks
    ''' the area and U boxes; the boxes are blanked even when that table does not exist. The CInt
    ''' runs before the Try, so a non-numeric lblCount raises to the caller.
    ''' </summary>
    Sub AUSil()
        Dim index As Integer = CInt(lblCount.Text) - 1
        Try
            dsVeriAU.Tables.Item(index).Rows.Clear()
            txtAlan.Text = ""
            txtUDegeri.Text = ""
        Catch ex As Exception
            txtAlan.Text = ""
            txtUDegeri.Text = ""
        End Try


    End Sub

    ''' <summary>
    ''' Fills the grid from the component list that BilesenListele returns for str, but only when
    ''' TableDondur gives an empty table. Source columns 0 to 3 go to target columns 1 to 4, and
    ''' column 0 gets 1, 2, 3. Either way the grid is bound again through SetDGSource, and errors
    ''' are shown in a message box.
    ''' </summary>
    Sub BilesenEkle(ByVal str As String)

        Dim dtTarget As New DataTable
        Dim dtDatasource As DataTable
        dtDatasource = New DataTable
        With dtDatasource
            .Columns.Add("DM", System.Type.GetType("System.Double"))
            .Columns.Add("Bilesen", System.Type.GetType("System.String"))
            .Columns.Add("Lamda", System.Type.GetType("System.Double"))
            .Columns.Add("U", System.Type.GetType("System.Int64"))
        End With
        dtDatasource = BilesenListele(str)
        Dim i As Integer
        Try

            Dim index As Integer = 1

            dtTarget = TableDondur(True)

            If dtTarget.Rows.Count = 0 Then
                dgYapiGirdileri.DataSource = Nothing
                For i = 0 To dtDatasource.Rows.Count - 1
                    Dim dr As DataRow
                    dr = dtTarget.NewRow
                    dr.Item(0) = i + 1
                    dr.Item(1) = dtDatasource.Rows.Item(i).Item(0)
                    dr.Item(2) = dtDatasource.Rows.Item(i).Item(1)
                    dr.Item(3) = dtDatasource.Rows.Item(i).Item(2)
                    dr.Item(4) = dtDatasource.Rows.Item(i).Item(3)
                    dtTarget.Rows.Add(dr)
                    dr = Nothing
                Next
            End If
            dtDatasource = Nothing
            SetDGSource(True)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the inner and outer surface resistances for component kind index as text joined by
    ''' |, read from the first row of AIDGetir(index + 1), so index 0 uses AIDGetir(1) and index 8
    ''' uses AIDGetir(9). For an index outside 0 to 8, str is never set and Nothing is returned,
    ''' which HesaplaU treats like a string without | and reports as a component type error. A
    ''' lookup failure shows the exception and returns an empty string.
    ''' </summary>
    Public Shared Function YuzeyDirencleriniGetir(ByVal index As Integer) As String
        Dim ADKolonu As DataColumn
        Dim AIKolonu As DataColumn
        Dim str As String
        Dim tmpTable As New DataTable
        Dim ret_val As String

        AIKolonu = New DataColumn("AI")
        AIKolonu.ColumnName = "AI"
        AIKolonu.DataType = System.Type.GetType("System.Double")
        tmpTable.Columns.Add(AIKolonu)
        ADKolonu = New DataColumn("AD")
        ADKolonu.ColumnName = "AD"
        ADKolonu.DataType = System.Type.GetType("System.Double")
        tmpTable.Columns.Add(ADKolonu)

        Try
            Select Case index
                Case 0
                    tmpTable = AIDGetir(1)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString

                Case 1
                    tmpTable = AIDGetir(2)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 2
                    tmpTable = AIDGetir(3)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 3
                    tmpTable = AIDGetir(4)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 4
                    tmpTable = AIDGetir(5)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 5
                    tmpTable = AIDGetir(6)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 6
                    tmpTable = AIDGetir(7)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 7
                    tmpTable = AIDGetir(8)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
                Case 8
                    tmpTable = AIDGetir(9)
                    str = tmpTable.Rows.Item(0).Item(0).ToString & "|" & tmpTable.Rows.Item(0).Item(1).ToString
            End Select
            tmpTable = Nothing
            ADKolonu = Nothing
            AIKolonu = Nothing
            ret_val = str
        Catch ex As Exception
            MsgBox(ex.ToString)
            ret_val = ""
        End Try
        Return ret_val
    End Function

    Private Sub btnHesapla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHesapla.Click
        HesaplaU()
    End Sub
    ''' <summary>
    ''' Computes and stores the U value of the component numbered in lblCount. It stops with a
    ''' notice when the component has an asmolen table, when the grid has no rows, when the
    ''' resistance string lacks |, or when no area is entered. A missing dsVeriASM is caught and the
    ''' asmolen check is skipped.
    ''' </summary>
    Public Sub HesaplaU()
        Dim IcYuzeyDirenci As Double
        Dim DisYuzeyDirenci As Double
        Try


            For k As Integer = 0 To dsVeriASM.Tables.Count - 1

                Try
                    If lblCount.Text = dsVeriASM.Tables.Item(k).TableName Then
                        MessageBox.Show("Yapı bileşeninde asmolen var. Asmolen bölümünden hesaplama yapmalısınız.", "Bilgi Mesajı", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
        End Try


        Dim Uhes As Double
        Dim str, spstr() As String
        Dim number_of_mlz As Integer
        number_of_mlz = 0
        Dim tmpTable As New DataTable

        tmpTable = dgYapiGirdileri.DataSource
        number_of_mlz = tmpTable.Rows.Count

        If number_of_mlz = 0 Then
            MessageBox.Show("Hesaplamada kullanılacak yapı bileşeni/bileşenleri bulunamadı.", "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            Exit Sub
        End If

        ' YapiKismi selects the component kind, and the two parts of the returned string become
        ' the inner and outer resistances.
        str = YuzeyDirencleriniGetir(YapiKismi)
        If InStr(str, "|") Then
            spstr = Split(str, "|")

            IcYuzeyDirenci = CDbl(spstr(0))
            DisYuzeyDirenci = CDbl(spstr(1))

            Dim imageInd As Integer = 0

            ' A checked and enabled ventilation box replaces the looked-up resistances with 0.13
            ' and 0.08, and stores picture index 1 instead of 0 with the result.
            If chkHavalandirma.Checked And chkHavalandirma.Enabled Then
                IcYuzeyDirenci = 0.13
                DisYuzeyDirenci = 0.08
                imageInd = 1
            End If

            Uhes = UHesaplama(IcYuzeyDirenci, DisYuzeyDirenci)

            If Not txtAlan.Text = "" Then
                Dim row As DataRow
                Try

                    ' lblCount holds the 1-based component number, and its AU table is at that
                    ' number minus one. Clear first so each component's AU table holds at most one
                    ' result (Clear also empties a row made before it).
                    dsVeriAU.Tables.Item(CInt(CDbl(lblCount.Text) - 1)).Clear()
                    row = dsVeriAU.Tables.Item(CInt(CDbl(lblCount.Text) - 1)).NewRow
                    row.Item("Alan") = txtAlan.Text
                    row.Item("HesaplananU") = Uhes
                    row.Item("Image") = imageInd
                    dsVeriAU.Tables.Item(CInt(CDbl(lblCount.Text) - 1)).Rows.Add(row)
                    row = Nothing
                    ' Below 1 the value is formatted with a forced leading digit and then
                    ' converted back, so 0.4567 becomes 00.457 and shows as 0.457 rather than the
                    ' .457 that #.### would give; 2.34567 shows as 2.346.
                    If Uhes < 1 Then
                        txtUDegeri.Text = CDbl(Format(Uhes, "0#.###"))
                    Else
                        txtUDegeri.Text = Format(Uhes, "#.###")
                    End If

                    FormDuzenle()
                Catch ex As Exception

                End Try

            Else
                MessageBox.Show("Hesaplama İşleminin gerçekleştirilebilmesi için Alan değerinin girilmesi gerekir.", "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End If
        Else
            MessageBox.Show("Yapı Bileşeni Tipinde Hata oluştu.", "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If

        tmpTable = Nothing
    End Sub
    ''' <summary>
    ''' Returns U as the reciprocal of the total resistance, which is inner resistance ai plus the
    ''' layers' R plus outer resistance di. For ai 0.13, R 0.50 and di 0.04 the total is 0.67 and U
    ''' is about 1.493.
    ''' </summary>
    Function UHesaplama(ByVal ai As Double, ByVal di As Double)
        '' R Hesaplamasi
        Dim Top As Double
        Dim R As Double

        R = RHesaplama(False)

        Top = ai + R + di
        Top = 1 / Top
        Return Top
    End Function
    ''' <summary>
    ''' Sums thickness over lambda for each grid row, reading columns 1 and 3, which
    ''' mnItemYeniEkleSub names d(m) and Lamda(W/mK); a 0.20 m layer with lambda 0.50 adds 0.40.
    ''' With ASM True nothing is summed and 0 is returned. A row that fails conversion ends the loop
    ''' through the Catch, so only the rows before it count. A zero lambda with nonzero thickness
    ''' adds Double infinity, which gives U 0 in UHesaplama.
    ''' </summary>
    Function RHesaplama(ByVal ASM As Boolean) As Double
        Dim toplam, totalPay As Double
        Dim i As Integer
        toplam = 0
        totalPay = 0

        Try
            Dim tmpTable As DataTable

            tmpTable = dgYapiGirdileri.DataSource

            If ASM = False Then
                For i = 0 To tmpTable.Rows.Count - 1

                    toplam = toplam + (CDbl(tmpTable.Rows(i).Item(1)) / CDbl(tmpTable.Rows(i).Item(3)))

                Next
            Else


            End If

        Catch ex As Exception
        End Try

        Return toplam
    End Function


    ''' <summary>
    ''' Returns the row count of the dsVeriASM table whose name equals lblCount.Text, or 0 when
    ''' there is no such table; if dsVeriASM is missing, the Catch falls through and the function
    ''' returns the Integer default 0.
    ''' </summary>
    Public Function AsmolenTableCountDondur() As Integer
        Dim returnP As Object
        Dim i As Integer
        returnP = 0
        Try

            For i = 0 To dsVeriASM.Tables.Count - 1
                If lblCount.Text = dsVeriASM.Tables.Item(i).TableName Then
                    returnP = dsVeriASM.Tables.Item(i).Rows.Count()
                    Exit For
                End If

            Next

            Return returnP

        Catch ex As Exception
        End Try
    End Function

End Class
