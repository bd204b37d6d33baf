''' <summary>
''' Page 21, heat bridges. Each entry is a detail with its Ψ value (W/mK) for the chosen measuring
''' system and a length l (m); the sum of Ψ x l (W/K) is the heat bridge loss. AnaForm keeps the
''' entries in __IsiKoprusu_ListBoxString, the choices in __IsiKoprusu_OtherString
''' ("structure index::Ψi::Ψe::Ψoi::manual Ψ") and the sum in __IsiKoprusu_IsiKoprusuGetir.
''' </summary>
Public Class IsiKoprusu

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        cmbYapilar.DisplayMember = "YapiAdi"
        cmbYapilar.DataSource = IsiKoprusuYapilariGetir()
    End Sub

    ''' <summary>
    ''' Entries are joined by "##"; the fields of one entry by " | ": name, Ψ, l, Ψ x l.
    ''' </summary>
    Public Sub DegerleriYukle(ByVal ListBoxString As String, ByVal OtherString As String)
        Dim Secimler() As String = Split(OtherString, "::")
        If CInt(Secimler(0)) < cmbYapilar.Items.Count Then cmbYapilar.SelectedIndex = CInt(Secimler(0))
        rdbWi.Checked = CBool(Secimler(1))
        rdbWe.Checked = CBool(Secimler(2))
        rdbWio.Checked = CBool(Secimler(3))
        chkManuel.Checked = CBool(Secimler(4))
        lstIsiKopruleri.Items.Clear()
        If ListBoxString <> "" Then lstIsiKopruleri.Items.AddRange(Split(ListBoxString, "##"))
        txtToplam.Text = FormatAyarla(IsiKoprusuGetir(), 2)
    End Sub

    Public Function ListBoxStringGetir() As String
        Dim Satirlar(lstIsiKopruleri.Items.Count - 1) As String
        lstIsiKopruleri.Items.CopyTo(Satirlar, 0)
        Return Join(Satirlar, "##")
    End Function

    Public Function OtherStringGetir() As String
        Return cmbYapilar.SelectedIndex & "::" & rdbWi.Checked & "::" & rdbWe.Checked & "::" & rdbWio.Checked & "::" & chkManuel.Checked
    End Function

    Public Function IsiKoprusuGetir() As Double
        Dim Toplam As Double = 0
        For Each Satir As String In lstIsiKopruleri.Items
            Toplam += CDbl(Split(Satir, " | ")(3))
        Next
        Return Toplam
    End Function

    Private Sub cmbYapilar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYapilar.SelectedIndexChanged
        lstDetaylar.Items.Clear()
        If cmbYapilar.SelectedIndex < 0 Then Exit Sub
        ' IsiKoprusu_ID follows the list order, 1 for the first structure.
        Dim dt As DataTable = IsiKoprusuYapiAyrintilariniGetir(cmbYapilar.SelectedIndex + 1)
        If dt Is Nothing Then Exit Sub
        For Each Row As DataRow In dt.Rows
            lstDetaylar.Items.Add(Row("YapiAdi").ToString)
        Next
    End Sub

    Private Sub PsiYaz(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDetaylar.SelectedIndexChanged, rdbWi.CheckedChanged, rdbWe.CheckedChanged, rdbWio.CheckedChanged
        If lstDetaylar.SelectedIndex < 0 Then Exit Sub
        If Not chkManuel.Checked Then
            txtPsi.Text = WEIDegerleriGetir(lstDetaylar.Text, IIf(rdbWe.Checked, "WE", IIf(rdbWio.Checked, "WIO", "WI")))
        End If
        ' The detail's picture lies in its structure's folder beside the program.
        Dim Resim As String = AppPath() & KlasorYoluGetir(cmbYapilar.Text) & Valtevan.DBI.OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT ResimAdi FROM IsiKoprusuYapiDegerleri WHERE YapiAdi=?", lstDetaylar.Text)
        If IO.File.Exists(Resim) Then
            picDetay.Image = Image.FromFile(Resim)
        Else
            picDetay.Image = Nothing
        End If
    End Sub

    Private Sub chkManuel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkManuel.CheckedChanged
        txtPsi.ReadOnly = Not chkManuel.Checked
        PsiYaz(sender, e)
    End Sub

    Private Sub btnEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEkle.Click
        If Not IsNumeric(txtPsi.Text) Or Not IsNumeric(txtUzunluk.Text) Then
            MessageBox.Show("Lütfen Ψ ve uzunluk değerlerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim Ad As String = IIf(lstDetaylar.SelectedIndex < 0, "Isı köprüsü", lstDetaylar.Text)
        lstIsiKopruleri.Items.Add(Ad & " | " & CDbl(txtPsi.Text) & " | " & CDbl(txtUzunluk.Text) & " | " & CDbl(txtPsi.Text) * CDbl(txtUzunluk.Text))
        txtToplam.Text = FormatAyarla(IsiKoprusuGetir(), 2)
    End Sub

    Private Sub btnSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSil.Click
        If lstIsiKopruleri.SelectedIndex < 0 Then Exit Sub
        lstIsiKopruleri.Items.RemoveAt(lstIsiKopruleri.SelectedIndex)
        txtToplam.Text = FormatAyarla(IsiKoprusuGetir(), 2)
    End Sub

End Class
