Partial Class Proje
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

    Friend WithEvents grpBina As System.Windows.Forms.GroupBox
    Friend WithEvents lblSahibi As System.Windows.Forms.Label
    Friend WithEvents txtSahibi As System.Windows.Forms.TextBox
    Friend WithEvents lblKullanimAmaci As System.Windows.Forms.Label
    Friend WithEvents txtKullanimAmaci As System.Windows.Forms.ComboBox
    Friend WithEvents lblKatAdedi As System.Windows.Forms.Label
    Friend WithEvents txtKatAdedi As System.Windows.Forms.TextBox
    Friend WithEvents grpArsa As System.Windows.Forms.GroupBox
    Friend WithEvents lblil As System.Windows.Forms.Label
    Friend WithEvents cmbilID As System.Windows.Forms.ComboBox
    Friend WithEvents lblilce As System.Windows.Forms.Label
    Friend WithEvents cmbilceID As System.Windows.Forms.ComboBox
    Friend WithEvents lblBolgeBaslik As System.Windows.Forms.Label
    Friend WithEvents lblBolge As System.Windows.Forms.Label
    Friend WithEvents lblMahalle As System.Windows.Forms.Label
    Friend WithEvents txtMahalle As System.Windows.Forms.TextBox
    Friend WithEvents lblSokak As System.Windows.Forms.Label
    Friend WithEvents txtSokak As System.Windows.Forms.TextBox
    Friend WithEvents lblPafta As System.Windows.Forms.Label
    Friend WithEvents txtPafta As System.Windows.Forms.TextBox
    Friend WithEvents lblAda As System.Windows.Forms.Label
    Friend WithEvents txtAda As System.Windows.Forms.TextBox
    Friend WithEvents lblParsel As System.Windows.Forms.Label
    Friend WithEvents txtParsel As System.Windows.Forms.TextBox
    Friend WithEvents grpHazirlayan As System.Windows.Forms.GroupBox
    Friend WithEvents lblAdiSoyadi As System.Windows.Forms.Label
    Friend WithEvents txtAdiSoyadi As System.Windows.Forms.TextBox
    Friend WithEvents lblUnvani As System.Windows.Forms.Label
    Friend WithEvents txtUnvani As System.Windows.Forms.ComboBox
    Friend WithEvents lblSicilNo As System.Windows.Forms.Label
    Friend WithEvents txtSicilNo As System.Windows.Forms.TextBox
    Friend WithEvents lblKurulusu As System.Windows.Forms.Label
    Friend WithEvents txtKurulusu As System.Windows.Forms.ComboBox
    Friend WithEvents lblImza As System.Windows.Forms.Label
    Friend WithEvents txtImza As System.Windows.Forms.TextBox
    Friend WithEvents grpHesap As System.Windows.Forms.GroupBox
    Friend WithEvents lblEnerjiKazanci As System.Windows.Forms.Label
    Friend WithEvents rdbNormal As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYuksek As System.Windows.Forms.RadioButton
    Friend WithEvents lblAmortismanUP As System.Windows.Forms.Label
    Friend WithEvents txtAmortismanUP As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpBina = New System.Windows.Forms.GroupBox
        Me.lblSahibi = New System.Windows.Forms.Label
        Me.txtSahibi = New System.Windows.Forms.TextBox
        Me.lblKullanimAmaci = New System.Windows.Forms.Label
        Me.txtKullanimAmaci = New System.Windows.Forms.ComboBox
        Me.lblKatAdedi = New System.Windows.Forms.Label
        Me.txtKatAdedi = New System.Windows.Forms.TextBox
        Me.grpArsa = New System.Windows.Forms.GroupBox
        Me.lblil = New System.Windows.Forms.Label
        Me.cmbilID = New System.Windows.Forms.ComboBox
        Me.lblilce = New System.Windows.Forms.Label
        Me.cmbilceID = New System.Windows.Forms.ComboBox
        Me.lblBolgeBaslik = New System.Windows.Forms.Label
        Me.lblBolge = New System.Windows.Forms.Label
        Me.lblMahalle = New System.Windows.Forms.Label
        Me.txtMahalle = New System.Windows.Forms.TextBox
        Me.lblSokak = New System.Windows.Forms.Label
        Me.txtSokak = New System.Windows.Forms.TextBox
        Me.lblPafta = New System.Windows.Forms.Label
        Me.txtPafta = New System.Windows.Forms.TextBox
        Me.lblAda = New System.Windows.Forms.Label
        Me.txtAda = New System.Windows.Forms.TextBox
        Me.lblParsel = New System.Windows.Forms.Label
        Me.txtParsel = New System.Windows.Forms.TextBox
        Me.grpHazirlayan = New System.Windows.Forms.GroupBox
        Me.lblAdiSoyadi = New System.Windows.Forms.Label
        Me.txtAdiSoyadi = New System.Windows.Forms.TextBox
        Me.lblUnvani = New System.Windows.Forms.Label
        Me.txtUnvani = New System.Windows.Forms.ComboBox
        Me.lblSicilNo = New System.Windows.Forms.Label
        Me.txtSicilNo = New System.Windows.Forms.TextBox
        Me.lblKurulusu = New System.Windows.Forms.Label
        Me.txtKurulusu = New System.Windows.Forms.ComboBox
        Me.lblImza = New System.Windows.Forms.Label
        Me.txtImza = New System.Windows.Forms.TextBox
        Me.grpHesap = New System.Windows.Forms.GroupBox
        Me.lblEnerjiKazanci = New System.Windows.Forms.Label
        Me.rdbNormal = New System.Windows.Forms.RadioButton
        Me.rdbYuksek = New System.Windows.Forms.RadioButton
        Me.lblAmortismanUP = New System.Windows.Forms.Label
        Me.txtAmortismanUP = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'grpBina
        '
        Me.grpBina.Location = New System.Drawing.Point(10, 10)
        Me.grpBina.Name = "grpBina"
        Me.grpBina.Size = New System.Drawing.Size(420, 108)
        Me.grpBina.Text = "Bina Bilgileri"
        '
        'lblSahibi
        '
        Me.lblSahibi.Location = New System.Drawing.Point(10, 22)
        Me.lblSahibi.Name = "lblSahibi"
        Me.lblSahibi.Size = New System.Drawing.Size(140, 20)
        Me.lblSahibi.Text = "Bina Sahibi"
        Me.grpBina.Controls.Add(Me.lblSahibi)
        '
        'txtSahibi
        '
        Me.txtSahibi.Location = New System.Drawing.Point(160, 20)
        Me.txtSahibi.Name = "txtSahibi"
        Me.txtSahibi.Size = New System.Drawing.Size(250, 20)
        Me.txtSahibi.Text = ""
        Me.grpBina.Controls.Add(Me.txtSahibi)
        '
        'lblKullanimAmaci
        '
        Me.lblKullanimAmaci.Location = New System.Drawing.Point(10, 48)
        Me.lblKullanimAmaci.Name = "lblKullanimAmaci"
        Me.lblKullanimAmaci.Size = New System.Drawing.Size(140, 20)
        Me.lblKullanimAmaci.Text = "Kullanım Amacı"
        Me.grpBina.Controls.Add(Me.lblKullanimAmaci)
        '
        'txtKullanimAmaci
        '
        Me.txtKullanimAmaci.Location = New System.Drawing.Point(160, 46)
        Me.txtKullanimAmaci.Name = "txtKullanimAmaci"
        Me.txtKullanimAmaci.Size = New System.Drawing.Size(250, 21)
        Me.txtKullanimAmaci.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.grpBina.Controls.Add(Me.txtKullanimAmaci)
        '
        'lblKatAdedi
        '
        Me.lblKatAdedi.Location = New System.Drawing.Point(10, 74)
        Me.lblKatAdedi.Name = "lblKatAdedi"
        Me.lblKatAdedi.Size = New System.Drawing.Size(140, 20)
        Me.lblKatAdedi.Text = "Kat Adedi"
        Me.grpBina.Controls.Add(Me.lblKatAdedi)
        '
        'txtKatAdedi
        '
        Me.txtKatAdedi.Location = New System.Drawing.Point(160, 72)
        Me.txtKatAdedi.Name = "txtKatAdedi"
        Me.txtKatAdedi.Size = New System.Drawing.Size(80, 20)
        Me.txtKatAdedi.Text = ""
        Me.grpBina.Controls.Add(Me.txtKatAdedi)
        '
        'grpArsa
        '
        Me.grpArsa.Location = New System.Drawing.Point(10, 128)
        Me.grpArsa.Name = "grpArsa"
        Me.grpArsa.Size = New System.Drawing.Size(420, 236)
        Me.grpArsa.Text = "Arsa Bilgileri"
        '
        'lblil
        '
        Me.lblil.Location = New System.Drawing.Point(10, 22)
        Me.lblil.Name = "lblil"
        Me.lblil.Size = New System.Drawing.Size(140, 20)
        Me.lblil.Text = "İli"
        Me.grpArsa.Controls.Add(Me.lblil)
        '
        'cmbilID
        '
        Me.cmbilID.Location = New System.Drawing.Point(160, 20)
        Me.cmbilID.Name = "cmbilID"
        Me.cmbilID.Size = New System.Drawing.Size(250, 21)
        Me.cmbilID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.grpArsa.Controls.Add(Me.cmbilID)
        '
        'lblilce
        '
        Me.lblilce.Location = New System.Drawing.Point(10, 48)
        Me.lblilce.Name = "lblilce"
        Me.lblilce.Size = New System.Drawing.Size(140, 20)
        Me.lblilce.Text = "İlçesi"
        Me.grpArsa.Controls.Add(Me.lblilce)
        '
        'cmbilceID
        '
        Me.cmbilceID.Location = New System.Drawing.Point(160, 46)
        Me.cmbilceID.Name = "cmbilceID"
        Me.cmbilceID.Size = New System.Drawing.Size(250, 21)
        Me.cmbilceID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.grpArsa.Controls.Add(Me.cmbilceID)
        '
        'lblBolgeBaslik
        '
        Me.lblBolgeBaslik.Location = New System.Drawing.Point(10, 74)
        Me.lblBolgeBaslik.Name = "lblBolgeBaslik"
        Me.lblBolgeBaslik.Size = New System.Drawing.Size(140, 20)
        Me.lblBolgeBaslik.Text = "İklim Bölgesi"
        Me.grpArsa.Controls.Add(Me.lblBolgeBaslik)
        '
        'lblBolge
        '
        Me.lblBolge.Location = New System.Drawing.Point(160, 74)
        Me.lblBolge.Name = "lblBolge"
        Me.lblBolge.Size = New System.Drawing.Size(80, 20)
        Me.lblBolge.Text = ""
        Me.grpArsa.Controls.Add(Me.lblBolge)
        '
        'lblMahalle
        '
        Me.lblMahalle.Location = New System.Drawing.Point(10, 100)
        Me.lblMahalle.Name = "lblMahalle"
        Me.lblMahalle.Size = New System.Drawing.Size(140, 20)
        Me.lblMahalle.Text = "Mahallesi"
        Me.grpArsa.Controls.Add(Me.lblMahalle)
        '
        'txtMahalle
        '
        Me.txtMahalle.Location = New System.Drawing.Point(160, 98)
        Me.txtMahalle.Name = "txtMahalle"
        Me.txtMahalle.Size = New System.Drawing.Size(250, 20)
        Me.txtMahalle.Text = ""
        Me.grpArsa.Controls.Add(Me.txtMahalle)
        '
        'lblSokak
        '
        Me.lblSokak.Location = New System.Drawing.Point(10, 126)
        Me.lblSokak.Name = "lblSokak"
        Me.lblSokak.Size = New System.Drawing.Size(140, 20)
        Me.lblSokak.Text = "Caddesi / Sokağı"
        Me.grpArsa.Controls.Add(Me.lblSokak)
        '
        'txtSokak
        '
        Me.txtSokak.Location = New System.Drawing.Point(160, 124)
        Me.txtSokak.Name = "txtSokak"
        Me.txtSokak.Size = New System.Drawing.Size(250, 20)
        Me.txtSokak.Text = ""
        Me.grpArsa.Controls.Add(Me.txtSokak)
        '
        'lblPafta
        '
        Me.lblPafta.Location = New System.Drawing.Point(10, 152)
        Me.lblPafta.Name = "lblPafta"
        Me.lblPafta.Size = New System.Drawing.Size(140, 20)
        Me.lblPafta.Text = "Pafta"
        Me.grpArsa.Controls.Add(Me.lblPafta)
        '
        'txtPafta
        '
        Me.txtPafta.Location = New System.Drawing.Point(160, 150)
        Me.txtPafta.Name = "txtPafta"
        Me.txtPafta.Size = New System.Drawing.Size(120, 20)
        Me.txtPafta.Text = ""
        Me.grpArsa.Controls.Add(Me.txtPafta)
        '
        'lblAda
        '
        Me.lblAda.Location = New System.Drawing.Point(10, 178)
        Me.lblAda.Name = "lblAda"
        Me.lblAda.Size = New System.Drawing.Size(140, 20)
        Me.lblAda.Text = "Ada"
        Me.grpArsa.Controls.Add(Me.lblAda)
        '
        'txtAda
        '
        Me.txtAda.Location = New System.Drawing.Point(160, 176)
        Me.txtAda.Name = "txtAda"
        Me.txtAda.Size = New System.Drawing.Size(120, 20)
        Me.txtAda.Text = ""
        Me.grpArsa.Controls.Add(Me.txtAda)
        '
        'lblParsel
        '
        Me.lblParsel.Location = New System.Drawing.Point(10, 204)
        Me.lblParsel.Name = "lblParsel"
        Me.lblParsel.Size = New System.Drawing.Size(140, 20)
        Me.lblParsel.Text = "Parsel"
        Me.grpArsa.Controls.Add(Me.lblParsel)
        '
        'txtParsel
        '
        Me.txtParsel.Location = New System.Drawing.Point(160, 202)
        Me.txtParsel.Name = "txtParsel"
        Me.txtParsel.Size = New System.Drawing.Size(120, 20)
        Me.txtParsel.Text = ""
        Me.grpArsa.Controls.Add(Me.txtParsel)
        '
        'grpHazirlayan
        '
        Me.grpHazirlayan.Location = New System.Drawing.Point(440, 10)
        Me.grpHazirlayan.Name = "grpHazirlayan"
        Me.grpHazirlayan.Size = New System.Drawing.Size(420, 156)
        Me.grpHazirlayan.Text = "Projeyi Hazırlayan"
        '
        'lblAdiSoyadi
        '
        Me.lblAdiSoyadi.Location = New System.Drawing.Point(10, 22)
        Me.lblAdiSoyadi.Name = "lblAdiSoyadi"
        Me.lblAdiSoyadi.Size = New System.Drawing.Size(140, 20)
        Me.lblAdiSoyadi.Text = "Adı Soyadı"
        Me.grpHazirlayan.Controls.Add(Me.lblAdiSoyadi)
        '
        'txtAdiSoyadi
        '
        Me.txtAdiSoyadi.Location = New System.Drawing.Point(160, 20)
        Me.txtAdiSoyadi.Name = "txtAdiSoyadi"
        Me.txtAdiSoyadi.Size = New System.Drawing.Size(250, 20)
        Me.txtAdiSoyadi.Text = ""
        Me.grpHazirlayan.Controls.Add(Me.txtAdiSoyadi)
        '
        'lblUnvani
        '
        Me.lblUnvani.Location = New System.Drawing.Point(10, 48)
        Me.lblUnvani.Name = "lblUnvani"
        Me.lblUnvani.Size = New System.Drawing.Size(140, 20)
        Me.lblUnvani.Text = "Unvanı"
        Me.grpHazirlayan.Controls.Add(Me.lblUnvani)
        '
        'txtUnvani
        '
        Me.txtUnvani.Location = New System.Drawing.Point(160, 46)
        Me.txtUnvani.Name = "txtUnvani"
        Me.txtUnvani.Size = New System.Drawing.Size(250, 21)
        Me.grpHazirlayan.Controls.Add(Me.txtUnvani)
        '
        'lblSicilNo
        '
        Me.lblSicilNo.Location = New System.Drawing.Point(10, 74)
        Me.lblSicilNo.Name = "lblSicilNo"
        Me.lblSicilNo.Size = New System.Drawing.Size(140, 20)
        Me.lblSicilNo.Text = "Oda Sicil No"
        Me.grpHazirlayan.Controls.Add(Me.lblSicilNo)
        '
        'txtSicilNo
        '
        Me.txtSicilNo.Location = New System.Drawing.Point(160, 72)
        Me.txtSicilNo.Name = "txtSicilNo"
        Me.txtSicilNo.Size = New System.Drawing.Size(120, 20)
        Me.txtSicilNo.Text = ""
        Me.grpHazirlayan.Controls.Add(Me.txtSicilNo)
        '
        'lblKurulusu
        '
        Me.lblKurulusu.Location = New System.Drawing.Point(10, 100)
        Me.lblKurulusu.Name = "lblKurulusu"
        Me.lblKurulusu.Size = New System.Drawing.Size(140, 20)
        Me.lblKurulusu.Text = "Kuruluşu"
        Me.grpHazirlayan.Controls.Add(Me.lblKurulusu)
        '
        'txtKurulusu
        '
        Me.txtKurulusu.Location = New System.Drawing.Point(160, 98)
        Me.txtKurulusu.Name = "txtKurulusu"
        Me.txtKurulusu.Size = New System.Drawing.Size(250, 21)
        Me.grpHazirlayan.Controls.Add(Me.txtKurulusu)
        '
        'lblImza
        '
        Me.lblImza.Location = New System.Drawing.Point(10, 126)
        Me.lblImza.Name = "lblImza"
        Me.lblImza.Size = New System.Drawing.Size(140, 20)
        Me.lblImza.Text = "İmza"
        Me.grpHazirlayan.Controls.Add(Me.lblImza)
        '
        'txtImza
        '
        Me.txtImza.Location = New System.Drawing.Point(160, 124)
        Me.txtImza.Name = "txtImza"
        Me.txtImza.Size = New System.Drawing.Size(250, 20)
        Me.txtImza.Text = ""
        Me.grpHazirlayan.Controls.Add(Me.txtImza)
        '
        'grpHesap
        '
        Me.grpHesap.Location = New System.Drawing.Point(440, 176)
        Me.grpHesap.Name = "grpHesap"
        Me.grpHesap.Size = New System.Drawing.Size(420, 110)
        Me.grpHesap.Text = "Hesap Seçenekleri"
        '
        'lblEnerjiKazanci
        '
        Me.lblEnerjiKazanci.Location = New System.Drawing.Point(10, 22)
        Me.lblEnerjiKazanci.Name = "lblEnerjiKazanci"
        Me.lblEnerjiKazanci.Size = New System.Drawing.Size(140, 20)
        Me.lblEnerjiKazanci.Text = "İç Isı Kazancı"
        Me.grpHesap.Controls.Add(Me.lblEnerjiKazanci)
        '
        'rdbNormal
        '
        Me.rdbNormal.Location = New System.Drawing.Point(160, 20)
        Me.rdbNormal.Name = "rdbNormal"
        Me.rdbNormal.Size = New System.Drawing.Size(200, 20)
        Me.rdbNormal.Text = "Normal (5 W/m²)"
        Me.rdbNormal.Checked = True
        Me.grpHesap.Controls.Add(Me.rdbNormal)
        '
        'rdbYuksek
        '
        Me.rdbYuksek.Location = New System.Drawing.Point(160, 44)
        Me.rdbYuksek.Name = "rdbYuksek"
        Me.rdbYuksek.Size = New System.Drawing.Size(200, 20)
        Me.rdbYuksek.Text = "Yüksek (10 W/m²)"
        Me.grpHesap.Controls.Add(Me.rdbYuksek)
        '
        'lblAmortismanUP
        '
        Me.lblAmortismanUP.Location = New System.Drawing.Point(10, 76)
        Me.lblAmortismanUP.Name = "lblAmortismanUP"
        Me.lblAmortismanUP.Size = New System.Drawing.Size(230, 20)
        Me.lblAmortismanUP.Text = "Amortisman için pencere U (W/m²K)"
        Me.grpHesap.Controls.Add(Me.lblAmortismanUP)
        '
        'txtAmortismanUP
        '
        Me.txtAmortismanUP.Location = New System.Drawing.Point(250, 74)
        Me.txtAmortismanUP.Name = "txtAmortismanUP"
        Me.txtAmortismanUP.Size = New System.Drawing.Size(80, 20)
        Me.txtAmortismanUP.Text = "0"
        Me.grpHesap.Controls.Add(Me.txtAmortismanUP)
        '
        'Proje
        '
        Me.ClientSize = New System.Drawing.Size(880, 380)
        Me.Controls.Add(Me.grpBina)
        Me.Controls.Add(Me.grpArsa)
        Me.Controls.Add(Me.grpHazirlayan)
        Me.Controls.Add(Me.grpHesap)
        Me.Name = "Proje"
        Me.Text = "Proje Bilgileri"
        Me.ResumeLayout(False)

    End Sub

End Class
