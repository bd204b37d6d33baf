Option Strict Off
Option Explicit On
Partial Class VeriTabaniGuncelle
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        EnableDoubleBuffering()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grpUst As System.Windows.Forms.GroupBox
    Friend WithEvents grpAlt As System.Windows.Forms.GroupBox
    Friend WithEvents btnGuncelle As System.Windows.Forms.Button
    Friend WithEvents lblUstBaslik As System.Windows.Forms.Label
    Friend WithEvents lblDosyaAdi As System.Windows.Forms.Label
    Friend WithEvents txtDosyaYolu As System.Windows.Forms.TextBox
    Friend WithEvents btnDosyaBul As System.Windows.Forms.Button
    Friend WithEvents lblSonucYazisi As System.Windows.Forms.Label
    Friend WithEvents OpenFlDlgDB As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnKapat As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VeriTabaniGuncelle))
        Me.grpUst = New System.Windows.Forms.GroupBox()
        Me.lblUstBaslik = New System.Windows.Forms.Label()
        Me.grpAlt = New System.Windows.Forms.GroupBox()
        Me.lblSonucYazisi = New System.Windows.Forms.Label()
        Me.btnDosyaBul = New System.Windows.Forms.Button()
        Me.txtDosyaYolu = New System.Windows.Forms.TextBox()
        Me.lblDosyaAdi = New System.Windows.Forms.Label()
        Me.btnGuncelle = New System.Windows.Forms.Button()
        Me.OpenFlDlgDB = New System.Windows.Forms.OpenFileDialog()
        Me.btnKapat = New System.Windows.Forms.Button()
        Me.grpUst.SuspendLayout()
        Me.grpAlt.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpUst
        '
        Me.grpUst.Controls.Add(Me.lblUstBaslik)
        Me.grpUst.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpUst.Location = New System.Drawing.Point(8, 8)
        Me.grpUst.Name = "grpUst"
        Me.grpUst.Size = New System.Drawing.Size(456, 56)
        Me.grpUst.TabIndex = 0
        Me.grpUst.TabStop = False
        '
        'lblUstBaslik
        '
        Me.lblUstBaslik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUstBaslik.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblUstBaslik.Location = New System.Drawing.Point(16, 16)
        Me.lblUstBaslik.Name = "lblUstBaslik"
        Me.lblUstBaslik.Size = New System.Drawing.Size(424, 32)
        Me.lblUstBaslik.TabIndex = 0
        Me.lblUstBaslik.Text = "Veri Tabanı Güncelleme"
        Me.lblUstBaslik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpAlt
        '
        Me.grpAlt.Controls.Add(Me.lblSonucYazisi)
        Me.grpAlt.Controls.Add(Me.btnDosyaBul)
        Me.grpAlt.Controls.Add(Me.txtDosyaYolu)
        Me.grpAlt.Controls.Add(Me.lblDosyaAdi)
        Me.grpAlt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpAlt.Location = New System.Drawing.Point(8, 72)
        Me.grpAlt.Name = "grpAlt"
        Me.grpAlt.Size = New System.Drawing.Size(456, 208)
        Me.grpAlt.TabIndex = 1
        Me.grpAlt.TabStop = False
        '
        'lblSonucYazisi
        '
        Me.lblSonucYazisi.Location = New System.Drawing.Point(16, 64)
        Me.lblSonucYazisi.Name = "lblSonucYazisi"
        Me.lblSonucYazisi.Size = New System.Drawing.Size(424, 128)
        Me.lblSonucYazisi.TabIndex = 3
        Me.lblSonucYazisi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDosyaBul
        '
        Me.btnDosyaBul.Location = New System.Drawing.Point(416, 24)
        Me.btnDosyaBul.Name = "btnDosyaBul"
        Me.btnDosyaBul.Size = New System.Drawing.Size(28, 20)
        Me.btnDosyaBul.TabIndex = 2
        Me.btnDosyaBul.Text = "..."
        '
        'txtDosyaYolu
        '
        Me.txtDosyaYolu.BackColor = System.Drawing.SystemColors.Info
        Me.txtDosyaYolu.Location = New System.Drawing.Point(216, 24)
        Me.txtDosyaYolu.Name = "txtDosyaYolu"
        Me.txtDosyaYolu.ReadOnly = True
        Me.txtDosyaYolu.Size = New System.Drawing.Size(192, 20)
        Me.txtDosyaYolu.TabIndex = 1
        Me.txtDosyaYolu.Text = ""
        '
        'lblDosyaAdi
        '
        Me.lblDosyaAdi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDosyaAdi.Location = New System.Drawing.Point(16, 24)
        Me.lblDosyaAdi.Name = "lblDosyaAdi"
        Me.lblDosyaAdi.Size = New System.Drawing.Size(184, 20)
        Me.lblDosyaAdi.TabIndex = 0
        Me.lblDosyaAdi.Text = "Dosya Adı                                         :"
        Me.lblDosyaAdi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuncelle
        '
        Me.btnGuncelle.Enabled = False
        Me.btnGuncelle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnGuncelle.Location = New System.Drawing.Point(264, 296)
        Me.btnGuncelle.Name = "btnGuncelle"
        Me.btnGuncelle.Size = New System.Drawing.Size(96, 24)
        Me.btnGuncelle.TabIndex = 2
        Me.btnGuncelle.Text = "&Güncelle"
        '
        'btnKapat
        '
        Me.btnKapat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnKapat.Location = New System.Drawing.Point(376, 296)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(88, 24)
        Me.btnKapat.TabIndex = 3
        Me.btnKapat.Text = "Kapat"
        '
        'VeriTabaniGuncelle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 330)
        Me.Controls.Add(Me.btnKapat)
        Me.Controls.Add(Me.btnGuncelle)
        Me.Controls.Add(Me.grpAlt)
        Me.Controls.Add(Me.grpUst)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VeriTabaniGuncelle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VeriTabaniGuncelle"
        Me.grpUst.ResumeLayout(False)
        Me.grpAlt.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
