' Manages a list of door components for a form, each stored as its own DataTable with a single row
' of area (A) and U value. The tables go into dsKapi when kpdugumIndex is 0 and into dsIstKapi
' otherwise, so kpdugumIndex must be set before the form loads. lblCount holds the 1-based
' position of the table currently shown. Add creates a new table and moves to it, Back and Forward
' page through the tables, and Delete removes the last table. Leaving either text box, or
' double-clicking a list entry, writes the current A and U into the shown table through
' TabloyaEkle.
Imports IK_TNM

Public Class Kapi
    Inherits System.Windows.Forms.Form
    Public lwColor, lwAColor As System.Drawing.Color
    ''' <summary>
    ''' Holds the component tables used when kpdugumIndex is 0; their names start with "Dış Kapı".
    ''' </summary>
    Public dsKapi As New Data.DataSet
    ''' <summary>
    ''' Holds the component tables used for any nonzero kpdugumIndex; their names start with
    ''' "Isıt.Ic.Ort.Kapı".
    ''' </summary>
    Public dsIstKapi As New Data.DataSet
    Dim _kpdugumIndex As Integer


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Scaled to a wider system font (Mono), the right-anchored group grows past the page: the
        ' form keeps its designed size.
        Me.AutoScaleMode = AutoScaleMode.None

        'Add any initialization after the InitializeComponent() call

        EnableDoubleBuffering()

    End Sub

#Region " Property Procedures "
    ''' <summary>
    ''' Every handler checks this value to choose the dataset and the table name prefix, so changing
    ''' it while tables exist switches to the other list.
    ''' </summary>
    Public Property kpdugumIndex() As Integer
        Get
            Return _kpdugumIndex
        End Get
        Set(ByVal Value As Integer)
            _kpdugumIndex = Value
        End Set
    End Property
#End Region
#Region " Procedures "
    ''' <summary>
    ''' The three styles together make painting happen in one pass through an off-screen buffer,
    ''' which reduces flicker; UpdateStyles applies them to the window that already exists.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(ControlStyles.DoubleBuffer Or _
                    ControlStyles.UserPaint Or _
                    ControlStyles.AllPaintingInWmPaint, _
                    True)
        Me.UpdateStyles()
    End Sub
