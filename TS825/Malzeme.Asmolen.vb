' Lets the user add, edit or remove a special layered calculation on the current page of a
' multi-page material grid, and computes the page's U value from it. The page number comes from
' lblCount.Text: the layers live in dsVeri.Tables(page - 1), the single result row in
' dsVeriAU.Tables(page - 1), and the calculation's parameters in a dsVeriASM table whose TableName
' equals that page number. A right-click on btnAsmolen enables the context-menu items, and those
' items call AsmolenIslemi with 0 (create), 1 (delete) or 2 (edit), which runs the Asmolen dialog
' and writes all three stores back. The rest of the file holds grid renumbering, a numeric key
' filter, copy-table setup, a result check, the help PDFs and the image lookup tables.
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Windows.Forms
Imports IK_TNM.TanimFonksiyonlari

Partial Public Class Malzeme
    Inherits System.Windows.Forms.Form

#Region "Anti-Asmolen İşlemleri"

    ''' <summary>
    ''' Islem selects the mode: 0 creates, 1 deletes and 2 edits. For 0 and 2 the dialog's three
    ''' region tables are turned back into one layer list, and the split point is saved so the list
    ''' can be divided again on the next edit.
    ''' </summary>
    Private Sub AsmolenIslemi(ByVal Islem As Integer)
        Dim i As Integer = 0

        ' Deleting only drops the page's parameter record and clears the shown U value. The layer
        ' rows already in dsVeri stay as they are, and the grid and section images are rebound to
        ' them.
        If Islem = 1 Then
            For i = 0 To dsVeriASM.Tables.Count - 1
                Try
                    If lblCount.Text = dsVeriASM.Tables(i).TableName Then
                        dsVeriASM.Tables.RemoveAt(i)
                        txtUDegeri.Text = ""
                        dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
                        KesitGoruntuleriAyarla(dsVeri.Tables(CInt(lblCount.Text) - 1))
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            Next
        End If

        Dim Alan1 As Double = 0
        Dim RthToplami1 As Double = 0
        Dim RthToplami2 As Double = 0

        Dim fAsmolen As New Asmolen
        If Islem = 0 Then
            fAsmolen.AsmolenType = 0
        ElseIf Islem = 2 Then
            Dim Adim13_Ayrim_Nokta As Integer
            fAsmolen.AsmolenType = 2
            ' The stored record is one string, "L1||L2||Alan||split", in row 0, column 0.
            ' Splitting on "||" gives the two lengths, the area and the number of leading layers
            ' that belong to region 1.
            For i = 0 To dsVeriASM.Tables.Count - 1
                Try
                    If lblCount.Text = dsVeriASM.Tables(i).TableName Then
                        fAsmolen.txtL1.Text = Split(dsVeriASM.Tables(i).Rows(0)(0), "||")(0)
                        fAsmolen.txtL2.Text = Split(dsVeriASM.Tables(i).Rows(0)(0), "||")(1)
                        fAsmolen.txtAlan.Text = Split(dsVeriASM.Tables(i).Rows(0)(0), "||")(2)
                        Adim13_Ayrim_Nokta = Split(dsVeriASM.Tables(i).Rows(0)(0), "||")(3)

                        Exit For
                    End If
                Catch ex As Exception

                End Try
            Next

            Dim SonSatir As Integer = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Count - 1
            ' Page rows are divided at the split index. Rows before it go to region 1, exactly the
            ' two rows at split and split + 1 go to region 2, and every later row goes to region
            ' 3. For example, with split = 3 and 7 rows: rows 0 to 2 go to dtAdim1, rows 3 and 4
            ' to dtAdim2, and rows 5 and 6 to dtAdim3. Columns 1 to 4 of the page table carry
            ' thickness, name, conductivity and µ.
            For k As Integer = 0 To SonSatir
                Dim rw As DataRow

                If k < Adim13_Ayrim_Nokta Then
                    rw = fAsmolen.dtAdim1.NewRow
                    rw(0) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(1)
                    rw(1) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(2)
                    rw(2) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(3)
                    rw(3) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(4)
                    fAsmolen.dtAdim1.Rows.Add(rw)
                    rw = Nothing

                ElseIf k >= Adim13_Ayrim_Nokta And k <= Adim13_Ayrim_Nokta + 1 Then
                    rw = fAsmolen.dtAdim2.NewRow
                    rw(0) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(1)
                    rw(1) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(2)
                    rw(2) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(3)
                    rw(3) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(4)
                    fAsmolen.dtAdim2.Rows.Add(rw)
                    rw = Nothing
                ElseIf k > Adim13_Ayrim_Nokta + 1 Then
                    rw = fAsmolen.dtAdim3.NewRow
                    rw(0) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(1)
                    rw(1) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(2)
                    rw(2) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(3)
                    rw(3) = dsVeri.Tables(CInt(lblCount.Text) - 1).Rows(k)(4)
                    fAsmolen.dtAdim3.Rows.Add(rw)
                    rw = Nothing
                End If
            Next
        End If


        fAsmolen.ShowDialog()

        ' Results are written back only when the dialog reports _OK. After a cancel, the code
        ' jumps to the final rebind at the end.
        If fAsmolen._OK Then

            Dim dtAdim1 As DataTable = fAsmolen.dtAdim1
            Dim dtAdim2 As DataTable = fAsmolen.dtAdim2
            Dim dtAdim3 As DataTable = fAsmolen.dtAdim3

            Dim L1, L2, Alan As Double
            Dim R1 As Double

            L1 = CDbl(fAsmolen.txtL1.Text)
            L2 = CDbl(fAsmolen.txtL2.Text)
            Alan = CDbl(fAsmolen.txtAlan.Text)
            txtAlan.Text = Alan

            'Önce dört bölgenin R toplamını bulalım once birinci ve üç bölgeyi toplayalım
            R1 = 0
            ' Regions 1 and 3 are shared by both heat paths, so their thickness/conductivity
            ' resistances are summed once into R1.
            For i = 0 To dtAdim1.Rows.Count - 1
                R1 += dtAdim1.Rows(i).Item("DM") / dtAdim1.Rows(i).Item("Lamda")
            Next

            For i = 0 To dtAdim3.Rows.Count - 1
                R1 += dtAdim3.Rows(i).Item("DM") / dtAdim3.Rows(i).Item("Lamda")
            Next

            RthToplami1 = R1
            RthToplami2 = R1
            'Simdi de 2nolu sıkıştırılmış bölgeyi udan bulalım
            RthToplami1 += dtAdim2.Rows(0).Item("DM") / dtAdim2.Rows(0).Item("Lamda")
            RthToplami2 += dtAdim2.Rows(1).Item("DM") / dtAdim2.Rows(1).Item("Lamda")
            Dim IcYuzeyDirenci As Double = 0
            Dim DisYuzeyDirenci As Double = 0


            ' YuzeyDirencleriniGetir returns "inner|outer" for the current YapiKismi, and both
            ' surface resistances are added to each path total.
            IcYuzeyDirenci = CDbl(Split(YuzeyDirencleriniGetir(YapiKismi), "|")(0))
            DisYuzeyDirenci = CDbl(Split(YuzeyDirencleriniGetir(YapiKismi), "|")(1))

            RthToplami1 = RthToplami1 + IcYuzeyDirenci + DisYuzeyDirenci
            RthToplami2 = RthToplami2 + IcYuzeyDirenci + DisYuzeyDirenci

            ' U is the inverse of the length-weighted mean of the two path resistances. For
            ' example, with Rt1 = 2, Rt2 = 1, L1 = 0.3 and L2 = 0.1, the weights are 0.75 and
            ' 0.25, so the mean is 1.5 + 0.25 = 1.75 and U ≈ 0.571.
            Dim Uhesap As Double = 1 / ((RthToplami1 * L1 / (L1 + L2)) + (RthToplami2 * L2 / (L1 + L2)))


            Try
                ' The page's result table is reduced to one row holding the area and the computed
                ' U. UDegeriKontrolEt later checks the first cell of that row.
                dsVeriAU.Tables(CInt(lblCount.Text) - 1).Rows.Clear()
                Dim rw As DataRow = dsVeriAU.Tables(CInt(lblCount.Text) - 1).NewRow()
                rw("Alan") = txtAlan.Text
                rw("HesaplananU") = Uhesap
                dsVeriAU.Tables(CInt(lblCount.Text) - 1).Rows.Add(rw)
                rw = Nothing

                ' "#.###" drops the leading zero for values below 1, so that branch formats with
                ' "0#.###" and converts through CDbl to remove the extra zero. For example, 0.5714
                ' becomes "00.571", then 0.571.
                If Uhesap < 1 Then
                    txtUDegeri.Text = CDbl(Format(Uhesap, "0#.###"))
                Else
                    txtUDegeri.Text = Format(Uhesap, "#.###")
                End If

                FormDuzenle()
            Catch ex As Exception
            End Try

            Dim FlAd As String
            FlAd = "ASMOLEN"

            If Islem = 0 Then
                Dim FlTable As New DataTable(lblCount.Text)
                FlTable.Columns.Add("Li", System.Type.GetType("System.String"))
                FlTable.Columns.Add("BilesenAdi", System.Type.GetType("System.String"))
                Dim flRow As DataRow = FlTable.NewRow
                ' The saved split point is dtAdim1's row count. The rebuild below writes region 1
                ' first, so on the next edit exactly those rows fall before the split again.
                flRow(0) = L1 & "||" & L2 & "||" & Alan & "||" & dtAdim1.Rows.Count
                flRow(1) = FlAd
                FlTable.Rows.Add(flRow)
                dsVeriASM.Tables.Add(FlTable)
                FlTable = Nothing
                flRow = Nothing
            Else
                ' Only a table whose name matches the page is updated, and its single row is
                ' overwritten in place.
                For i = 0 To dsVeriASM.Tables.Count - 1
                    Try
                        If lblCount.Text = dsVeriASM.Tables(i).TableName Then
                            dsVeriASM.Tables(i).Rows(0)(0) = L1 & "||" & L2 & "||" & Alan & "||" & dtAdim1.Rows.Count
                            dsVeriASM.Tables(i).Rows(0)(1) = FlAd
                        End If
                    Catch ex As Exception

                    End Try
                Next
            End If

            Dim no As Object = 1
            ' The grid is detached while the page table is cleared and refilled. It is rebound
            ' after the rebuild.
            dgYapiGirdileri.DataSource = Nothing
            dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Clear()
            ' The page table is refilled in the order region 1, region 2, region 3, with the No
            ' column counted up from 1 across all three. This order is what lets the split index
            ' separate the regions again on the next edit.
            For i = 0 To dtAdim1.Rows.Count - 1
                Dim DR As DataRow = dsVeri.Tables(CInt(lblCount.Text) - 1).NewRow()
                DR(0) = no
                DR(1) = dtAdim1.Rows(i).Item("DM")
                DR(2) = dtAdim1.Rows(i).Item("MalzemeAdi")
                DR(3) = dtAdim1.Rows(i).Item("Lamda")
                DR(4) = dtAdim1.Rows(i).Item("µ")
                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Add(DR)
                DR = Nothing
                no += 1
            Next

            i = 0
            For i = 0 To dtAdim2.Rows.Count - 1
                Dim DR As DataRow = dsVeri.Tables(CInt(lblCount.Text) - 1).NewRow()
                DR(0) = no
                DR(1) = dtAdim2.Rows(i).Item("DM")
                DR(2) = dtAdim2.Rows(i).Item("MalzemeAdi")
                DR(3) = dtAdim2.Rows(i).Item("Lamda")
                DR(4) = dtAdim2.Rows(i).Item("µ")
                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Add(DR)
                DR = Nothing
                no += 1
            Next

            i = 0
            For i = 0 To dtAdim3.Rows.Count - 1
                Dim DR As DataRow = dsVeri.Tables(CInt(lblCount.Text) - 1).NewRow()
                DR(0) = no
                DR(1) = dtAdim3.Rows(i).Item("DM")
                DR(2) = dtAdim3.Rows(i).Item("MalzemeAdi")
                DR(3) = dtAdim3.Rows(i).Item("Lamda")
                DR(4) = dtAdim3.Rows(i).Item("µ")
                dsVeri.Tables(CInt(lblCount.Text) - 1).Rows.Add(DR)
                DR = Nothing
                no += 1
            Next

        End If

        ' The rebind runs in every path that reaches it, including a cancelled dialog, so the grid
        ' and section images always show the page's current table.
        dgYapiGirdileri.DataSource = dsVeri.Tables(CInt(lblCount.Text) - 1)
        KesitGoruntuleriAyarla(dsVeri.Tables(CInt(lblCount.Text) - 1))

    End Sub

#End Region

    ''' <summary>
    ''' Accepts digits, Backspace and a single comma (code 44). A second comma and every other key
    ''' are marked handled and never reach the box.
    ''' </summary>
    Private Sub txtAlan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlan.KeyPress
        Dim ikey As Integer
        ikey = Asc(e.KeyChar)
        Select Case ikey
            Case 48 To 57
            Case Keys.Back
            Case 44
                If InStr(txtAlan.Text, ",") = 0 Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
                Exit Sub
            Case Else
                e.Handled = True
                Exit Sub
        End Select
        e.Handled = False
    End Sub

    ''' <summary>
    ''' Searches for str with DiziIcindeResimAra, and a return of 100 counts as no match. On no
    ''' match, str is shortened with EtiketKes and searched again. The loop repeats until some
    ''' search returns a value other than 100.
    ''' </summary>
    Function ResimIndeksGetir(ByVal str As String)
        Dim ImageIndexNumarasi As Integer

        Do
            ImageIndexNumarasi = DiziIcindeResimAra(str)
            If ImageIndexNumarasi = 100 Then
                str = EtiketKes(str)
                ImageIndexNumarasi = DiziIcindeResimAra(str)
                If ImageIndexNumarasi = 100 Then
                Else
                    Exit Do
                End If
            Else
                Exit Do
            End If
        Loop

        Return ImageIndexNumarasi
    End Function


    ''' <summary>
    ''' After grid edits, the No column of every row is renumbered from 1 in row order. If the
    ''' DataSource is missing or is not a DataTable, the exception is swallowed and nothing changes.
    ''' </summary>
    Private Sub dgYapiGirdileri_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgYapiGirdileri.Validated
        Dim dt As DataTable
        Try
            dt = dgYapiGirdileri.DataSource
            Dim sira As Integer = 1
            For Each dr As DataRow In dt.Rows
                dr("No") = sira
                sira += 1
            Next
            dgYapiGirdileri.DataSource = dt
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Adds four typed columns to dtKopyalananMlz, creating the table first if needed. Each
    ''' ColumnName assignment replaces the name given to the constructor, so the final names are
    ''' "d(m)", "Malzeme Adı", "Lamda(W/mK)" and "µ". Adding the same names to a table that already
    ''' has them throws, so this should run once per table.
    ''' </summary>
    Sub KopyalaTableOlustur()

        If dtKopyalananMlz Is Nothing Then
            dtKopyalananMlz = New DataTable
        End If

        Dim column As DataColumn
        column = New DataColumn("dm")
        column.DataType = System.Type.GetType("System.Double")
        column.DefaultValue = 0
        column.ColumnName = "d(m)"
        dtKopyalananMlz.Columns.Add(column)

        column = New DataColumn("Ad")
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Malzeme Adı"
        column.MaxLength = 255
        dtKopyalananMlz.Columns.Add(column)

        column = New DataColumn("Lamda")
        column.DataType = System.Type.GetType("System.Double")
        column.ColumnName = "Lamda(W/mK)"
        dtKopyalananMlz.Columns.Add(column)

        column = New DataColumn("µ")
        column.ColumnName = "µ"
        column.DataType = Type.GetType("System.Int64")
        dtKopyalananMlz.Columns.Add(column)
    End Sub

    'Sonuchesaplananuaslinda boş olmamali
    Public Function UDegeriKontrolEt() As Boolean
        ' Returns True whenever the form is hidden. When it is visible, the result is False if the
        ' page's result table is missing, has no rows, or has an empty first cell.
        UDegeriKontrolEt = True
        If Me.Visible Then
            Dim SayfaSayisi As Integer = CInt(lblCount.Text)
            Try
                If dsVeriAU.Tables(SayfaSayisi - 1).Rows(0)(0).ToString = "" Then
                    UDegeriKontrolEt = False
                End If
            Catch ex As Exception
                UDegeriKontrolEt = False
            End Try
        End If
        Return UDegeriKontrolEt
    End Function

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The help file path is built from AppPath plus a fixed relative path.
        Dim pdfPath As String = IK_TNM.TanimFonksiyonlari.AppPath & "Help\SolrarexAsm.pdf"
        Try
            ' Help.ShowHelp hands the PDF to the system's viewer: MONO_HELP_VIEWER under Mono, which
            ' says so itself when that viewer can't be started. An exception ends in the message.
            Help.ShowHelp(Me, pdfPath)
        Catch ex As Exception
            MessageBox.Show("Hata : " & ex.Message, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub mnDipNot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnDipNot.Click
        ' Follows the same pattern as the help picture, opening the footnotes PDF and reporting
        ' any exception in a message box.
        Dim pdfPath As String = IK_TNM.TanimFonksiyonlari.AppPath & "TipOfDay\DIPNOTLAR.pdf"
        Try
            Help.ShowHelp(Me, pdfPath)
        Catch ex As Exception
            MessageBox.Show("Hata Oluştu : " & ex.Message, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the vertical and horizontal picture-control arrays and the ImgIndeks table. Column 0
    ''' of ImgIndeks holds a dotted label and column 1 holds an index, both stored as strings.
    ''' </summary>
    Public Sub ImageIndeksDoldur()
        picDikey(0) = img1
        picDikey(1) = img2
        picDikey(2) = img3
        picDikey(3) = img4
        picDikey(4) = img5
        picDikey(5) = img6
        picDikey(6) = img7
        picDikey(7) = img8
        picDikey(8) = img9
        picDikey(9) = img10
        picDikey(10) = img11


        picYatay(0) = imgY1
        picYatay(1) = imgY2
        picYatay(2) = imgY3
        picYatay(3) = imgY4
        picYatay(4) = imgY5
        picYatay(5) = imgY6
        picYatay(6) = imgY7
        picYatay(7) = imgY8
        picYatay(8) = imgY9
        picYatay(9) = imgY10
        picYatay(10) = imgY11
        picYatay(11) = imgY12
        picYatay(12) = imgY13

        ' Several labels share the same index value, so the mapping from label to index is
        ' many-to-one.
        ImgIndeks(0, 0) = "1" : ImgIndeks(0, 1) = "0"
        ImgIndeks(1, 0) = "2.1" : ImgIndeks(1, 1) = "1"
        ImgIndeks(2, 0) = "2.2" : ImgIndeks(2, 1) = "2"
        ImgIndeks(3, 0) = "3" : ImgIndeks(3, 1) = "1"
        ImgIndeks(4, 0) = "4.1" : ImgIndeks(4, 1) = "3"
        ImgIndeks(5, 0) = "4.2" : ImgIndeks(5, 1) = "3"
        ImgIndeks(6, 0) = "4.3" : ImgIndeks(6, 1) = "13"
        ImgIndeks(7, 0) = "4.4" : ImgIndeks(7, 1) = "3"
        ImgIndeks(8, 0) = "4.5" : ImgIndeks(8, 1) = "12"
        ImgIndeks(9, 0) = "4.6" : ImgIndeks(9, 1) = "12"
        ImgIndeks(10, 0) = "4.7" : ImgIndeks(10, 1) = "3"
        ImgIndeks(11, 0) = "4.8" : ImgIndeks(11, 1) = "3"
        ImgIndeks(12, 0) = "4.9" : ImgIndeks(12, 1) = "3"
        ImgIndeks(13, 0) = "5" : ImgIndeks(13, 1) = "4"
        ImgIndeks(14, 0) = "6" : ImgIndeks(14, 1) = "5"
        ImgIndeks(15, 0) = "7" : ImgIndeks(15, 1) = "7"
        ImgIndeks(16, 0) = "7.1" : ImgIndeks(16, 1) = "6"
        ImgIndeks(17, 0) = "7.3" : ImgIndeks(17, 1) = "5"
        ImgIndeks(18, 0) = "8" : ImgIndeks(18, 1) = "8"
        ImgIndeks(19, 0) = "9.1" : ImgIndeks(19, 1) = "9"
        ImgIndeks(20, 0) = "9.2" : ImgIndeks(20, 1) = "10"
        ImgIndeks(21, 0) = "10" : ImgIndeks(21, 1) = "11"
        ImgIndeks(22, 0) = "5.5" : ImgIndeks(22, 1) = "5"
        ImgIndeks(23, 0) = "9.2.2" : ImgIndeks(23, 1) = "14"
    End Sub

#Region "Anti-Asmolen İşlemleri"


    ''' <summary>
    ''' Acts only on a right-click. The three context-menu items are enabled only when YapiKismi is
    ''' within TavanUzeriAcik..TabanAcikGecitUzeri.
    ''' </summary>
    Private Sub btnAsmolen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAsmolen.MouseDown
        If e.Button = MouseButtons.Right Then   'Right Click
            If YapiKismi >= GirdiKisimlari.TavanUzeriAcik And YapiKismi <= GirdiKisimlari.TabanAcikGecitUzeri Then
                Dim flag As Boolean = False
                Dim i As Integer = 0
                ' Checks whether the current page already has a parameter record, using the same
                ' name match as AsmolenIslemi.
                For i = 0 To dsVeriASM.Tables.Count - 1
                    Try
                        If lblCount.Text = dsVeriASM.Tables(i).TableName Then
                            flag = True
                            Exit For
                        End If
                    Catch ex As Exception

                    End Try
                Next
                ' With a record, the first item is disabled and the other two are enabled. Without
                ' one, only the first item is enabled.
                If flag Then
                    cnxAsmolen.MenuItems(0).Enabled = False
                    cnxAsmolen.MenuItems(1).Enabled = True
                    cnxAsmolen.MenuItems(2).Enabled = True
                Else
                    cnxAsmolen.MenuItems(0).Enabled = True
                    cnxAsmolen.MenuItems(1).Enabled = False
                    cnxAsmolen.MenuItems(2).Enabled = False
                End If
            Else
                cnxAsmolen.MenuItems(0).Enabled = False
                cnxAsmolen.MenuItems(1).Enabled = False
                cnxAsmolen.MenuItems(2).Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a new calculation with an empty dialog.
    ''' </summary>
    Private Sub mnAsmolenOlustur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAsmolenOlustur.Click
        AsmolenIslemi(0)
    End Sub
    Private Sub mnAsmolenSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAsmolenSil.Click
        ' Removes the current page's parameter record.
        AsmolenIslemi(1)
    End Sub

    Private Sub mnAsmolenDuzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAsmolenDuzenle.Click
        ' Reopens the dialog, prefilled from the stored record and the page's layers.
        AsmolenIslemi(2)
    End Sub

#End Region

    Private Sub cnxAsmolen_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cnxAsmolen.Popup


    End Sub
End Class
