Partial Class IsiKoprusu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblYapilar As System.Windows.Forms.Label
    Friend WithEvents cmbYapilar As System.Windows.Forms.ComboBox
    Friend WithEvents lblDetaylar As System.Windows.Forms.Label
    Friend WithEvents lstDetaylar As System.Windows.Forms.ListBox
    Friend WithEvents picDetay As System.Windows.Forms.PictureBox
    Friend WithEvents grpOlcu As System.Windows.Forms.GroupBox
    Friend WithEvents rdbWi As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWe As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWio As System.Windows.Forms.RadioButton
    Friend WithEvents chkManuel As System.Windows.Forms.CheckBox
    Friend WithEvents lblPsi As System.Windows.Forms.Label
    Friend WithEvents txtPsi As System.Windows.Forms.TextBox
    Friend WithEvents lblUzunluk As System.Windows.Forms.Label
    Friend WithEvents txtUzunluk As System.Windows.Forms.TextBox
    Friend WithEvents btnEkle As System.Windows.Forms.Button
    Friend WithEvents lstIsiKopruleri As System.Windows.Forms.ListBox
    Friend WithEvents btnSil As System.Windows.Forms.Button
    Friend WithEvents lblToplam As System.Windows.Forms.Label
    Friend WithEvents txtToplam As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblYapilar = New System.Windows.Forms.Label
        Me.cmbYapilar = New System.Windows.Forms.ComboBox
        Me.lblDetaylar = New System.Windows.Forms.Label
        Me.lstDetaylar = New System.Windows.Forms.ListBox
        Me.picDetay = New System.Windows.Forms.PictureBox
        Me.grpOlcu = New System.Windows.Forms.GroupBox
        Me.rdbWi = New System.Windows.Forms.RadioButton
        Me.rdbWe = New System.Windows.Forms.RadioButton
        Me.rdbWio = New System.Windows.Forms.RadioButton
        Me.chkManuel = New System.Windows.Forms.CheckBox
        Me.lblPsi = New System.Windows.Forms.Label
        Me.txtPsi = New System.Windows.Forms.TextBox
        Me.lblUzunluk = New System.Windows.Forms.Label
        Me.txtUzunluk = New System.Windows.Forms.TextBox
        Me.btnEkle = New System.Windows.Forms.Button
        Me.lstIsiKopruleri = New System.Windows.Forms.ListBox
        Me.btnSil = New System.Windows.Forms.Button
        Me.lblToplam = New System.Windows.Forms.Label
        Me.txtToplam = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblYapilar
        '
        Me.lblYapilar.Location = New System.Drawing.Point(10, 14)
        Me.lblYapilar.Name = "lblYapilar"
        Me.lblYapilar.Size = New System.Drawing.Size(120, 20)
        Me.lblYapilar.Text = "Yapı"
        '
        'cmbYapilar
        '
        Me.cmbYapilar.Location = New System.Drawing.Point(140, 12)
        Me.cmbYapilar.Name = "cmbYapilar"
        Me.cmbYapilar.Size = New System.Drawing.Size(380, 21)
        Me.cmbYapilar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDetaylar
        '
        Me.lblDetaylar.Location = New System.Drawing.Point(10, 42)
        Me.lblDetaylar.Name = "lblDetaylar"
        Me.lblDetaylar.Size = New System.Drawing.Size(120, 20)
        Me.lblDetaylar.Text = "Isı köprüsü"
        '
        'lstDetaylar
        '
        Me.lstDetaylar.Location = New System.Drawing.Point(140, 40)
        Me.lstDetaylar.Name = "lstDetaylar"
        Me.lstDetaylar.Size = New System.Drawing.Size(380, 120)
        '
        'picDetay
        '
        Me.picDetay.Location = New System.Drawing.Point(530, 12)
        Me.picDetay.Name = "picDetay"
        Me.picDetay.Size = New System.Drawing.Size(240, 148)
        Me.picDetay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDetay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'grpOlcu
        '
        Me.grpOlcu.Location = New System.Drawing.Point(10, 166)
        Me.grpOlcu.Name = "grpOlcu"
        Me.grpOlcu.Size = New System.Drawing.Size(510, 70)
        Me.grpOlcu.Text = "Ölçü Sistemi"
        '
        'rdbWi
        '
        Me.rdbWi.Location = New System.Drawing.Point(10, 20)
        Me.rdbWi.Name = "rdbWi"
        Me.rdbWi.Size = New System.Drawing.Size(160, 20)
        Me.rdbWi.Text = "Ψi (iç ölçüler)"
        Me.rdbWi.Checked = True
        Me.grpOlcu.Controls.Add(Me.rdbWi)
        '
        'rdbWe
        '
        Me.rdbWe.Location = New System.Drawing.Point(180, 20)
        Me.rdbWe.Name = "rdbWe"
        Me.rdbWe.Size = New System.Drawing.Size(160, 20)
        Me.rdbWe.Text = "Ψe (dış ölçüler)"
        Me.grpOlcu.Controls.Add(Me.rdbWe)
        '
        'rdbWio
        '
        Me.rdbWio.Location = New System.Drawing.Point(340, 20)
        Me.rdbWio.Name = "rdbWio"
        Me.rdbWio.Size = New System.Drawing.Size(160, 20)
        Me.rdbWio.Text = "Ψoi (toplam iç ölçüler)"
        Me.grpOlcu.Controls.Add(Me.rdbWio)
        '
        'chkManuel
        '
        Me.chkManuel.Location = New System.Drawing.Point(10, 44)
        Me.chkManuel.Name = "chkManuel"
        Me.chkManuel.Size = New System.Drawing.Size(300, 20)
        Me.chkManuel.Text = "Ψ değerini elle gir"
        Me.grpOlcu.Controls.Add(Me.chkManuel)
        '
        'lblPsi
        '
        Me.lblPsi.Location = New System.Drawing.Point(10, 246)
        Me.lblPsi.Name = "lblPsi"
        Me.lblPsi.Size = New System.Drawing.Size(120, 20)
        Me.lblPsi.Text = "Ψ (W/mK)"
        '
        'txtPsi
        '
        Me.txtPsi.Location = New System.Drawing.Point(140, 244)
        Me.txtPsi.Name = "txtPsi"
        Me.txtPsi.Size = New System.Drawing.Size(100, 20)
        Me.txtPsi.Text = ""
        Me.txtPsi.ReadOnly = True
        '
        'lblUzunluk
        '
        Me.lblUzunluk.Location = New System.Drawing.Point(260, 246)
        Me.lblUzunluk.Name = "lblUzunluk"
        Me.lblUzunluk.Size = New System.Drawing.Size(100, 20)
        Me.lblUzunluk.Text = "Uzunluk l (m)"
        '
        'txtUzunluk
        '
        Me.txtUzunluk.Location = New System.Drawing.Point(370, 244)
        Me.txtUzunluk.Name = "txtUzunluk"
        Me.txtUzunluk.Size = New System.Drawing.Size(100, 20)
        Me.txtUzunluk.Text = ""
        '
        'btnEkle
        '
        Me.btnEkle.Location = New System.Drawing.Point(480, 242)
        Me.btnEkle.Name = "btnEkle"
        Me.btnEkle.Size = New System.Drawing.Size(80, 24)
        Me.btnEkle.Text = "Ekle"
        '
        'lstIsiKopruleri
        '
        Me.lstIsiKopruleri.Location = New System.Drawing.Point(10, 276)
        Me.lstIsiKopruleri.Name = "lstIsiKopruleri"
        Me.lstIsiKopruleri.Size = New System.Drawing.Size(760, 160)
        '
        'btnSil
        '
        Me.btnSil.Location = New System.Drawing.Point(10, 444)
        Me.btnSil.Name = "btnSil"
        Me.btnSil.Size = New System.Drawing.Size(80, 24)
        Me.btnSil.Text = "Sil"
        '
        'lblToplam
        '
        Me.lblToplam.Location = New System.Drawing.Point(440, 448)
        Me.lblToplam.Name = "lblToplam"
        Me.lblToplam.Size = New System.Drawing.Size(200, 20)
        Me.lblToplam.Text = "Toplam Ψ x l (W/K)"
        '
        'txtToplam
        '
        Me.txtToplam.Location = New System.Drawing.Point(650, 446)
        Me.txtToplam.Name = "txtToplam"
        Me.txtToplam.Size = New System.Drawing.Size(120, 20)
        Me.txtToplam.Text = "0"
        Me.txtToplam.ReadOnly = True
        '
        'IsiKoprusu
        '
        Me.ClientSize = New System.Drawing.Size(790, 480)
        Me.Controls.Add(Me.lblYapilar)
        Me.Controls.Add(Me.cmbYapilar)
        Me.Controls.Add(Me.lblDetaylar)
        Me.Controls.Add(Me.lstDetaylar)
        Me.Controls.Add(Me.picDetay)
        Me.Controls.Add(Me.grpOlcu)
        Me.Controls.Add(Me.lblPsi)
        Me.Controls.Add(Me.txtPsi)
        Me.Controls.Add(Me.lblUzunluk)
        Me.Controls.Add(Me.txtUzunluk)
        Me.Controls.Add(Me.btnEkle)
        Me.Controls.Add(Me.lstIsiKopruleri)
        Me.Controls.Add(Me.btnSil)
        Me.Controls.Add(Me.lblToplam)
        Me.Controls.Add(Me.txtToplam)
        Me.Name = "IsiKoprusu"
        Me.Text = "Isı Köprüleri"
        Me.ResumeLayout(False)

    End Sub

End Class
