''' <summary>
''' Page 1, project information. AnaForm's Proj_1 fills the controls from the SaveFile and
''' ProjeDataAktar reads them back; the chosen district (cmbilceID) gives the climate region that
''' every other page takes from _Proje_cmbilceID.
''' </summary>
Public Class Proje

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        cmbilID.DisplayMember = "Il"
        cmbilID.ValueMember = "IlID"
        cmbilID.DataSource = IlleriGetir()
        For Each Row As DataRow In UnvanGetir().Rows
            txtUnvani.Items.Add(Row("Unvan").ToString)
        Next
        For Each Row As DataRow In KurumlariGetir().Rows
            txtKurulusu.Items.Add(Row("Kurum").ToString)
        Next
    End Sub

    ''' <summary>
    ''' Fills the building types; the chosen one is the building's use (Kullanım Amacı).
    ''' </summary>
    Public Sub BinaGetir()
        txtKullanimAmaci.DisplayMember = "BinaTipi"
        txtKullanimAmaci.DataSource = BinaTipGetir()
    End Sub

    ''' <summary>
    ''' Selects the row whose ValueMember equals ID, whatever integer type the table holds.
    ''' </summary>
    Public Sub IDSec(ByVal cmb As ComboBox, ByVal ID As Integer)
        Dim dt As DataTable = cmb.DataSource
        If dt Is Nothing Then Exit Sub
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i)(cmb.ValueMember) = ID Then cmb.SelectedIndex = i
        Next
    End Sub

    Private Sub cmbilID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbilID.SelectedIndexChanged
        If Not IsNumeric(cmbilID.SelectedValue) Then Exit Sub
        cmbilceID.DisplayMember = "IlceAdi"
        cmbilceID.ValueMember = "IlceID"
        cmbilceID.DataSource = IlceleriGetir(cmbilID.SelectedValue)
    End Sub

    Private Sub cmbilceID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbilceID.SelectedIndexChanged
        If IsNumeric(cmbilceID.SelectedValue) Then
            lblBolge.Text = BolgeGetir(cmbilceID.SelectedValue)
        Else
            lblBolge.Text = ""
        End If
    End Sub

End Class
