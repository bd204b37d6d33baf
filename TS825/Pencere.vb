''' <summary>
''' Manages a list of window entries, each kept as a one-row DataTable with columns A, U, Image,
''' Name, Satir and Sutun, in dsPencere when pncdugumIndex is 0 and in dsIstPencere otherwise. A
''' value reaches the current entry in one of three ways: picking a cell in dg (HucreSec), typing U
''' directly (txtUDegeri_Leave, image 3), or the PencereManuel dialog (images 4 to 6). Each of these
''' writes through TabloyaEkle and refreshes the labels through AciklamaYaz. lblCount.Text holds the
''' 1-based position of the shown entry, and the save, delete and navigation paths index the table
''' as lblCount - 1. pncdugumIndex has to be set before Load, because Load creates the first table
''' in whichever set it selects.
''' </summary>
Public Class Pencere

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Runs after InitializeComponent, so the paint styles are applied to a form whose controls
        ' already exist.
        EnableDoubleBuffering()
    End Sub

#Region "Variables"

    ''' <summary>
    ''' Backing store for pncdugumIndex; 0 selects dsPencere and any other value selects
    ''' dsIstPencere throughout the form.
    ''' </summary>
    Dim _pncdugumIndex As Integer

    ''' <summary>
    ''' Set only by lwPencere_MouseDown, together with yKoordinat, from the mouse position in the
    ''' sender's coordinates.
    ''' </summary>
    Public xKoordinat As Integer
    Public yKoordinat
    ''' <summary>
    ''' Holds one DataTable per window entry when pncdugumIndex is 0; being public, it can be read
    ''' or pre-filled from outside the form.
    ''' </summary>
    Public dsPencere As New DataSet
    ''' <summary>
    ''' The same one-table-per-entry store, used when pncdugumIndex is non-zero.
    ''' </summary>
    Public dsIstPencere As New DataSet
#End Region

#Region "Properties"
    Public Property pncdugumIndex() As Integer
        Get
            Return _pncdugumIndex
        End Get
        Set(ByVal Value As Integer)
            _pncdugumIndex = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' AllPaintingInWmPaint and UserPaint together with DoubleBuffer make the form paint through an
    ''' off-screen buffer, and UpdateStyles applies the new bits straight away.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
           ControlStyles.UserPaint Or _
           ControlStyles.DoubleBuffer, True)
        Me.UpdateStyles()
    End Sub
    Private Sub PencereBilgileri_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is bound before the first table is created, so dg can be clicked as soon as the
        ' form is shown.
        PencereTablosuDoldur()
        ' False makes DataTableOlustur create the fixed first entry name instead of reading
        ' txtAdi.
        DataTableOlustur(False)
        ' Navigation and delete buttons are enabled from the table count of the chosen set.
        Dim ds As DataSet = IIf(pncdugumIndex = 0, dsPencere, dsIstPencere)
        If ds.Tables.Count > 1 Then
            btnIleri.Enabled = True
            btnGeri.Enabled = False
            btnSil.Enabled = True
        ElseIf ds.Tables.Count = 1 Then
            btnIleri.Enabled = False
            btnGeri.Enabled = False
            btnSil.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' NeredenGeliyor True names the new table from txtAdi.Text, as btnEkle sets it; False uses the
    ''' fixed first name for the active set. New DataColumn objects are built on every call because
    ''' a column can belong to only one DataTable, and adding one that is already in another table
    ''' throws.
    ''' </summary>
    Sub DataTableOlustur(ByVal NeredenGeliyor As Boolean)
        Dim dcA, dcU, dcImage, dcName, dcSatir, dcSutun As DataColumn
        Dim dtTable As DataTable
        Dim TableName As String

        dcA = New DataColumn("A")
        dcA.ColumnName = "A"
        dcA.DataType = System.Type.GetType("System.Double")
        dcU = New DataColumn("U")
        dcU.ColumnName = "U"
        dcU.DataType = System.Type.GetType("System.Double")
        dcImage = New DataColumn("Image")
        dcImage.ColumnName = "Image"
        dcImage.DataType = System.Type.GetType("System.Int32")
        dcName = New DataColumn("Name")
        dcName.ColumnName = "Name"
        dcName.DataType = System.Type.GetType("System.String")

        dcSatir = New DataColumn("Satir")
        dcSatir.ColumnName = "Satir"
        dcSatir.DataType = System.Type.GetType("System.Int32")
        dcSutun = New DataColumn("Sutun")
        dcSutun.ColumnName = "Sutun"
        dcSutun.DataType = System.Type.GetType("System.Int32")
        If NeredenGeliyor = True Then
            TableName = txtAdi.Text
            dtTable = New DataTable(TableName)
            dtTable.Columns.Add(dcA)
            dtTable.Columns.Add(dcU)
            dtTable.Columns.Add(dcImage)
            dtTable.Columns.Add(dcName)
            dtTable.Columns.Add(dcSatir)
            dtTable.Columns.Add(dcSutun)
            ' If a table with the same name is already in the set, Tables.Add throws and the
            ' exception is swallowed, so the set keeps its existing table and no duplicate is
            ' added.
            Try
                If pncdugumIndex = 0 Then
                    dsPencere.Tables.Add(dtTable)
                Else
                    dsIstPencere.Tables.Add(dtTable)
                End If
            Catch ex As Exception
            End Try
        Else
            If pncdugumIndex = 0 Then
                TableName = "Dış Pencere1"
                dtTable = New DataTable(TableName)
            Else
                TableName = "Isıt.Ic.Ort.Pencere1"
                dtTable = New DataTable(TableName)
            End If
            dtTable.Columns.Add(dcA)
            dtTable.Columns.Add(dcU)
            dtTable.Columns.Add(dcImage)
            dtTable.Columns.Add(dcName)
            dtTable.Columns.Add(dcSatir)
            dtTable.Columns.Add(dcSutun)
            ' Same swallowed duplicate-name case; this keeps a set that was filled earlier from
            ' getting a second first table when the form loads again.
            Try
                If pncdugumIndex = 0 Then
                    dsPencere.Tables.Add(dtTable)
                Else
                    dsIstPencere.Tables.Add(dtTable)
                End If
            Catch ex As Exception
            End Try
            dcA = Nothing
            dcU = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Gets the reference table from IK_TNM.TanimFonksiyonlari.PencereUDegerleri and shows it in dg
    ''' through its DefaultView.
    ''' </summary>
    Sub PencereTablosuDoldur()
        Dim dtDatas As DataTable
        dtDatas = IK_TNM.TanimFonksiyonlari.PencereUDegerleri()

        dtDatas.TableName = "dtPencere"
        ' With AllowNew False on the view, the bound grid offers no new-row line, so the user can
        ' only pick existing cells.
        dtDatas.DefaultView.AllowNew = False

        dg.DataSource = dtDatas.DefaultView
    End Sub

    ''' <summary>
    ''' Stores the value of a grid cell as the current entry. The column number picks the image
    ''' index: column 1 gives 0, columns 2 to 5 give 1, and 6 and above give 2. For example, column
    ''' 3 gives tag 1. A column of 0 never reaches this method, because dg_CurrentCellChanged
    ''' filters it out.
    ''' </summary>
    Sub HucreSec(ByVal SatirNo As Integer, ByVal SutunNo As Integer)
        Dim tag As Integer
        ' The area has to be present first, because TabloyaEkle runs CDbl on it and an empty
        ' string would not convert.
        If txtAlan.Text = "" Then
            MessageBox.Show("Lütfen ilk olarak Alan değerini giriniz...", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            txtUDegeri.Text = dg.Item(SatirNo, SutunNo).ToString
            If SutunNo = 1 Then
                tag = 0
            ElseIf SutunNo >= 2 And SutunNo <= 5 Then
                tag = 1
            ElseIf SutunNo > 5 Then
                tag = 2
            End If
            imgDuvar.Image = imgList.Images(tag)
            TabloyaEkle(txtAlan.Text, txtUDegeri.Text, tag, txtAdi.Text, SatirNo, SutunNo)
            AciklamaYaz(txtUDegeri.Text, SatirNo, SutunNo, True)
        End If
    End Sub
    ''' <summary>
    ''' With durum True, lblPencere takes the text between the first "{" and the next "}" of dg's
    ''' cell at (satir, sutun); for a cell "2,4 {abc}" that is "abc". lblCam is chosen by sutun from
    ''' 1 to 10. With durum False, lblPencere gets a fixed text and sutun 1 to 3 picks lblCam. Any
    ''' other sutun leaves lblCam unchanged.
    ''' </summary>
    Sub AciklamaYaz(ByVal U As String, ByVal satir As Integer, ByVal sutun As Integer, ByVal durum As Boolean)
        If durum = True Then
            ' If the cell has no "{", Split returns a single element and index 1 throws; the catch
            ' leaves lblPencere with its previous text.
            Try
                lblPencere.Text = Split(Split(dg.Item(satir, sutun), "{", -1)(1), "}", -1)(0)
            Catch ex As Exception
            End Try
            If sutun = 1 Then
                lblCam.Text = "Tek Camlı Pencere"
            ElseIf sutun = 2 Then
                lblCam.Text = "Çift Camlı Pencere - Araboşluk genişliği <= 6"
            ElseIf sutun = 3 Then
                lblCam.Text = "Çift Camlı Pencere - Araboşluk genişliği <= 9"
            ElseIf sutun = 4 Then
                lblCam.Text = "Çift Camlı Pencere - Araboşluk genişliği <= 12"
            ElseIf sutun = 5 Then
                lblCam.Text = "Çift Camlı Pencere - Araboşluk genişliği <= 16"
            ElseIf sutun = 6 Then
                lblCam.Text = "Çift Camlı Low-e Pencere - Araboşluk genişliği <= 6"
            ElseIf sutun = 7 Then
                lblCam.Text = "Çift Camlı Low-e Pencere - Araboşluk genişliği <= 9"
            ElseIf sutun = 8 Then
                lblCam.Text = "Çift Camlı Low-e Pencere - Araboşluk genişliği <= 12"
            ElseIf sutun = 9 Then
                lblCam.Text = "Çift Camlı Low-e Pencere - Araboşluk genişliği <= 16"
            ElseIf sutun = 10 Then
                lblPencere.Text = "Tasarımcı tarafından tanımlanmıştır."
                lblCam.Text = ""
            End If
        Else
            lblPencere.Text = "TS 2164'den seçilmiş değer"
            If sutun = 1 Then
                lblCam.Text = "Tek Camlı Pencere"
            ElseIf sutun = 2 Then
                lblCam.Text = "Çift Camlı Pencere"
            ElseIf sutun = 3 Then
                lblCam.Text = "Üç Camlı Pencere"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Overwrites the only row of the table at position lblCount - 1 in the active set; Rows.Clear
    ''' first keeps each entry at exactly one row. A and U have "." replaced by "," before CDbl, so
    ''' "1.5" becomes "1,5". CDbl then parses that with the current culture, and non-numeric text
    ''' throws to the caller.
    ''' </summary>
    Sub TabloyaEkle(ByVal A As String, ByVal U As String, ByVal imageindex As Integer, ByVal Adi As String, ByVal Satir As Integer, ByVal sutun As Integer)
        Dim dr As DataRow
        Dim CevA As Double = CDbl(Replace(A, ".", ",", 1, -1))
        Dim CevU As Double = CDbl(Replace(U, ".", ",", 1, -1))

        If pncdugumIndex = 0 Then
            ' lblCount.Text must hold an integer from 1 to the table count; 0 or a larger value
            ' makes the Tables index throw.
            dsPencere.Tables(CInt(lblCount.Text) - 1).Rows.Clear()
            dr = dsPencere.Tables(CInt(lblCount.Text) - 1).NewRow()
            dr.Item("A") = CevA
            dr.Item("U") = CevU
            dr.Item("Image") = imageindex
            dr.Item("Name") = Adi
            dr.Item("Satir") = Satir
            dr.Item("Sutun") = sutun
            dsPencere.Tables(CInt(lblCount.Text) - 1).Rows.Add(dr)
        Else
            dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows.Clear()
            dr = dsIstPencere.Tables(CInt(lblCount.Text) - 1).NewRow()
            dr.Item("A") = CevA
            dr.Item("U") = CevU
            dr.Item("Image") = imageindex
            dr.Item("Name") = Adi
            dr.Item("Satir") = Satir
            dr.Item("Sutun") = sutun
            dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows.Add(dr)
        End If

        dr = Nothing
    End Sub

    ''' <summary>
    ''' Only records the press position into xKoordinat and yKoordinat; nothing else in this form
    ''' reads them.
    ''' </summary>
    Private Sub lwPencere_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        xKoordinat = e.X
        yKoordinat = e.Y
    End Sub

    ''' <summary>
    ''' Runs on both show and hide. It positions the form through SetFormPosition, then rebuilds the
    ''' labels from the first table's Satir and Sutun, which are columns 4 and 5 in the order
    ''' DataTableOlustur adds them.
    ''' </summary>
    Private Sub Pencere_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Call IK_TNM.TanimFonksiyonlari.SetFormPosition(Me)
        If pncdugumIndex = 0 Then
            If Not txtUDegeri.Text = "" Then
                Try
                    ' The string values convert implicitly to the Integer parameters; an empty
                    ' table or a missing row throws, and the catch clears both labels.
                    Call AciklamaYaz(txtUDegeri.Text, dsPencere.Tables(0).Rows(0).Item(4).ToString, dsPencere.Tables(0).Rows(0).Item(5).ToString, True)
                Catch ex As Exception
                    lblPencere.Text = ""
                    lblCam.Text = ""
                End Try
            Else
                lblPencere.Text = ""
                lblCam.Text = ""
            End If
        Else
            If Not txtUDegeri.Text = "" Then
                Try
                    Call AciklamaYaz(txtUDegeri.Text, dsIstPencere.Tables(0).Rows(0).Item(4).ToString, dsIstPencere.Tables(0).Rows(0).Item(5).ToString, True)
                Catch ex As Exception
                    lblPencere.Text = ""
                    lblCam.Text = ""
                End Try
            Else
                lblPencere.Text = ""
                lblCam.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends a new entry only when both area and U are filled, then clears the inputs for it. The
    ''' new table has no row until a cell, a typed U or the manual dialog writes one.
    ''' </summary>
    Private Sub btnEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEkle.Click
        If (Not txtAlan.Text = "") And (Not txtUDegeri.Text = "") Then
            Try
                btnSil.Enabled = True
                btnGeri.Enabled = True
                btnIleri.Enabled = False
                If pncdugumIndex = 0 Then
                    ' & binds more loosely than +, so the count is incremented first: with two
                    ' tables the name becomes "Dış Pencere3" and lblCount becomes "3".
                    txtAdi.Text = "Dış Pencere" & dsPencere.Tables.Count + 1
                    lblCount.Text = dsPencere.Tables.Count + 1
                Else
                    txtAdi.Text = "Isıt.Ic.Ort.Pencere" & dsIstPencere.Tables.Count + 1
                    lblCount.Text = dsIstPencere.Tables.Count + 1
                End If
                ' txtAdi.Text has to be set before this call, because the True path takes the
                ' table name from it.
                DataTableOlustur(True)
                txtAlan.Text = ""
                txtUDegeri.Text = ""
                lblPencere.Text = ""
                lblCam.Text = ""
            Catch ex As Exception
            End Try
        Else
            MessageBox.Show("Lütfen boş alanları doldurduktan sonra yeni pencere bileşeni eklemeyi deneyiniz.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Always removes the last table, whichever entry is shown, then shows the new last entry. For
    ''' example, with 3 tables, index 2 is removed, lblCount becomes "2" and table index 1 is
    ''' loaded. When none are left, the inputs are cleared and the form hides.
    ''' </summary>
    Private Sub btnSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSil.Click
        Dim DSCount As Integer
        If pncdugumIndex = 0 Then
            DSCount = dsPencere.Tables.Count
            If DSCount >= 1 Then
                dsPencere.Tables.RemoveAt(DSCount - 1)
            End If

            ' IIf evaluates both branches and keeps lblCount at 0 rather than -1 when the set was
            ' already empty.
            lblCount.Text = IIf(DSCount - 1 >= 0, DSCount - 1, 0)
            If CInt(lblCount.Text) >= 1 Then
                txtAdi.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).TableName
                txtAlan.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                txtUDegeri.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                ' The stored Image value goes back through a string to an Integer index into
                ' imgList.
                imgDuvar.Image = imgList.Images(CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString))

                Call AciklamaYaz(txtUDegeri.Text, CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString), CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString), True)
                ' When one entry remains there is nowhere to go back to, so Geri and Ileri are
                ' both disabled; otherwise the shown entry is the last one, so only Geri stays
                ' enabled.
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
                    Hide()
                End If
            End If
        Else
            DSCount = dsIstPencere.Tables.Count
            If DSCount >= 1 Then
                dsIstPencere.Tables.RemoveAt(DSCount - 1)
            End If

            lblCount.Text = IIf(DSCount - 1 >= 0, DSCount - 1, 0)
            If CInt(lblCount.Text) >= 1 Then
                txtAdi.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).TableName
                txtAlan.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                txtUDegeri.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                imgDuvar.Image = imgList.Images(CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString))

                Call AciklamaYaz(txtUDegeri.Text, CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString), CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString), True)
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
                    Hide()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves one entry back, but only when area and U are both filled, so the current entry is
    ''' never left half-entered. At position 1 it changes nothing and just disables Geri.
    ''' </summary>
    Private Sub btnGeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeri.Click
        If txtAlan.Text = "" Or txtUDegeri.Text = "" Then
            MessageBox.Show("Lütfen boş alanları doldurduktan sonra işleminiz devam ediniz.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If pncdugumIndex = 0 Then
                If CInt(lblCount.Text) > 1 Then
                    lblCount.Text = CInt(lblCount.Text) - 1
                    txtAdi.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).TableName
                    txtAlan.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                    txtUDegeri.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                    imgDuvar.Image = imgList.Images(CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString))

                    ' Image 3 marks a directly typed U with no grid cell behind it, so the fixed
                    ' column-10 description is used instead of reading dg.
                    If CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString) = 3 Then
                        Call AciklamaYaz(0, 0, 10, True)
                    Else
                        Call AciklamaYaz(txtUDegeri.Text, dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString, dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString, True)
                    End If
                End If

                If CInt(lblCount.Text) = 1 Then
                    btnGeri.Enabled = False
                End If
                ' Ileri is only ever enabled here; disabling it is left to btnIleri_Click, once it
                ' reaches the last table.
                If CInt(lblCount.Text) < dsPencere.Tables.Count Then
                    btnIleri.Enabled = True
                End If
            Else
                If CInt(lblCount.Text) > 1 Then
                    lblCount.Text = CInt(lblCount.Text) - 1
                    txtAdi.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).TableName
                    txtAlan.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                    txtUDegeri.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                    imgDuvar.Image = imgList.Images(CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString))

                    If CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString) = 3 Then
                        Call AciklamaYaz(0, 0, 10, True)
                    Else
                        Call AciklamaYaz(txtUDegeri.Text, dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString, dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString, True)
                    End If

                    Call AciklamaYaz(txtUDegeri.Text, dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString, dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString, True)
                End If

                If CInt(lblCount.Text) = 1 Then
                    btnGeri.Enabled = False
                End If
                If CInt(lblCount.Text) < dsIstPencere.Tables.Count Then
                    btnIleri.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves one entry forward while lblCount is below the table count, without checking the
    ''' inputs; it then disables Ileri at the last table and enables Geri past the first.
    ''' </summary>
    Private Sub btnIleri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIleri.Click
        If pncdugumIndex = 0 Then
            If CInt(lblCount.Text) < dsPencere.Tables.Count Then
                lblCount.Text = CInt(lblCount.Text) + 1
                txtAdi.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).TableName
                txtAlan.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                txtUDegeri.Text = dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                imgDuvar.Image = imgList.Images(CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString))

                If CInt(dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString) = 3 Then
                    Call AciklamaYaz(0, 0, 10, True)
                Else
                    Call AciklamaYaz(txtUDegeri.Text, dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString, dsPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString, True)
                End If
            End If

            ' Reaching the table count means the shown entry is the last one.
            If CInt(lblCount.Text) = dsPencere.Tables.Count Then
                btnIleri.Enabled = False
            End If
            If CInt(lblCount.Text) > 1 Then
                btnGeri.Enabled = True
            End If
        Else
            If CInt(lblCount.Text) < dsIstPencere.Tables.Count Then
                lblCount.Text = CInt(lblCount.Text) + 1
                txtAdi.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).TableName
                txtAlan.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("A").ToString
                txtUDegeri.Text = dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("U").ToString
                imgDuvar.Image = imgList.Images(CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString))

                If CInt(dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Image").ToString) = 3 Then
                    Call AciklamaYaz(0, 0, 10, True)
                Else
                    Call AciklamaYaz(txtUDegeri.Text, dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Satir").ToString, dsIstPencere.Tables(CInt(lblCount.Text) - 1).Rows(0).Item("Sutun").ToString, True)
                End If
            End If

            If CInt(lblCount.Text) = dsIstPencere.Tables.Count Then
                btnIleri.Enabled = False
            End If
            If CInt(lblCount.Text) > 1 Then
                btnGeri.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs only when U is already present, so a row written earlier can be updated with the new
    ''' area.
    ''' </summary>
    Private Sub txtAlan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlan.Leave
        If Not txtUDegeri.Text = "" Then
            ' Saves the new area under the window's name, keeping its image, row and column.
            ' Passing sutun 0 with durum False sets only lblPencere.
            Dim rw As DataRow = IIf(pncdugumIndex = 0, dsPencere, dsIstPencere).Tables(CInt(lblCount.Text) - 1).Rows(0)
            Call TabloyaEkle(txtAlan.Text, txtUDegeri.Text, rw.Item("Image"), txtAdi.Text, rw.Item("Satir"), rw.Item("Sutun"))
            Call AciklamaYaz(txtUDegeri.Text, 0, 0, False)
        End If
    End Sub
    ''' <summary>
    ''' Allows Backspace (8), Enter (13), the digits 48 to 57, and one comma (code 44); every other
    ''' key, including ".", is swallowed. For example, with "12,5" already typed, a second comma is
    ''' refused.
    ''' </summary>
    Private Sub txtAlan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAlan.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        Select Case KeyAscii
            Case Keys.Back, Keys.Enter, 48 To 57
                e.Handled = False
            Case 44
                If InStr(txtAlan.Text, ",", CompareMethod.Binary) = 0 Then e.Handled = False Else e.Handled = True

                Exit Sub
            Case Else
                e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' A directly typed U is saved as image 3 with Satir and Sutun 0 only when both fields pass
    ''' IsNumeric; otherwise nothing is stored.
    ''' </summary>
    Private Sub txtUDegeri_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUDegeri.Leave
        If IsNumeric(txtAlan.Text) Then
            If (Not txtUDegeri.Text = "") And IsNumeric(txtUDegeri.Text) Then
                Call TabloyaEkle(txtAlan.Text, txtUDegeri.Text, 3, txtAdi.Text, 0, 0)
                ' Column 10 with durum True sets the fixed "designer" text in lblPencere and
                ' empties lblCam.
                Call AciklamaYaz(0, 0, 10, True)
                imgDuvar.Image = imgList.Images(3)
            End If
        End If
    End Sub
    Private Sub dg_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg.CurrentCellChanged
        ' Column 0 is skipped, so HucreSec only ever receives column numbers of 1 and above.
        If dg.CurrentCell.ColumnNumber > 0 Then
            Call HucreSec(dg.CurrentCell.RowNumber, dg.CurrentCell.ColumnNumber)
        End If
    End Sub

    ''' <summary>
    ''' Opens PencereManuel modally and, when isOK is set, copies its area and U. MainCamID 1, 2 or
    ''' 3 selects image 4, 5 or 6 and the durum False description for sutun 1 to 3. Any other
    ''' MainCamID copies the text but writes no row.
    ''' </summary>
    Private Sub btnManuel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManuel.Click
        Dim OBJ As New PencereManuel
        OBJ.ShowDialog(Me)
        If OBJ.isOK = True Then
            txtAlan.Text = OBJ.txtAlan.Text
            txtUDegeri.Text = OBJ.txtU.Text


            If OBJ.MainCamID = 1 Then 'Tek cam
                ' The dialog's text is stored with Satir and Sutun 0, because no grid cell stands
                ' behind a manual entry.
                Call TabloyaEkle(OBJ.txtAlan.Text, OBJ.txtU.Text, 4, txtAdi.Text, 0, 0)
                Call AciklamaYaz(0, 0, 1, False)
                imgDuvar.Image = imgList.Images(4)
            ElseIf OBJ.MainCamID = 2 Then 'Ciftcam
                Call TabloyaEkle(OBJ.txtAlan.Text, OBJ.txtU.Text, 5, txtAdi.Text, 0, 0)
                Call AciklamaYaz(0, 0, 2, False)
                imgDuvar.Image = imgList.Images(5)
            ElseIf OBJ.MainCamID = 3 Then 'LOWE
                Call TabloyaEkle(OBJ.txtAlan.Text, OBJ.txtU.Text, 6, txtAdi.Text, 0, 0)
                Call AciklamaYaz(0, 0, 3, False)
                imgDuvar.Image = imgList.Images(6)
            End If
        End If
    End Sub

    Private Sub dg_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles dg.Navigate
    End Sub
End Class
