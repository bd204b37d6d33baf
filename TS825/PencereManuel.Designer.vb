Partial Class PencereManuel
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

    Friend WithEvents lblCamTipi As System.Windows.Forms.Label
    Friend WithEvents cmbCamTipi As System.Windows.Forms.ComboBox
    Friend WithEvents lblOlcu As System.Windows.Forms.Label
    Friend WithEvents cmbOlcu As System.Windows.Forms.ComboBox
    Friend WithEvents lblDolgu As System.Windows.Forms.Label
    Friend WithEvents cmbDolgu As System.Windows.Forms.ComboBox
    Friend WithEvents lblUh As System.Windows.Forms.Label
    Friend WithEvents txtUh As System.Windows.Forms.TextBox
    Friend WithEvents lblCerceve As System.Windows.Forms.Label
    Friend WithEvents cmbCerceve As System.Windows.Forms.ComboBox
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents lblAlan As System.Windows.Forms.Label
    Friend WithEvents txtAlan As System.Windows.Forms.TextBox
    Friend WithEvents btnTamam As System.Windows.Forms.Button
    Friend WithEvents btnIptal As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblCamTipi = New System.Windows.Forms.Label
        Me.cmbCamTipi = New System.Windows.Forms.ComboBox
        Me.lblOlcu = New System.Windows.Forms.Label
        Me.cmbOlcu = New System.Windows.Forms.ComboBox
        Me.lblDolgu = New System.Windows.Forms.Label
        Me.cmbDolgu = New System.Windows.Forms.ComboBox
        Me.lblUh = New System.Windows.Forms.Label
        Me.txtUh = New System.Windows.Forms.TextBox
        Me.lblCerceve = New System.Windows.Forms.Label
        Me.cmbCerceve = New System.Windows.Forms.ComboBox
        Me.lblU = New System.Windows.Forms.Label
        Me.txtU = New System.Windows.Forms.TextBox
        Me.lblAlan = New System.Windows.Forms.Label
        Me.txtAlan = New System.Windows.Forms.TextBox
        Me.btnTamam = New System.Windows.Forms.Button
        Me.btnIptal = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCamTipi
        '
        Me.lblCamTipi.Location = New System.Drawing.Point(10, 14)
        Me.lblCamTipi.Name = "lblCamTipi"
        Me.lblCamTipi.Size = New System.Drawing.Size(150, 20)
        Me.lblCamTipi.Text = "Cam tipi"
        '
        'cmbCamTipi
        '
        Me.cmbCamTipi.Location = New System.Drawing.Point(170, 12)
        Me.cmbCamTipi.Name = "cmbCamTipi"
        Me.cmbCamTipi.Size = New System.Drawing.Size(250, 21)
        Me.cmbCamTipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblOlcu
        '
        Me.lblOlcu.Location = New System.Drawing.Point(10, 40)
        Me.lblOlcu.Name = "lblOlcu"
        Me.lblOlcu.Size = New System.Drawing.Size(150, 20)
        Me.lblOlcu.Text = "Cam aralığı"
        '
        'cmbOlcu
        '
        Me.cmbOlcu.Location = New System.Drawing.Point(170, 38)
        Me.cmbOlcu.Name = "cmbOlcu"
        Me.cmbOlcu.Size = New System.Drawing.Size(250, 21)
        Me.cmbOlcu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDolgu
        '
        Me.lblDolgu.Location = New System.Drawing.Point(10, 66)
        Me.lblDolgu.Name = "lblDolgu"
        Me.lblDolgu.Size = New System.Drawing.Size(150, 20)
        Me.lblDolgu.Text = "Ara boşluk dolgusu"
        '
        'cmbDolgu
        '
        Me.cmbDolgu.Location = New System.Drawing.Point(170, 64)
        Me.cmbDolgu.Name = "cmbDolgu"
        Me.cmbDolgu.Size = New System.Drawing.Size(250, 21)
        Me.cmbDolgu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblUh
        '
        Me.lblUh.Location = New System.Drawing.Point(10, 92)
        Me.lblUh.Name = "lblUh"
        Me.lblUh.Size = New System.Drawing.Size(150, 20)
        Me.lblUh.Text = "Cam Ug (W/m²K)"
        '
        'txtUh
        '
        Me.txtUh.Location = New System.Drawing.Point(170, 90)
        Me.txtUh.Name = "txtUh"
        Me.txtUh.Size = New System.Drawing.Size(100, 20)
        Me.txtUh.Text = ""
        Me.txtUh.ReadOnly = True
        '
        'lblCerceve
        '
        Me.lblCerceve.Location = New System.Drawing.Point(10, 118)
        Me.lblCerceve.Name = "lblCerceve"
        Me.lblCerceve.Size = New System.Drawing.Size(150, 20)
        Me.lblCerceve.Text = "Çerçeve"
        '
        'cmbCerceve
        '
        Me.cmbCerceve.Location = New System.Drawing.Point(170, 116)
        Me.cmbCerceve.Name = "cmbCerceve"
        Me.cmbCerceve.Size = New System.Drawing.Size(250, 21)
        Me.cmbCerceve.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblU
        '
        Me.lblU.Location = New System.Drawing.Point(10, 144)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(150, 20)
        Me.lblU.Text = "Pencere U (W/m²K)"
        '
        'txtU
        '
        Me.txtU.Location = New System.Drawing.Point(170, 142)
        Me.txtU.Name = "txtU"
        Me.txtU.Size = New System.Drawing.Size(100, 20)
        Me.txtU.Text = ""
        Me.txtU.ReadOnly = True
        '
        'lblAlan
        '
        Me.lblAlan.Location = New System.Drawing.Point(10, 170)
        Me.lblAlan.Name = "lblAlan"
        Me.lblAlan.Size = New System.Drawing.Size(150, 20)
        Me.lblAlan.Text = "Alan (m²)"
        '
        'txtAlan
        '
        Me.txtAlan.Location = New System.Drawing.Point(170, 168)
        Me.txtAlan.Name = "txtAlan"
        Me.txtAlan.Size = New System.Drawing.Size(100, 20)
        Me.txtAlan.Text = ""
        '
        'btnTamam
        '
        Me.btnTamam.Location = New System.Drawing.Point(230, 204)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(90, 24)
        Me.btnTamam.Text = "Tamam"
        '
        'btnIptal
        '
        Me.btnIptal.Location = New System.Drawing.Point(330, 204)
        Me.btnIptal.Name = "btnIptal"
        Me.btnIptal.Size = New System.Drawing.Size(90, 24)
        Me.btnIptal.Text = "İptal"
        '
        'PencereManuel
        '
        Me.ClientSize = New System.Drawing.Size(436, 240)
        Me.Controls.Add(Me.lblCamTipi)
        Me.Controls.Add(Me.cmbCamTipi)
        Me.Controls.Add(Me.lblOlcu)
        Me.Controls.Add(Me.cmbOlcu)
        Me.Controls.Add(Me.lblDolgu)
        Me.Controls.Add(Me.cmbDolgu)
        Me.Controls.Add(Me.lblUh)
        Me.Controls.Add(Me.txtUh)
        Me.Controls.Add(Me.lblCerceve)
        Me.Controls.Add(Me.cmbCerceve)
        Me.Controls.Add(Me.lblU)
        Me.Controls.Add(Me.txtU)
        Me.Controls.Add(Me.lblAlan)
        Me.Controls.Add(Me.txtAlan)
        Me.Controls.Add(Me.btnTamam)
        Me.Controls.Add(Me.btnIptal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AcceptButton = Me.btnTamam
        Me.CancelButton = Me.btnIptal
        Me.Name = "PencereManuel"
        Me.Text = "TS 2164'den Bul"
        Me.ResumeLayout(False)

    End Sub

End Class
