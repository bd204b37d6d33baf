' Handles the buttons on a form that edits the layers of a wall, ceiling or floor. A context
' menu's items are enabled according to the chosen part and to whether a matching table already
' exists in dsVeriASM. The up and down buttons swap the first selected grid row with its neighbour
' in the table from TableDondur, renumber the rows and pass the grid's data source to
' KesitGoruntuleriAyarla.
Imports DevExpress.XtraReports.UI

Partial Public Class Malzeme
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Public Variables "

    ''' <summary>
    ''' Values are implicit and zero-based, so the three wall kinds are 0 to 2, the ceiling kinds 3
    ''' to 5 and the floor kinds 6 to 8. The range test in btnAsmolen_Click depends on this order,
    ''' so new members must not be inserted between groups.
    ''' </summary>
    Enum GirdiKisimlari
        DuvarDisHavayaAcik
        DuvarIsitilmayanIcOrtamaBitisik
        DuvarTopragaTemasEden
        TavanUzeriAcik
        TavanCatiliKullanilan
        TavanCatiliKullanilmayan
        TabanDisHavayaAcik
        TabanIsitilmayanIcOrtamaBitisik
        TabanAcikGecitUzeri
    End Enum

    ''' <summary>
    ''' Explicit values start at 1, unlike GirdiKisimlari, so the two enums cannot be cast into each
    ''' other.
    ''' </summary>
    Enum YapiGirdileri
        Duvar = 1
        Tavan = 2
        Taban = 3
    End Enum

    Public Structure Bilesen
        Public No As Integer
        Public Chk As Boolean
        Public DM As Double
        Public Ad As String
        Public Lamda As Double
        Public U As Long
        Public Pano As Boolean
    End Structure


#End Region

#Region "Form Events"
#End Region

#Region "Controls Actions"

    Private Sub btnAsmolen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsmolen.Click
        Dim noktaMenu As System.Drawing.Point

        ' TavanUzeriAcik is 3 and TabanAcikGecitUzeri is 8, so every ceiling and floor kind passes
        ' and all three wall kinds fall to the Else branch with the whole menu disabled.
        If YapiKismi >= GirdiKisimlari.TavanUzeriAcik And YapiKismi <= GirdiKisimlari.TabanAcikGecitUzeri Then
            Dim Varmi As Boolean
            Dim i As Integer

            Varmi = False
            ' Looks for a table in dsVeriASM whose name equals the label text, and stops at the
            ' first match.
            For i = 0 To dsVeriASM.Tables.Count - 1
                Try
                    If lblCount.Text = dsVeriASM.Tables(i).TableName Then
                        Varmi = True
                        Exit For
                    End If
                Catch Hata As Exception
                End Try
            Next

            ' Item 0 and items 1–2 are always in opposite states, so only one of the two groups is
            ' usable at a time.
            If Varmi Then
                cnxAsmolen.MenuItems(0).Enabled = False : cnxAsmolen.MenuItems(1).Enabled = True
                cnxAsmolen.MenuItems(2).Enabled = True
            Else
                cnxAsmolen.MenuItems(0).Enabled = True : cnxAsmolen.MenuItems(1).Enabled = False
                cnxAsmolen.MenuItems(2).Enabled = False
            End If

        Else
            cnxAsmolen.MenuItems(0).Enabled = False : cnxAsmolen.MenuItems(1).Enabled = False : cnxAsmolen.MenuItems(2).Enabled = False
        End If

        ' The point is relative to btnAsmolen, so the menu opens 80 pixels right and 12 down from
        ' the button's top-left corner.
        noktaMenu = New System.Drawing.Point(80, 12)
        cnxAsmolen.Show(btnAsmolen, noktaMenu)
    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking, so HesaplaU runs after every toggle.
    ''' </summary>
    Private Sub chkHavalandirma_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHavalandirma.CheckedChanged
        HesaplaU()
    End Sub

    Private Sub btnAsagi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsagi.Click
        Dim GirdiTable As DataTable = TableDondur(True)
        Dim yeniRow1, yeniRow2 As DataRow

        ' The copy is a snapshot, so both rows are read before either is overwritten. Without it,
        ' row i would already hold row i+1's values when they were copied back, and both rows
        ' would end up equal.
        Dim OrjinalTable As DataTable = GirdiTable.Copy
        For i As Integer = 0 To GirdiTable.Rows.Count - 1
            If dgYapiGirdileri.IsSelected(i) = True Then
                ' The last row cannot move down. If it is the selected row, nothing changes and
                ' the loop goes on to later rows.
                If i <> GirdiTable.Rows.Count - 1 Then
                    yeniRow1 = OrjinalTable.Rows(i)
                    yeniRow2 = OrjinalTable.Rows(i + 1)

                    GirdiTable.Rows(i)(0) = yeniRow2(0)
                    GirdiTable.Rows(i)(1) = yeniRow2(1)
                    GirdiTable.Rows(i)(2) = yeniRow2(2)
                    GirdiTable.Rows(i)(3) = yeniRow2(3)
                    GirdiTable.Rows(i)(4) = yeniRow2(4)
                    GirdiTable.Rows(i + 1)(0) = yeniRow1(0)
                    GirdiTable.Rows(i + 1)(1) = yeniRow1(1)
                    GirdiTable.Rows(i + 1)(2) = yeniRow1(2)
                    GirdiTable.Rows(i + 1)(3) = yeniRow1(3)
                    GirdiTable.Rows(i + 1)(4) = yeniRow1(4)

                    ' The swap also swapped column 0, so it is rewritten as 1-based positions.
                    ' With rows 1,2,3 and index 0 moved down, the numbers read 2,1,3 and become
                    ' 1,2,3 again.
                    For k As Integer = 0 To GirdiTable.Rows.Count - 1
                        GirdiTable.Rows(k)(0) = k + 1
                    Next

                    ' Moves the selection with the row, so repeated clicks keep moving the same
                    ' entry down one step each time.
                    dgYapiGirdileri.UnSelect(i)
                    dgYapiGirdileri.Select(i + 1)
                    OrjinalTable = Nothing
                    yeniRow1 = Nothing
                    yeniRow2 = Nothing
                    ' Only the first selected row is moved, because of the Exit For after this
                    ' call.
                    Call KesitGoruntuleriAyarla(dgYapiGirdileri.DataSource)
                    Exit For
                End If
            End If
        Next
    End Sub

    Private Sub btnYukari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYukari.Click
        Dim GirdiTable As DataTable = TableDondur(True)
        Dim yeniRow1, yeniRow11 As DataRow

        Dim OrjinalTable As DataTable = GirdiTable.Copy
        For i As Integer = 0 To GirdiTable.Rows.Count - 1
            If dgYapiGirdileri.IsSelected(i) = True Then
                ' The first row cannot move up. Otherwise the steps mirror btnAsagi_Click with i-1
                ' in place of i+1.
                If i <> 0 Then
                    yeniRow1 = OrjinalTable.Rows(i)
                    yeniRow11 = OrjinalTable.Rows(i - 1)

                    GirdiTable.Rows(i)(0) = yeniRow11(0)
                    GirdiTable.Rows(i)(1) = yeniRow11(1)
                    GirdiTable.Rows(i)(2) = yeniRow11(2)
                    GirdiTable.Rows(i)(3) = yeniRow11(3)
                    GirdiTable.Rows(i)(4) = yeniRow11(4)
                    GirdiTable.Rows(i - 1)(0) = yeniRow1(0)
                    GirdiTable.Rows(i - 1)(1) = yeniRow1(1)
                    GirdiTable.Rows(i - 1)(2) = yeniRow1(2)
                    GirdiTable.Rows(i - 1)(3) = yeniRow1(3)
                    GirdiTable.Rows(i - 1)(4) = yeniRow1(4)

                    For k As Integer = 0 To GirdiTable.Rows.Count - 1
                        GirdiTable.Rows(k)(0) = k + 1
                    Next

                    dgYapiGirdileri.UnSelect(i)
                    dgYapiGirdileri.Select(i - 1)
                    OrjinalTable = Nothing
                    yeniRow1 = Nothing
                    yeniRow11 = Nothing
                    Call KesitGoruntuleriAyarla(dgYapiGirdileri.DataSource)
                    Exit For
                End If
            End If
        Next
    End Sub

#End Region

#Region "List Events"

    Private Sub lwMalzemeler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lwMalzemeler.SelectedIndexChanged
    End Sub

#End Region

End Class
