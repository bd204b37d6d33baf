''' <summary>
''' "TS 2164'den Bul": the window U from its glazing (type, pane gap and gas fill give Ug) and its
''' frame, read from the TS 2164 table. Pencere reads isOK, txtAlan, txtU and MainCamID (1 single,
''' 2 double, 3 low-e glazing) after ShowDialog.
''' </summary>
Public Class PencereManuel

    Public isOK As Boolean = False
    Public MainCamID As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        cmbDolgu.DisplayMember = "Description"
        cmbDolgu.ValueMember = "DolguTypeID"
        cmbDolgu.DataSource = DolguTipiGetir()
        cmbCerceve.DisplayMember = "Adi"
        cmbCerceve.ValueMember = "ID"
        cmbCerceve.DataSource = UfGetir()
        cmbCamTipi.DisplayMember = "Description"
        cmbCamTipi.ValueMember = "CamTypeID"
        cmbCamTipi.DataSource = CamTipiGetir()
    End Sub

    ''' <summary>
    ''' Window U from the TS 2164 table PencereUW: one row per glazing Ug (column UH), one column
    ''' Uf1, Uf2... per frame of PencereSutun.
    ''' </summary>
    Public Shared Function PencereUBul(ByVal CerceveID As Integer, ByVal Uh As Double) As Double
        Return UPencereGetir("SELECT Uf" & CerceveID & " FROM PencereUW WHERE UH=?", Uh)
    End Function

    Private Sub cmbCamTipi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCamTipi.SelectedIndexChanged
        If Not IsNumeric(cmbCamTipi.SelectedValue) Then Exit Sub
        MainCamID = MainCamIDGetir(cmbCamTipi.SelectedValue)
        cmbOlcu.DisplayMember = "Description"
        cmbOlcu.ValueMember = "OlcuID"
        cmbOlcu.DataSource = OlcuGetir(cmbCamTipi.SelectedValue)
    End Sub

    Private Sub UHesapla(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOlcu.SelectedIndexChanged, cmbDolgu.SelectedIndexChanged, cmbCerceve.SelectedIndexChanged
        txtUh.Text = ""
        txtU.Text = ""
        If Not (IsNumeric(cmbOlcu.SelectedValue) And IsNumeric(cmbDolgu.SelectedValue) And IsNumeric(cmbCerceve.SelectedValue)) Then Exit Sub
        ' Ug is a two-decimal value of the table; rounding keeps it the row key of PencereUW.
        Dim Uh As Double = Math.Round(UhGetir(cmbOlcu.SelectedValue, cmbDolgu.SelectedValue), 2)
        txtUh.Text = Uh
        txtU.Text = PencereUBul(cmbCerceve.SelectedValue, Uh)
    End Sub

    Private Sub btnTamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTamam.Click
        If Not IsNumeric(txtAlan.Text) OrElse Not IsNumeric(txtU.Text) OrElse CDbl(txtU.Text) = 0 Then
            MessageBox.Show("Lütfen pencere alanını giriniz, camı ve çerçeveyi seçiniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        isOK = True
        Close()
    End Sub

    Private Sub btnIptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIptal.Click
        Close()
    End Sub

End Class
