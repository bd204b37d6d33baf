''' <summary>
''' Page 15: building type, net room height, ventilation, gross volume and the Q limit that the
''' calculation and the reports read. AnaForm's OdaYuksekligi_15 fills the controls from the
''' SaveFile and OdaYuksekligiDataAktar reads them back.
''' </summary>
Public Class OdaYuksekligi

    ''' <summary>
    ''' The project's district, set by AnaForm; its climate region picks the Q limit formula.
    ''' </summary>
    Public IlceID As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        cmbBinalar.DisplayMember = "BinaTipi"
        cmbBinalar.DataSource = BinaTipGetir()
    End Sub

    ''' <summary>
    ''' Q limit of the standard for a region: Parametre1 x A/V + Parametre2, with the same three
    ''' A/V bands and the m2/m3 choice that HesapKes uses.
    ''' </summary>
    Public Shared Function QSinirDegeri(ByVal BolgeNo As Integer, ByVal BuyukYukseklik As Boolean, ByVal AV As Double) As Double
        Dim Formul As Integer = 2
        If AV <= 0.2 Then
            Formul = 1
        ElseIf AV >= 1.05 Then
            Formul = 3
        End If
        Dim dt As DataTable = QDegeriBul(BolgeNo, IIf(BuyukYukseklik, "m3", "m2"), Formul)
        Return CDbl(dt.Rows(0).Item("Parametre1")) * AV + CDbl(dt.Rows(0).Item("Parametre2"))
    End Function

    ''' <summary>
    ''' Ventilation loss Hh = 0,33 x nh x Vh, with the ventilated volume Vh = 0,8 x V brüt.
    ''' </summary>
    Public Shared Function HhHesapla(ByVal nh As Double, ByVal VBrut As Double) As Double
        Return 0.33 * nh * 0.8 * VBrut
    End Function

    Private Sub cmbBinalar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBinalar.SelectedIndexChanged
        If cmbBinalar.SelectedIndex < 0 Then Exit Sub
        txtTi.Text = IcSicaklikBul(cmbBinalar.GetItemText(cmbBinalar.SelectedItem))
    End Sub

    Private Sub rdbDogal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbDogal.CheckedChanged
        ' Natural ventilation takes nh = 0,8; a mechanical system's rate is typed in.
        txtNh.ReadOnly = rdbDogal.Checked
        If rdbDogal.Checked Then txtNh.Text = 0.8
    End Sub

    Private Sub rdbBuyukYukseklik_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbBuyukYukseklik.CheckedChanged
        lblHesaplananQ.Text = IIf(rdbBuyukYukseklik.Checked, "Q sınır değeri (kWh/m³)", "Q sınır değeri (kWh/m²)")
    End Sub

    Private Sub btnHesapla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHesapla.Click
        Hesapla()
    End Sub

    Public Sub Hesapla()
        If Not IsNumeric(txtVBrut.Text) OrElse CDbl(txtVBrut.Text) = 0 OrElse Not IsNumeric(txtNh.Text) Then
            MessageBox.Show("Lütfen V brüt ve nh değerlerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim AV As Double = 0
        If IsNumeric(txtAToplam.Text) Then AV = CDbl(txtAToplam.Text) / CDbl(txtVBrut.Text)
        Dim Hh As Double = HhHesapla(CDbl(txtNh.Text), CDbl(txtVBrut.Text))
        txtAV.Text = FormatAyarla(AV, 2)
        txtHh.Text = FormatAyarla(Hh, 2)
        txtH.Text = FormatAyarla(IIf(IsNumeric(txtHi.Text), txtHi.Text, 0) + Hh, 2)
        Try
            txtHesaplananQ.Text = FormatAyarla(QSinirDegeri(BolgeGetir(IlceID), rdbBuyukYukseklik.Checked, AV), 2)
        Catch ex As Exception
            MessageBox.Show("Q sınır değeri bulunamadı. Lütfen proje bilgilerinde ili ve ilçeyi seçiniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtSayi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVBrut.KeyPress, txtNh.KeyPress
        ' Digits, backspace and one comma as the decimal separator.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, Keys.Back
                e.Handled = False
            Case 44
                e.Handled = InStr(CType(sender, TextBox).Text, ",") > 0
            Case Else
                e.Handled = True
        End Select
    End Sub

End Class
