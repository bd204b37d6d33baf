<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Save
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnKaydet As System.Windows.Forms.Button
    Friend WithEvents txtKayitAdi As System.Windows.Forms.TextBox
    Friend WithEvents lblBaslik As System.Windows.Forms.Label
    Friend WithEvents btnCikis As System.Windows.Forms.Button
    Friend WithEvents lstKayitlar As System.Windows.Forms.ListBox
    Friend WithEvents btnSil As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Save))
        Me.btnKaydet = New System.Windows.Forms.Button
        Me.txtKayitAdi = New System.Windows.Forms.TextBox
        Me.lblBaslik = New System.Windows.Forms.Label
        Me.btnCikis = New System.Windows.Forms.Button
        Me.lstKayitlar = New System.Windows.Forms.ListBox
        Me.btnSil = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        '
        'btnKaydet
        '
        Me.btnKaydet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnKaydet.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.btnKaydet.Location = New System.Drawing.Point(240, 232)
        Me.btnKaydet.Name = "btnKaydet"
        Me.btnKaydet.Size = New System.Drawing.Size(56, 23)
        Me.btnKaydet.TabIndex = 0
        Me.btnKaydet.Text = "Kaydet"
        '
        'txtKayitAdi
        '
        Me.txtKayitAdi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtKayitAdi.Location = New System.Drawing.Point(104, 16)
        Me.txtKayitAdi.Name = "txtKayitAdi"
        Me.txtKayitAdi.Size = New System.Drawing.Size(192, 20)
        Me.txtKayitAdi.TabIndex = 1
        Me.txtKayitAdi.Text = ""
        '
        'lblBaslik
        '
        Me.lblBaslik.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblBaslik.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBaslik.ForeColor = System.Drawing.Color.Black
        Me.lblBaslik.Location = New System.Drawing.Point(16, 16)
        Me.lblBaslik.Name = "lblBaslik"
        Me.lblBaslik.Size = New System.Drawing.Size(82, 20)
        Me.lblBaslik.TabIndex = 2
        Me.lblBaslik.Text = "İsmi Giriniz :"
        '
        'btnCikis
        '
        Me.btnCikis.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCikis.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.btnCikis.Location = New System.Drawing.Point(176, 232)
        Me.btnCikis.Name = "btnCikis"
        Me.btnCikis.Size = New System.Drawing.Size(56, 23)
        Me.btnCikis.TabIndex = 3
        Me.btnCikis.Text = "Çıkış"
        '
        'lstKayitlar
        '
        Me.lstKayitlar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstKayitlar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstKayitlar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstKayitlar.Location = New System.Drawing.Point(16, 48)
        Me.lstKayitlar.Name = "lstKayitlar"
        Me.lstKayitlar.Size = New System.Drawing.Size(280, 171)
        Me.lstKayitlar.TabIndex = 4
        '
        'btnSil
        '
        Me.btnSil.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSil.Location = New System.Drawing.Point(112, 232)
        Me.btnSil.Name = "btnSil"
        Me.btnSil.Size = New System.Drawing.Size(56, 23)
        Me.btnSil.TabIndex = 5
        Me.btnSil.Text = "Sil"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 264)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Save
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(312, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSil)
        Me.Controls.Add(Me.lstKayitlar)
        Me.Controls.Add(Me.btnCikis)
        Me.Controls.Add(Me.lblBaslik)
        Me.Controls.Add(Me.txtKayitAdi)
        Me.Controls.Add(Me.btnKaydet)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Save"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kaydet"
        Me.ResumeLayout(False)

    End Sub

End Class
