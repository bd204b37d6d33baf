Partial Class OdaYuksekligi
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

    Friend WithEvents lblBinalar As System.Windows.Forms.Label
    Friend WithEvents cmbBinalar As System.Windows.Forms.ComboBox
    Friend WithEvents grpYukseklik As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKucukYukseklik As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBuyukYukseklik As System.Windows.Forms.RadioButton
    Friend WithEvents grpHavalandirma As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDogal As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMekanik As System.Windows.Forms.RadioButton
    Friend WithEvents lblAToplam As System.Windows.Forms.Label
    Friend WithEvents txtAToplam As System.Windows.Forms.TextBox
    Friend WithEvents lblVBrut As System.Windows.Forms.Label
    Friend WithEvents txtVBrut As System.Windows.Forms.TextBox
    Friend WithEvents lblAV As System.Windows.Forms.Label
    Friend WithEvents txtAV As System.Windows.Forms.TextBox
    Friend WithEvents lblTi As System.Windows.Forms.Label
    Friend WithEvents txtTi As System.Windows.Forms.TextBox
    Friend WithEvents lblHi As System.Windows.Forms.Label
    Friend WithEvents txtHi As System.Windows.Forms.TextBox
    Friend WithEvents lblNh As System.Windows.Forms.Label
    Friend WithEvents txtNh As System.Windows.Forms.TextBox
    Friend WithEvents lblHh As System.Windows.Forms.Label
    Friend WithEvents txtHh As System.Windows.Forms.TextBox
    Friend WithEvents lblH As System.Windows.Forms.Label
    Friend WithEvents txtH As System.Windows.Forms.TextBox
    Friend WithEvents lblHesaplananQ As System.Windows.Forms.Label
    Friend WithEvents txtHesaplananQ As System.Windows.Forms.TextBox
    Friend WithEvents btnHesapla As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblBinalar = New System.Windows.Forms.Label
        Me.cmbBinalar = New System.Windows.Forms.ComboBox
        Me.grpYukseklik = New System.Windows.Forms.GroupBox
        Me.rdbKucukYukseklik = New System.Windows.Forms.RadioButton
        Me.rdbBuyukYukseklik = New System.Windows.Forms.RadioButton
        Me.grpHavalandirma = New System.Windows.Forms.GroupBox
        Me.rdbDogal = New System.Windows.Forms.RadioButton
        Me.rdbMekanik = New System.Windows.Forms.RadioButton
        Me.lblAToplam = New System.Windows.Forms.Label
        Me.txtAToplam = New System.Windows.Forms.TextBox
        Me.lblVBrut = New System.Windows.Forms.Label
        Me.txtVBrut = New System.Windows.Forms.TextBox
        Me.lblAV = New System.Windows.Forms.Label
        Me.txtAV = New System.Windows.Forms.TextBox
        Me.lblTi = New System.Windows.Forms.Label
        Me.txtTi = New System.Windows.Forms.TextBox
        Me.lblHi = New System.Windows.Forms.Label
        Me.txtHi = New System.Windows.Forms.TextBox
        Me.lblNh = New System.Windows.Forms.Label
        Me.txtNh = New System.Windows.Forms.TextBox
        Me.lblHh = New System.Windows.Forms.Label
        Me.txtHh = New System.Windows.Forms.TextBox
        Me.lblH = New System.Windows.Forms.Label
        Me.txtH = New System.Windows.Forms.TextBox
        Me.lblHesaplananQ = New System.Windows.Forms.Label
        Me.txtHesaplananQ = New System.Windows.Forms.TextBox
        Me.btnHesapla = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblBinalar
        '
        Me.lblBinalar.Location = New System.Drawing.Point(10, 14)
        Me.lblBinalar.Name = "lblBinalar"
        Me.lblBinalar.Size = New System.Drawing.Size(150, 20)
        Me.lblBinalar.Text = "Bina Tipi"
        '
        'cmbBinalar
        '
        Me.cmbBinalar.Location = New System.Drawing.Point(170, 12)
        Me.cmbBinalar.Name = "cmbBinalar"
        Me.cmbBinalar.Size = New System.Drawing.Size(300, 21)
        Me.cmbBinalar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'grpYukseklik
        '
        Me.grpYukseklik.Location = New System.Drawing.Point(10, 44)
        Me.grpYukseklik.Name = "grpYukseklik"
        Me.grpYukseklik.Size = New System.Drawing.Size(460, 70)
        Me.grpYukseklik.Text = "Net Kat Yüksekliği"
        '
        'rdbKucukYukseklik
        '
        Me.rdbKucukYukseklik.Location = New System.Drawing.Point(10, 20)
        Me.rdbKucukYukseklik.Name = "rdbKucukYukseklik"
        Me.rdbKucukYukseklik.Size = New System.Drawing.Size(400, 20)
        Me.rdbKucukYukseklik.Text = "2,60 m ve altında (Q, kWh/m²)"
        Me.rdbKucukYukseklik.Checked = True
        Me.grpYukseklik.Controls.Add(Me.rdbKucukYukseklik)
        '
        'rdbBuyukYukseklik
        '
        Me.rdbBuyukYukseklik.Location = New System.Drawing.Point(10, 42)
        Me.rdbBuyukYukseklik.Name = "rdbBuyukYukseklik"
        Me.rdbBuyukYukseklik.Size = New System.Drawing.Size(400, 20)
        Me.rdbBuyukYukseklik.Text = "2,60 m'den büyük (Q, kWh/m³)"
        Me.grpYukseklik.Controls.Add(Me.rdbBuyukYukseklik)
        '
        'grpHavalandirma
        '
        Me.grpHavalandirma.Location = New System.Drawing.Point(10, 120)
        Me.grpHavalandirma.Name = "grpHavalandirma"
        Me.grpHavalandirma.Size = New System.Drawing.Size(460, 70)
        Me.grpHavalandirma.Text = "Havalandırma"
        '
        'rdbDogal
        '
        Me.rdbDogal.Location = New System.Drawing.Point(10, 20)
        Me.rdbDogal.Name = "rdbDogal"
        Me.rdbDogal.Size = New System.Drawing.Size(400, 20)
        Me.rdbDogal.Text = "Doğal havalandırma (nh = 0,8 1/h)"
        Me.rdbDogal.Checked = True
        Me.grpHavalandirma.Controls.Add(Me.rdbDogal)
        '
        'rdbMekanik
        '
        Me.rdbMekanik.Location = New System.Drawing.Point(10, 42)
        Me.rdbMekanik.Name = "rdbMekanik"
        Me.rdbMekanik.Size = New System.Drawing.Size(400, 20)
        Me.rdbMekanik.Text = "Mekanik havalandırma"
        Me.grpHavalandirma.Controls.Add(Me.rdbMekanik)
        '
        'lblAToplam
        '
        Me.lblAToplam.Location = New System.Drawing.Point(10, 202)
        Me.lblAToplam.Name = "lblAToplam"
        Me.lblAToplam.Size = New System.Drawing.Size(260, 20)
        Me.lblAToplam.Text = "A toplam (m²)"
        '
        'txtAToplam
        '
        Me.txtAToplam.Location = New System.Drawing.Point(280, 200)
        Me.txtAToplam.Name = "txtAToplam"
        Me.txtAToplam.Size = New System.Drawing.Size(120, 20)
        Me.txtAToplam.Text = ""
        Me.txtAToplam.ReadOnly = True
        '
        'lblVBrut
        '
        Me.lblVBrut.Location = New System.Drawing.Point(10, 228)
        Me.lblVBrut.Name = "lblVBrut"
        Me.lblVBrut.Size = New System.Drawing.Size(260, 20)
        Me.lblVBrut.Text = "V brüt (m³)"
        '
        'txtVBrut
        '
        Me.txtVBrut.Location = New System.Drawing.Point(280, 226)
        Me.txtVBrut.Name = "txtVBrut"
        Me.txtVBrut.Size = New System.Drawing.Size(120, 20)
        Me.txtVBrut.Text = ""
        '
        'lblAV
        '
        Me.lblAV.Location = New System.Drawing.Point(10, 254)
        Me.lblAV.Name = "lblAV"
        Me.lblAV.Size = New System.Drawing.Size(260, 20)
        Me.lblAV.Text = "A / V (1/m)"
        '
        'txtAV
        '
        Me.txtAV.Location = New System.Drawing.Point(280, 252)
        Me.txtAV.Name = "txtAV"
        Me.txtAV.Size = New System.Drawing.Size(120, 20)
        Me.txtAV.Text = ""
        Me.txtAV.ReadOnly = True
        '
        'lblTi
        '
        Me.lblTi.Location = New System.Drawing.Point(10, 280)
        Me.lblTi.Name = "lblTi"
        Me.lblTi.Size = New System.Drawing.Size(260, 20)
        Me.lblTi.Text = "Ti iç sıcaklık (°C)"
        '
        'txtTi
        '
        Me.txtTi.Location = New System.Drawing.Point(280, 278)
        Me.txtTi.Name = "txtTi"
        Me.txtTi.Size = New System.Drawing.Size(120, 20)
        Me.txtTi.Text = ""
        Me.txtTi.ReadOnly = True
        '
        'lblHi
        '
        Me.lblHi.Location = New System.Drawing.Point(10, 306)
        Me.lblHi.Name = "lblHi"
        Me.lblHi.Size = New System.Drawing.Size(260, 20)
        Me.lblHi.Text = "Hi iletim ile ısı kaybı (W/K)"
        '
        'txtHi
        '
        Me.txtHi.Location = New System.Drawing.Point(280, 304)
        Me.txtHi.Name = "txtHi"
        Me.txtHi.Size = New System.Drawing.Size(120, 20)
        Me.txtHi.Text = ""
        Me.txtHi.ReadOnly = True
        '
        'lblNh
        '
        Me.lblNh.Location = New System.Drawing.Point(10, 332)
        Me.lblNh.Name = "lblNh"
        Me.lblNh.Size = New System.Drawing.Size(260, 20)
        Me.lblNh.Text = "nh hava değişim sayısı (1/h)"
        '
        'txtNh
        '
        Me.txtNh.Location = New System.Drawing.Point(280, 330)
        Me.txtNh.Name = "txtNh"
        Me.txtNh.Size = New System.Drawing.Size(120, 20)
        Me.txtNh.Text = "0,8"
        Me.txtNh.ReadOnly = True
        '
        'lblHh
        '
        Me.lblHh.Location = New System.Drawing.Point(10, 358)
        Me.lblHh.Name = "lblHh"
        Me.lblHh.Size = New System.Drawing.Size(260, 20)
        Me.lblHh.Text = "Hh havalandırma ile ısı kaybı (W/K)"
        '
        'txtHh
        '
        Me.txtHh.Location = New System.Drawing.Point(280, 356)
        Me.txtHh.Name = "txtHh"
        Me.txtHh.Size = New System.Drawing.Size(120, 20)
        Me.txtHh.Text = ""
        Me.txtHh.ReadOnly = True
        '
        'lblH
        '
        Me.lblH.Location = New System.Drawing.Point(10, 384)
        Me.lblH.Name = "lblH"
        Me.lblH.Size = New System.Drawing.Size(260, 20)
        Me.lblH.Text = "H = Hi + Hh (W/K)"
        '
        'txtH
        '
        Me.txtH.Location = New System.Drawing.Point(280, 382)
        Me.txtH.Name = "txtH"
        Me.txtH.Size = New System.Drawing.Size(120, 20)
        Me.txtH.Text = ""
        Me.txtH.ReadOnly = True
        '
        'lblHesaplananQ
        '
        Me.lblHesaplananQ.Location = New System.Drawing.Point(10, 410)
        Me.lblHesaplananQ.Name = "lblHesaplananQ"
        Me.lblHesaplananQ.Size = New System.Drawing.Size(260, 20)
        Me.lblHesaplananQ.Text = "Q sınır değeri (kWh/m²)"
        '
        'txtHesaplananQ
        '
        Me.txtHesaplananQ.Location = New System.Drawing.Point(280, 408)
        Me.txtHesaplananQ.Name = "txtHesaplananQ"
        Me.txtHesaplananQ.Size = New System.Drawing.Size(120, 20)
        Me.txtHesaplananQ.Text = ""
        Me.txtHesaplananQ.ReadOnly = True
        '
        'btnHesapla
        '
        Me.btnHesapla.Location = New System.Drawing.Point(280, 440)
        Me.btnHesapla.Name = "btnHesapla"
        Me.btnHesapla.Size = New System.Drawing.Size(120, 24)
        Me.btnHesapla.Text = "Hesapla"
        '
        'OdaYuksekligi
        '
        Me.ClientSize = New System.Drawing.Size(490, 480)
        Me.Controls.Add(Me.lblBinalar)
        Me.Controls.Add(Me.cmbBinalar)
        Me.Controls.Add(Me.grpYukseklik)
        Me.Controls.Add(Me.grpHavalandirma)
        Me.Controls.Add(Me.lblAToplam)
        Me.Controls.Add(Me.txtAToplam)
        Me.Controls.Add(Me.lblVBrut)
        Me.Controls.Add(Me.txtVBrut)
        Me.Controls.Add(Me.lblAV)
        Me.Controls.Add(Me.txtAV)
        Me.Controls.Add(Me.lblTi)
        Me.Controls.Add(Me.txtTi)
        Me.Controls.Add(Me.lblHi)
        Me.Controls.Add(Me.txtHi)
        Me.Controls.Add(Me.lblNh)
        Me.Controls.Add(Me.txtNh)
        Me.Controls.Add(Me.lblHh)
        Me.Controls.Add(Me.txtHh)
        Me.Controls.Add(Me.lblH)
        Me.Controls.Add(Me.txtH)
        Me.Controls.Add(Me.lblHesaplananQ)
        Me.Controls.Add(Me.txtHesaplananQ)
        Me.Controls.Add(Me.btnHesapla)
        Me.Name = "OdaYuksekligi"
        Me.Text = "Oda Yüksekliği"
        Me.ResumeLayout(False)

    End Sub

End Class
