''' <summary>
''' Rib slab (asmolen) dialog of the Malzeme form: the widths L1 (filler block) and L2 (rib), the
''' area, and the layers in three steps (before, the block/rib zone, after). Malzeme fills it for
''' editing (AsmolenType 2), reads _OK after ShowDialog and computes the U value from the tables.
''' </summary>
Public Class Asmolen

    ''' <summary>
    ''' 0 for a new rib slab, 2 when Malzeme has filled in the saved one.
    ''' </summary>
    Public AsmolenType As Integer = 0
    Public _OK As Boolean = False
    Public dtAdim1 As DataTable = AnaForm.AsmolenTablosuOlustur()
    Public dtAdim2 As DataTable = AnaForm.AsmolenTablosuOlustur()
    Public dtAdim3 As DataTable = AnaForm.AsmolenTablosuOlustur()

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dgAdim1.DataSource = dtAdim1
        dgAdim2.DataSource = dtAdim2
        dgAdim3.DataSource = dtAdim3
    End Sub

    Private Sub Asmolen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = IIf(AsmolenType = 2, "Asmolen Düzenle", "Asmolen Oluştur")
    End Sub

    Private Sub btnTamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTamam.Click
        If Not (IsNumeric(txtL1.Text) And IsNumeric(txtL2.Text) And IsNumeric(txtAlan.Text)) Then
            MessageBox.Show("Lütfen L1, L2 ve alan değerlerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Rows deleted in the grids leave the tables here, so Malzeme reads only the ones shown.
        dtAdim1.AcceptChanges()
        dtAdim2.AcceptChanges()
        dtAdim3.AcceptChanges()
        If dtAdim2.Rows.Count < 2 Then
            MessageBox.Show("2. adımda iki satır olmalıdır: dolgu bloğu ve nervür.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        For Each dt As DataTable In New DataTable() {dtAdim1, dtAdim2, dtAdim3}
            For Each rw As DataRow In dt.Rows
                If IsDBNull(rw("DM")) OrElse IsDBNull(rw("Lamda")) OrElse rw("Lamda") = 0 Then
                    MessageBox.Show("Lütfen her katmanın kalınlık (DM) ve Lamda değerlerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Next
        Next
        _OK = True
        Close()
    End Sub

    Private Sub btnIptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIptal.Click
        Close()
    End Sub

End Class