#End Region
#Region " Form Events "
    ''' <summary>
    ''' Fills the list with the reference U values, then creates the first table for the chosen
    ''' dataset.
    ''' </summary>
    Private Sub KapiBilgileri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        KapiUGetir()
        DataTableOlustur(False)

        ' When the hidden form is shown again, its datasets still hold the earlier tables, and
        ' adding the first table again fails silently on its duplicate name. Forward is therefore
        ' offered only when at least two tables exist.
        If kpdugumIndex = 0 Then
            If dsKapi.Tables.Count > 1 Then btnIleri.Enabled = True
        Else
            If dsIstKapi.Tables.Count > 1 Then btnIleri.Enabled = True
        End If
        btnSil.Enabled = True
        btnGeri.Enabled = False

    End Sub


    ''' <summary>
    ''' The area is required first because UDegeriAta writes the area and U together into the
    ''' current table.
    ''' </summary>
    Private Sub lwKapi_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lwKapi.DoubleClick

        If txtAlan.Text = "" Then
            MessageBox.Show("Lütfen ilk olarak Alan değerini giriniz...", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            UDegeriAta()
        End If
    End Sub

    Public Sub UDegeriAta()
        ' Subitem 1 is the Ukapi value that KapiUGetir placed beside each door name.
        txtUDegeri.Text = lwKapi.SelectedItems(0).SubItems(1).Text
        TabloyaEkle(txtAlan.Text, txtUDegeri.Text)

    End Sub
#End Region

    ''' <summary>
    ''' Each row adds a list item with the KapiAdi text and attaches Ukapi as its second column.
    ''' kpIndex - 1 is the index of the item just added: for the first row kpIndex becomes 1, so
    ''' item 0 gets the subitem.
    ''' </summary>
    Public Sub KapiUGetir()

        lwColor = System.Drawing.Color.FromName("SeaShell")
        lwAColor = System.Drawing.Color.FromName("DarkOrange")

        Dim dt As DataTable = TanimFonksiyonlari.KapiUGetir()

        Dim kpIndex As Integer = 0
        For Each row As DataRow In dt.Rows
            kpIndex = kpIndex + 1

            lwKapi.Items.Add(row("KapiAdi"))
            lwKapi.Items(kpIndex - 1).SubItems.Add(row("Ukapi"))

        Next

    End Sub

    ''' <summary>
    ''' A True argument names the table from txtAdi, which btnEkle has just set; False uses the
    ''' fixed first-table name. New DataColumn objects are built on every call because a column can
    ''' belong to only one table.
    ''' </summary>
    Public Sub DataTableOlustur(ByVal NeredenGeliyor As Boolean)

        Dim ColumnA As New DataColumn("A")
        ColumnA.ColumnName = "A"
        ColumnA.DataType = System.Type.GetType("System.Double")

        Dim ColumnU As New DataColumn("U")
        ColumnU.ColumnName = "U"
        ColumnU.DataType = System.Type.GetType("System.Double")

        If NeredenGeliyor = True Then
            Dim TabloAdı As String = txtAdi.Text

            Dim dt As New DataTable(TabloAdı)
            dt.Columns.Add(ColumnA)
            dt.Columns.Add(ColumnU)
            Try
                ' DataTableCollection.Add throws when the name already exists, and the exception
                ' is swallowed, so the existing table with its row is kept.
                If kpdugumIndex = 0 Then dsKapi.Tables.Add(dt) Else dsIstKapi.Tables.Add(dt)
            Catch ex As Exception

            End Try

        Else

            Dim TabloAdı As String
            Dim dt As DataTable

            If kpdugumIndex = 0 Then
                TabloAdı = "Dış Kapı1"
                dt = New DataTable(TabloAdı)

            Else
                TabloAdı = "Isıt.Ic.Ort.Kapı1"
                dt = New DataTable(TabloAdı)
            End If

            dt.Columns.Add(ColumnA)
            dt.Columns.Add(ColumnU)
            Try
                If kpdugumIndex = 0 Then dsKapi.Tables.Add(dt) Else dsIstKapi.Tables.Add(dt)
            Catch ex As Exception

            End Try
            ColumnA = Nothing
            ColumnU = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Replacing "." with "," and then converting the string implicitly to Double follows the
    ''' current culture; under a comma-decimal culture, "1.5" becomes "1,5", which gives 1.5. The
    ''' target table is at index lblCount - 1, so lblCount "2" writes into Tables(1).
    ''' </summary>
    Public Sub TabloyaEkle(ByVal A As String, ByVal U As String)
        Dim A_Value As Double = Replace(A, ".", ",")

        Dim nRow As DataRow
        Dim U_Value As Double = Replace(U, ".", ",")

        If kpdugumIndex = 0 Then
            ' Clearing the rows first keeps exactly one row per table, which the paging and delete
            ' handlers read as Rows(0).
            dsKapi.Tables(CInt(lblCount.Text) - 1).Rows.Clear()
            nRow = dsKapi.Tables(CInt(lblCount.Text) - 1).NewRow()

            nRow("A") = A_Value
            nRow("U") = U_Value

            dsKapi.Tables(CInt(lblCount.Text) - 1).Rows.Add(nRow)
        Else
            dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows.Clear()
            nRow = dsIstKapi.Tables(CInt(lblCount.Text) - 1).NewRow()

            nRow("A") = A_Value
            nRow("U") = U_Value

            dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows.Add(nRow)
        End If

        nRow = Nothing

    End Sub

    ''' <summary>
    ''' Repositions the form every time it is shown or hidden.
    ''' </summary>
    Private Sub Kapi_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged

        TanimFonksiyonlari.SetFormPosition(Me)

    End Sub
    ''' <summary>
    ''' Both fields must be filled. The Leave handlers have already stored them in the current
    ''' table, and the fields are cleared here so the new component starts empty.
    ''' </summary>
    Private Sub btnEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEkle.Click
        If txtAlan.Text <> "" And txtUDegeri.Text <> "" Then

            Try
                btnSil.Enabled = True
                btnGeri.Enabled = True
                ' The new table is the last one, so there is nothing to move forward to.
                btnIleri.Enabled = False

                If kpdugumIndex = 0 Then
                    ' With 2 existing tables, the new name is "Dış Kapı3" and lblCount becomes 3,
                    ' which points at the table DataTableOlustur(True) is about to add.
                    txtAdi.Text = "Dış Kapı" & dsKapi.Tables.Count + 1
                    lblCount.Text = dsKapi.Tables.Count + 1
                Else
                    txtAdi.Text = "Isıt.Ic.Ort.Kapı" & dsIstKapi.Tables.Count + 1
                    lblCount.Text = dsIstKapi.Tables.Count + 1
                End If

                DataTableOlustur(True)

                txtAlan.Text = ""
                txtUDegeri.Text = ""

            Catch ex As Exception

            End Try
        Else
            MessageBox.Show("Lütfen boş alanları doldurduktan sonra yeni kapı bileşeni eklemeyi deneyiniz.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Always removes the last table, whichever one is on screen, and then shows the new last
    ''' table. With 3 tables, index 2 is removed, lblCount becomes 2 and Tables(1) is displayed.
    ''' With 1 table, lblCount becomes 0, the fields are cleared and the form is hidden.
    ''' </summary>
    Private Sub btnSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSil.Click


        Dim Count As Integer
        If kpdugumIndex = 0 Then
            Count = dsKapi.Tables.Count
            If Count >= 1 Then dsKapi.Tables.RemoveAt(Count - 1)

            ' IIf keeps lblCount at 0 when there were no tables to remove.
            lblCount.Text = IIf(Count - 1 >= 0, Count - 1, 0)
            'Sadece bir tane tablo kalmışşa(ilkine geri gelmişsek) lblCount.Text de 1 olacaktır

            If CInt(lblCount.Text) >= 1 Then

                txtAdi.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).TableName
                ' Reads Rows(0) with no Try, so it relies on TabloyaEkle having filled this table.
                txtAlan.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                txtUDegeri.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString

                If CInt(lblCount.Text) = 1 Then
                    btnSil.Enabled = True
                    btnGeri.Enabled = False
                    btnIleri.Enabled = False

                Else
                    btnIleri.Enabled = False
                    btnGeri.Enabled = True
                End If
            Else
                If CInt(lblCount.Text) = 0 Then
                    txtAlan.Text = ""
                    txtUDegeri.Text = ""
                    Me.Hide()

                End If
            End If

        Else

            Count = dsIstKapi.Tables.Count
            If Count >= 1 Then dsIstKapi.Tables.RemoveAt(Count - 1)

            lblCount.Text = IIf(Count - 1 >= 0, Count - 1, 0)
            'Sadece bir tane tablo kalmışşa(ilkine geri gelmişsek) lblCount.Text de 1 olacaktır

            If CInt(lblCount.Text) >= 1 Then

                txtAdi.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).TableName
                txtAlan.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                txtUDegeri.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString

                If CInt(lblCount.Text) = 1 Then
                    btnSil.Enabled = True
                    btnGeri.Enabled = False
                    btnIleri.Enabled = False

                Else
                    btnIleri.Enabled = False
                    btnGeri.Enabled = True
                End If
            Else
                If CInt(lblCount.Text) = 0 Then
                    txtAlan.Text = ""
                    txtUDegeri.Text = ""
                    Me.Hide()
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Both fields must be filled before moving, so leaving a component empty is refused.
    ''' </summary>
    Private Sub btnGeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeri.Click

        If txtAlan.Text = "" Or txtUDegeri.Text = "" Then
            MessageBox.Show("Lütfen boş alanları doldurduktan sonra işleminize devam ediniz.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If kpdugumIndex = 0 Then
            If CInt(lblCount.Text) > 1 Then

                ' Steps back one position and loads that table. The Try leaves the fields empty
                ' for a table that has no row yet.
                lblCount.Text = CInt(lblCount.Text) - 1
                txtAlan.Text = ""
                txtUDegeri.Text = ""

                txtAdi.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).TableName
                Try
                    txtAlan.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                    txtUDegeri.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                Catch ex As Exception
                    txtAlan.Text = ""
                    txtUDegeri.Text = ""
                End Try

            End If


            ' At position 1 there is nothing earlier; any position below the table count allows
            ' moving forward again.
            If CInt(lblCount.Text) = 1 Then btnGeri.Enabled = False
            If CInt(lblCount.Text) < dsKapi.Tables.Count Then btnIleri.Enabled = True
        Else
            If CInt(lblCount.Text) > 1 Then

                lblCount.Text = CInt(lblCount.Text) - 1
                txtAlan.Text = ""
                txtUDegeri.Text = ""

                txtAdi.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).TableName
                Try
                    txtAlan.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                    txtUDegeri.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                Catch ex As Exception
                    txtAlan.Text = ""
                    txtUDegeri.Text = ""
                End Try

            End If


            If CInt(lblCount.Text) = 1 Then btnGeri.Enabled = False
            If CInt(lblCount.Text) < dsIstKapi.Tables.Count Then btnIleri.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Steps forward only while lblCount is below the table count. Unlike Back, it does not require
    ''' the fields to be filled first.
    ''' </summary>
    Private Sub btnIleri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIleri.Click

        Try
            If kpdugumIndex = 0 Then
                If CInt(lblCount.Text) < dsKapi.Tables.Count Then
                    lblCount.Text = CInt(lblCount.Text) + 1
                    txtAlan.Text = ""
                    txtUDegeri.Text = ""
                    txtAdi.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).TableName
                    Try
                        txtAlan.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                        txtUDegeri.Text = dsKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                    Catch ex As Exception
                        txtAlan.Text = ""
                        txtUDegeri.Text = ""
                    End Try

                End If

                ' Reaching the last table disables Forward, and any position past 1 allows Back.
                If CInt(lblCount.Text) = dsKapi.Tables.Count Then btnIleri.Enabled = False
                If CInt(lblCount.Text) > 1 Then btnGeri.Enabled = True

            Else

                If CInt(lblCount.Text) < dsIstKapi.Tables.Count Then
                    lblCount.Text = CInt(lblCount.Text) + 1
                    txtAlan.Text = ""
                    txtUDegeri.Text = ""
                    txtAdi.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).TableName
                    Try
                        txtAlan.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                        txtUDegeri.Text = dsIstKapi.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                    Catch ex As Exception
                        txtAlan.Text = ""
                        txtUDegeri.Text = ""
                    End Try

                End If

                If CInt(lblCount.Text) = dsIstKapi.Tables.Count Then btnIleri.Enabled = False
                If CInt(lblCount.Text) > 1 Then btnGeri.Enabled = True

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves only when both fields are numeric, so a half-entered pair never reaches TabloyaEkle,
    ''' whose implicit Double conversion would throw.
    ''' </summary>
    Private Sub txtAlan_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlan.Leave

        If txtUDegeri.Text <> "" And IsNumeric(txtUDegeri.Text) = True And IsNumeric(txtAlan.Text) = True Then TabloyaEkle(txtAlan.Text, txtUDegeri.Text)

    End Sub

    ''' <summary>
    ''' Accepts only digits, Backspace and Enter; Keys.Back and Keys.Enter equal the character codes
    ''' 8 and 13. One comma (code 44) is also allowed. A period is rejected, so the "." replacement
    ''' in TabloyaEkle only matters for text set in code, such as a U value taken from the list.
    ''' </summary>
    Private Sub txtAlan_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlan.KeyPress

        Dim intKeyAscii As Integer
        intKeyAscii = Asc(e.KeyChar)

        Select Case intKeyAscii
            Case 48 To 57, Keys.Back, Keys.Enter 'Sayılar, BackSpace ve Enter Tuşu
                e.Handled = False
            Case 44
                ' InStr returns 0 when no comma is present, and 0 compares equal to False. For
                ' "12" a comma is accepted, but a second comma in "12,5" is blocked.
                If InStr(txtAlan.Text, ",") = False Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Case Else
                e.Handled = True

        End Select

    End Sub

    ''' <summary>
    ''' Uses the same check as txtAlan_Leave, so the row is written from whichever box the user
    ''' leaves last.
    ''' </summary>
    Private Sub txtUDegeri_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUDegeri.Leave
        If txtUDegeri.Text <> "" And IsNumeric(txtUDegeri.Text) = True And IsNumeric(txtAlan.Text) = True Then TabloyaEkle(txtAlan.Text, txtUDegeri.Text)
    End Sub

    ''' <summary>
    ''' Until an area is entered, every key is discarded and focus returns to the area box. This
    ''' keeps the order in which the area is entered before the U value.
    ''' </summary>
    Private Sub txtUDegeri_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUDegeri.KeyPress

        If txtAlan.Text = "" Then
            MessageBox.Show("Lütfen ilk olarak Kapı Alanı değerini giriniz!", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            e.Handled = True
            txtAlan.Focus()
        Else

            Dim intKeyAscii As Integer
            intKeyAscii = Asc(e.KeyChar)

            Select Case intKeyAscii
                Case 48 To 57, Keys.Back, Keys.Enter 'Sayılar, BackSpace ve Enter Tuşu
                    e.Handled = False
                Case 44
                    If InStr(txtUDegeri.Text, ",") = False Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
                Case Else
                    e.Handled = True
            End Select
        End If

    End Sub

End Class
