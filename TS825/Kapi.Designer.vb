<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kapi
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtUDegeri As System.Windows.Forms.TextBox
    Friend WithEvents txtAlan As System.Windows.Forms.TextBox
    Friend WithEvents lblAlan As System.Windows.Forms.Label
    Friend WithEvents lblUDegeri As System.Windows.Forms.Label
    Friend WithEvents pnlUst As System.Windows.Forms.Panel
    Friend WithEvents grpNot As System.Windows.Forms.GroupBox
    Friend WithEvents txtNot As System.Windows.Forms.TextBox
    Friend WithEvents lwKapi As System.Windows.Forms.ListView
    Friend WithEvents ClKapiSitemi As System.Windows.Forms.ColumnHeader
    Friend WithEvents ClUDegeri As System.Windows.Forms.ColumnHeader
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents grpTop As System.Windows.Forms.GroupBox
    Friend WithEvents lblAdi As System.Windows.Forms.Label
    Friend WithEvents txtAdi As System.Windows.Forms.TextBox
    Friend WithEvents btnEkle As System.Windows.Forms.Button
    Friend WithEvents btnSil As System.Windows.Forms.Button
    Friend WithEvents btnGeri As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents btnIleri As System.Windows.Forms.Button
    Friend WithEvents lblListAdi As System.Windows.Forms.Label
    Friend WithEvents txtNotDegeri As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Kapi))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblListAdi = New System.Windows.Forms.Label
        Me.lwKapi = New System.Windows.Forms.ListView
        Me.ClKapiSitemi = New System.Windows.Forms.ColumnHeader
        Me.ClUDegeri = New System.Windows.Forms.ColumnHeader
        Me.lblAlan = New System.Windows.Forms.Label
        Me.txtAlan = New System.Windows.Forms.TextBox
        Me.lblUDegeri = New System.Windows.Forms.Label
        Me.txtUDegeri = New System.Windows.Forms.TextBox
        Me.pnlUst = New System.Windows.Forms.Panel
        Me.grpNot = New System.Windows.Forms.GroupBox
        Me.txtNotDegeri = New System.Windows.Forms.Label
        Me.txtNot = New System.Windows.Forms.TextBox
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.grpTop = New System.Windows.Forms.GroupBox
        Me.btnIleri = New System.Windows.Forms.Button
        Me.lblCount = New System.Windows.Forms.Label
        Me.btnGeri = New System.Windows.Forms.Button
        Me.btnSil = New System.Windows.Forms.Button
        Me.btnEkle = New System.Windows.Forms.Button
        Me.txtAdi = New System.Windows.Forms.TextBox
        Me.lblAdi = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.grpNot.SuspendLayout()
        Me.grpTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.lblListAdi)
        Me.GroupBox1.Controls.Add(Me.lwKapi)
        Me.GroupBox1.Controls.Add(Me.lblAlan)
        Me.GroupBox1.Controls.Add(Me.txtAlan)
        Me.GroupBox1.Controls.Add(Me.lblUDegeri)
        Me.GroupBox1.Controls.Add(Me.txtUDegeri)
        Me.GroupBox1.Controls.Add(Me.pnlUst)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 240)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblListAdi
        '
        Me.lblListAdi.Location = New System.Drawing.Point(8, 0)
        Me.lblListAdi.Name = "lblListAdi"
        Me.lblListAdi.Size = New System.Drawing.Size(248, 16)
        Me.lblListAdi.TabIndex = 8
        Me.lblListAdi.Text = "Çeşitli Kapı Sistemlerinin U Değerleri"
        '
        'lwKapi
        '
        Me.lwKapi.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lwKapi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lwKapi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lwKapi.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ClKapiSitemi, Me.ClUDegeri})
        Me.lwKapi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lwKapi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lwKapi.FullRowSelect = True
        Me.lwKapi.GridLines = True
        Me.lwKapi.HideSelection = False
        Me.lwKapi.LabelEdit = True
        Me.lwKapi.Location = New System.Drawing.Point(8, 64)
        Me.lwKapi.MultiSelect = False
        Me.lwKapi.Name = "lwKapi"
        Me.lwKapi.Scrollable = False
        Me.lwKapi.Size = New System.Drawing.Size(640, 168)
        Me.lwKapi.TabIndex = 7
        Me.lwKapi.View = System.Windows.Forms.View.Details
        '
        'ClKapiSitemi
        '
        Me.ClKapiSitemi.Text = "Kapı Tipi"
        Me.ClKapiSitemi.Width = 500
        '
        'ClUDegeri
        '
        Me.ClUDegeri.Text = "U Değeri"
        Me.ClUDegeri.Width = 500
        '
        'lblAlan
        '
        Me.lblAlan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblAlan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAlan.Location = New System.Drawing.Point(16, 36)
        Me.lblAlan.Name = "lblAlan"
        Me.lblAlan.Size = New System.Drawing.Size(48, 23)
        Me.lblAlan.TabIndex = 1
        Me.lblAlan.Text = "Alan   :"
        Me.lblAlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAlan
        '
        Me.txtAlan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAlan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAlan.Location = New System.Drawing.Point(64, 34)
        Me.txtAlan.Name = "txtAlan"
        Me.txtAlan.Size = New System.Drawing.Size(72, 21)
        Me.txtAlan.TabIndex = 3
        Me.txtAlan.Text = ""
        '
        'lblUDegeri
        '
        Me.lblUDegeri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblUDegeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblUDegeri.Location = New System.Drawing.Point(152, 36)
        Me.lblUDegeri.Name = "lblUDegeri"
        Me.lblUDegeri.Size = New System.Drawing.Size(72, 16)
        Me.lblUDegeri.TabIndex = 2
        Me.lblUDegeri.Text = "U Değeri   :"
        Me.lblUDegeri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUDegeri
        '
        Me.txtUDegeri.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUDegeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtUDegeri.Location = New System.Drawing.Point(224, 34)
        Me.txtUDegeri.Name = "txtUDegeri"
        Me.txtUDegeri.Size = New System.Drawing.Size(72, 21)
        Me.txtUDegeri.TabIndex = 4
        Me.txtUDegeri.Text = ""
        '
        'pnlUst
        '
        Me.pnlUst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlUst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUst.Location = New System.Drawing.Point(8, 24)
        Me.pnlUst.Name = "pnlUst"
        Me.pnlUst.Size = New System.Drawing.Size(640, 40)
        Me.pnlUst.TabIndex = 6
        '
        'grpNot
        '
        Me.grpNot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpNot.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpNot.Controls.Add(Me.txtNotDegeri)
        Me.grpNot.Controls.Add(Me.txtNot)
        Me.grpNot.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpNot.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpNot.Location = New System.Drawing.Point(8, 296)
        Me.grpNot.Name = "grpNot"
        Me.grpNot.Size = New System.Drawing.Size(656, 160)
        Me.grpNot.TabIndex = 1
        Me.grpNot.TabStop = False
        '
        'txtNotDegeri
        '
        Me.txtNotDegeri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtNotDegeri.Location = New System.Drawing.Point(8, 0)
        Me.txtNotDegeri.Name = "txtNotDegeri"
        Me.txtNotDegeri.Size = New System.Drawing.Size(40, 16)
        Me.txtNotDegeri.TabIndex = 1
        Me.txtNotDegeri.Text = "NOT "
        '
        'txtNot
        '
        Me.txtNot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNot.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtNot.Location = New System.Drawing.Point(3, 17)
        Me.txtNot.Multiline = True
        Me.txtNot.Name = "txtNot"
        Me.txtNot.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNot.Size = New System.Drawing.Size(650, 140)
        Me.txtNot.TabIndex = 0
        Me.txtNot.Text = "Yukarıdaki tabloda değerler TS 2164 kalorifer tesisatı projelendirme kuralları st" & _
            "andardının 11.05.2000 tarihli revizyonunda yer alan çizelge 6.C'den alınmıştır."
        '
        'imgList
        '
        Me.imgList.ImageSize = New System.Drawing.Size(202, 143)
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        '
        'grpTop
        '
        Me.grpTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpTop.Controls.Add(Me.btnIleri)
        Me.grpTop.Controls.Add(Me.lblCount)
        Me.grpTop.Controls.Add(Me.btnGeri)
        Me.grpTop.Controls.Add(Me.btnSil)
        Me.grpTop.Controls.Add(Me.btnEkle)
        Me.grpTop.Controls.Add(Me.txtAdi)
        Me.grpTop.Controls.Add(Me.lblAdi)
        Me.grpTop.Location = New System.Drawing.Point(8, 4)
        Me.grpTop.Name = "grpTop"
        Me.grpTop.Size = New System.Drawing.Size(656, 40)
        Me.grpTop.TabIndex = 3
        Me.grpTop.TabStop = False
        '
        'btnIleri
        '
        Me.btnIleri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIleri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnIleri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnIleri.Location = New System.Drawing.Point(616, 10)
        Me.btnIleri.Name = "btnIleri"
        Me.btnIleri.Size = New System.Drawing.Size(32, 25)
        Me.btnIleri.TabIndex = 6
        Me.btnIleri.Text = ">>"
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblCount.Location = New System.Drawing.Point(584, 14)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(24, 16)
        Me.lblCount.TabIndex = 5
        Me.lblCount.Text = "1"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGeri
        '
        Me.btnGeri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnGeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnGeri.Location = New System.Drawing.Point(544, 10)
        Me.btnGeri.Name = "btnGeri"
        Me.btnGeri.Size = New System.Drawing.Size(32, 25)
        Me.btnGeri.TabIndex = 4
        Me.btnGeri.Text = "<<"
        '
        'btnSil
        '
        Me.btnSil.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSil.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnSil.Location = New System.Drawing.Point(248, 10)
        Me.btnSil.Name = "btnSil"
        Me.btnSil.Size = New System.Drawing.Size(40, 25)
        Me.btnSil.TabIndex = 3
        Me.btnSil.Text = "Sil"
        '
        'btnEkle
        '
        Me.btnEkle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEkle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnEkle.Location = New System.Drawing.Point(192, 10)
        Me.btnEkle.Name = "btnEkle"
        Me.btnEkle.Size = New System.Drawing.Size(40, 25)
        Me.btnEkle.TabIndex = 2
        Me.btnEkle.Text = "Ekle"
        '
        'txtAdi
        '
        Me.txtAdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAdi.Location = New System.Drawing.Point(56, 11)
        Me.txtAdi.Name = "txtAdi"
        Me.txtAdi.ReadOnly = True
        Me.txtAdi.Size = New System.Drawing.Size(112, 21)
        Me.txtAdi.TabIndex = 1
        Me.txtAdi.Text = ""
        '
        'lblAdi
        '
        Me.lblAdi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblAdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAdi.Location = New System.Drawing.Point(8, 16)
        Me.lblAdi.Name = "lblAdi"
        Me.lblAdi.Size = New System.Drawing.Size(48, 16)
        Me.lblAdi.TabIndex = 0
        Me.lblAdi.Text = "Adı    :"
        '
        'Kapi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(674, 468)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpTop)
        Me.Controls.Add(Me.grpNot)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Kapi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.grpNot.ResumeLayout(False)
        Me.grpTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
