Partial Class Pencere
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAlan As System.Windows.Forms.Label
    Friend WithEvents txtAlan As System.Windows.Forms.TextBox
    Friend WithEvents txtUDegeri As System.Windows.Forms.TextBox
    Friend WithEvents lblUDegeri As System.Windows.Forms.Label
    Friend WithEvents txtNot As System.Windows.Forms.TextBox
    Friend WithEvents imgDuvar As System.Windows.Forms.PictureBox
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents grpTop As System.Windows.Forms.GroupBox
    Friend WithEvents txtAdi As System.Windows.Forms.TextBox
    Friend WithEvents btnEkle As System.Windows.Forms.Button
    Friend WithEvents btnGeri As System.Windows.Forms.Button
    Friend WithEvents btnIleri As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents btnSil As System.Windows.Forms.Button
    Friend WithEvents lblAdi As System.Windows.Forms.Label
    Friend WithEvents txtListAdi As System.Windows.Forms.Label
    Friend WithEvents txtNotDegeri As System.Windows.Forms.Label
    Friend WithEvents txtResimAdi As System.Windows.Forms.Label
    Friend WithEvents lblAlt As System.Windows.Forms.Label
    Friend WithEvents lblPencere As System.Windows.Forms.Label
    Friend WithEvents lblCam As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Ad As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TekCam As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnManuel As System.Windows.Forms.Button
    Friend WithEvents Cift_6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Cift_9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Cift_12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Cift_16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CiftL_6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CiftL_9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CiftL_12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CiftL_16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TS825.Pencere))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dg = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.Ad = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TekCam = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Cift_6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Cift_9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Cift_12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Cift_16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CiftL_6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CiftL_9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CiftL_12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CiftL_16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.lblCam = New System.Windows.Forms.Label
        Me.lblPencere = New System.Windows.Forms.Label
        Me.lblAlt = New System.Windows.Forms.Label
        Me.txtListAdi = New System.Windows.Forms.Label
        Me.txtUDegeri = New System.Windows.Forms.TextBox
        Me.lblUDegeri = New System.Windows.Forms.Label
        Me.txtAlan = New System.Windows.Forms.TextBox
        Me.lblAlan = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtNotDegeri = New System.Windows.Forms.Label
        Me.txtNot = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtResimAdi = New System.Windows.Forms.Label
        Me.imgDuvar = New System.Windows.Forms.PictureBox
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.grpTop = New System.Windows.Forms.GroupBox
        Me.btnManuel = New System.Windows.Forms.Button
        Me.lblCount = New System.Windows.Forms.Label
        Me.btnIleri = New System.Windows.Forms.Button
        Me.btnGeri = New System.Windows.Forms.Button
        Me.btnSil = New System.Windows.Forms.Button
        Me.btnEkle = New System.Windows.Forms.Button
        Me.txtAdi = New System.Windows.Forms.TextBox
        Me.lblAdi = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dg)
        Me.GroupBox1.Controls.Add(Me.lblCam)
        Me.GroupBox1.Controls.Add(Me.lblPencere)
        Me.GroupBox1.Controls.Add(Me.lblAlt)
        Me.GroupBox1.Controls.Add(Me.txtListAdi)
        Me.GroupBox1.Controls.Add(Me.txtUDegeri)
        Me.GroupBox1.Controls.Add(Me.lblUDegeri)
        Me.GroupBox1.Controls.Add(Me.txtAlan)
        Me.GroupBox1.Controls.Add(Me.lblAlan)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(746, 288)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Location = New System.Drawing.Point(593, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 30)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Çift Camlı Low-e Kaplamalı Pencere"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(433, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 33)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Çift Camlı Pencere (Kaplamasız Cam)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(379, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 56)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Tek Cam"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dg
        '
        Me.dg.AllowSorting = False
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.CaptionVisible = False
        Me.dg.DataMember = ""
        Me.dg.HeaderFont = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte), True)
        Me.dg.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dg.Location = New System.Drawing.Point(8, 112)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.RowHeaderWidth = 5
        Me.dg.Size = New System.Drawing.Size(731, 152)
        Me.dg.TabIndex = 24
        Me.dg.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.SystemColors.Info
        Me.DataGridTableStyle1.DataGrid = Me.dg
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.Ad, Me.TekCam, Me.Cift_6, Me.Cift_9, Me.Cift_12, Me.Cift_16, Me.CiftL_6, Me.CiftL_9, Me.CiftL_12, Me.CiftL_16})
        Me.DataGridTableStyle1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridTableStyle1.HeaderFont = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridTableStyle1.MappingName = "dtPencere"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeadersVisible = False
        Me.DataGridTableStyle1.RowHeaderWidth = 5
        '
        'Ad
        '
        Me.Ad.Format = ""
        Me.Ad.FormatInfo = Nothing
        Me.Ad.HeaderText = "Cam Tipi"
        Me.Ad.MappingName = "Ad"
        Me.Ad.NullText = ""
        Me.Ad.ReadOnly = True
        Me.Ad.Width = 370
        '
        'TekCam
        '
        Me.TekCam.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.TekCam.Format = ""
        Me.TekCam.FormatInfo = Nothing
        Me.TekCam.MappingName = "TekCam"
        Me.TekCam.NullText = ""
        Me.TekCam.ReadOnly = True
        Me.TekCam.Width = 53
        '
        'Cift_6
        '
        Me.Cift_6.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Cift_6.Format = ""
        Me.Cift_6.FormatInfo = Nothing
        Me.Cift_6.HeaderText = "6"
        Me.Cift_6.MappingName = "Cift_6"
        Me.Cift_6.NullText = ""
        Me.Cift_6.ReadOnly = True
        Me.Cift_6.Width = 40
        '
        'Cift_9
        '
        Me.Cift_9.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Cift_9.Format = ""
        Me.Cift_9.FormatInfo = Nothing
        Me.Cift_9.HeaderText = "9"
        Me.Cift_9.MappingName = "Cift_9"
        Me.Cift_9.NullText = ""
        Me.Cift_9.ReadOnly = True
        Me.Cift_9.Width = 40
        '
        'Cift_12
        '
        Me.Cift_12.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Cift_12.Format = ""
        Me.Cift_12.FormatInfo = Nothing
        Me.Cift_12.HeaderText = "12"
        Me.Cift_12.MappingName = "Cift_12"
        Me.Cift_12.NullText = ""
        Me.Cift_12.ReadOnly = True
        Me.Cift_12.Width = 40
        '
        'Cift_16
        '
        Me.Cift_16.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Cift_16.Format = ""
        Me.Cift_16.FormatInfo = Nothing
        Me.Cift_16.HeaderText = "16"
        Me.Cift_16.MappingName = "Cift_16"
        Me.Cift_16.NullText = ""
        Me.Cift_16.ReadOnly = True
        Me.Cift_16.Width = 40
        '
        'CiftL_6
        '
        Me.CiftL_6.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.CiftL_6.Format = ""
        Me.CiftL_6.FormatInfo = Nothing
        Me.CiftL_6.HeaderText = "6"
        Me.CiftL_6.MappingName = "CiftL_6"
        Me.CiftL_6.NullText = ""
        Me.CiftL_6.ReadOnly = True
        Me.CiftL_6.Width = 40
        '
        'CiftL_9
        '
        Me.CiftL_9.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.CiftL_9.Format = ""
        Me.CiftL_9.FormatInfo = Nothing
        Me.CiftL_9.HeaderText = "9"
        Me.CiftL_9.MappingName = "CiftL_9"
        Me.CiftL_9.NullText = ""
        Me.CiftL_9.ReadOnly = True
        Me.CiftL_9.Width = 40
        '
        'CiftL_12
        '
        Me.CiftL_12.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.CiftL_12.Format = ""
        Me.CiftL_12.FormatInfo = Nothing
        Me.CiftL_12.HeaderText = "12"
        Me.CiftL_12.MappingName = "CiftL_12"
        Me.CiftL_12.NullText = ""
        Me.CiftL_12.ReadOnly = True
        Me.CiftL_12.Width = 40
        '
        'CiftL_16
        '
        Me.CiftL_16.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.CiftL_16.Format = ""
        Me.CiftL_16.FormatInfo = Nothing
        Me.CiftL_16.HeaderText = "16"
        Me.CiftL_16.MappingName = "CiftL_16"
        Me.CiftL_16.NullText = ""
        Me.CiftL_16.ReadOnly = True
        Me.CiftL_16.Width = 40
        '
        'lblCam
        '
        Me.lblCam.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCam.Location = New System.Drawing.Point(360, 32)
        Me.lblCam.Name = "lblCam"
        Me.lblCam.Size = New System.Drawing.Size(379, 16)
        Me.lblCam.TabIndex = 23
        Me.lblCam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPencere
        '
        Me.lblPencere.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPencere.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPencere.Location = New System.Drawing.Point(360, 16)
        Me.lblPencere.Name = "lblPencere"
        Me.lblPencere.Size = New System.Drawing.Size(379, 16)
        Me.lblPencere.TabIndex = 22
        Me.lblPencere.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlt
        '
        Me.lblAlt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlt.Location = New System.Drawing.Point(256, 16)
        Me.lblAlt.Name = "lblAlt"
        Me.lblAlt.Size = New System.Drawing.Size(104, 32)
        Me.lblAlt.TabIndex = 21
        Me.lblAlt.Text = "Pencere Tipi  :   Cam Tipi        :        "
        Me.lblAlt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtListAdi
        '
        Me.txtListAdi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtListAdi.Location = New System.Drawing.Point(8, 0)
        Me.txtListAdi.Name = "txtListAdi"
        Me.txtListAdi.Size = New System.Drawing.Size(272, 15)
        Me.txtListAdi.TabIndex = 20
        Me.txtListAdi.Text = "Çeşitli Pencere Sistemlerinin U Değerleri "
        '
        'txtUDegeri
        '
        Me.txtUDegeri.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUDegeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtUDegeri.Location = New System.Drawing.Point(190, 24)
        Me.txtUDegeri.Name = "txtUDegeri"
        Me.txtUDegeri.Size = New System.Drawing.Size(56, 21)
        Me.txtUDegeri.TabIndex = 5
        Me.txtUDegeri.Text = ""
        '
        'lblUDegeri
        '
        Me.lblUDegeri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblUDegeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblUDegeri.Location = New System.Drawing.Point(120, 26)
        Me.lblUDegeri.Name = "lblUDegeri"
        Me.lblUDegeri.Size = New System.Drawing.Size(72, 18)
        Me.lblUDegeri.TabIndex = 4
        Me.lblUDegeri.Text = "U Değeri  :"
        '
        'txtAlan
        '
        Me.txtAlan.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAlan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAlan.Location = New System.Drawing.Point(56, 24)
        Me.txtAlan.Name = "txtAlan"
        Me.txtAlan.Size = New System.Drawing.Size(56, 21)
        Me.txtAlan.TabIndex = 3
        Me.txtAlan.Text = ""
        '
        'lblAlan
        '
        Me.lblAlan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblAlan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAlan.Location = New System.Drawing.Point(12, 26)
        Me.lblAlan.Name = "lblAlan"
        Me.lblAlan.Size = New System.Drawing.Size(48, 18)
        Me.lblAlan.TabIndex = 2
        Me.lblAlan.Text = "Alan  :"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(8, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(729, 56)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Cam Tipi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.txtNotDegeri)
        Me.GroupBox2.Controls.Add(Me.txtNot)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(200, 352)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(554, 168)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'txtNotDegeri
        '
        Me.txtNotDegeri.Location = New System.Drawing.Point(8, 0)
        Me.txtNotDegeri.Name = "txtNotDegeri"
        Me.txtNotDegeri.Size = New System.Drawing.Size(32, 16)
        Me.txtNotDegeri.TabIndex = 1
        Me.txtNotDegeri.Text = "NOT"
        '
        'txtNot
        '
        Me.txtNot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNot.BackColor = System.Drawing.SystemColors.Window
        Me.txtNot.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtNot.Location = New System.Drawing.Point(8, 24)
        Me.txtNot.Multiline = True
        Me.txtNot.Name = "txtNot"
        Me.txtNot.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNot.Size = New System.Drawing.Size(539, 136)
        Me.txtNot.TabIndex = 0
        Me.txtNot.Text = "Yukarıdaki tablodaki değerler TS 2164 11.05.2000 tarihli revizyonunda yer alan çi" & _
            "zelge 6.A ve 6.B'de verilen değerler ve sektörde yer alan cam ve doğrama üreticile" & _
            "rinin bir kısmının Ug ve Uf değerlerini bildiren belgeleri esas alınarak TS 2164" & _
            "'e göre belirlenmiştir.Bu değerlerin hesaplamalarda kullanılması  durumunda, han" & _
            "gi üreticilerin ürünü kullanılıyor ise bu üreticilerin Ug (glass) ve Uf (frame) " & _
            "belgeleri  istenmeli ve TS 2164'e göre yeniden kontrol edilmelidir."
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.txtResimAdi)
        Me.GroupBox3.Controls.Add(Me.imgDuvar)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 352)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(192, 168)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'txtResimAdi
        '
        Me.txtResimAdi.Location = New System.Drawing.Point(3, 2)
        Me.txtResimAdi.Name = "txtResimAdi"
        Me.txtResimAdi.Size = New System.Drawing.Size(109, 14)
        Me.txtResimAdi.TabIndex = 1
        Me.txtResimAdi.Text = "Pencere (Tip1)"
        '
        'imgDuvar
        '
        Me.imgDuvar.BackColor = System.Drawing.SystemColors.HighlightText
        Me.imgDuvar.Location = New System.Drawing.Point(8, 24)
        Me.imgDuvar.Name = "imgDuvar"
        Me.imgDuvar.Size = New System.Drawing.Size(176, 132)
        Me.imgDuvar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgDuvar.TabIndex = 0
        Me.imgDuvar.TabStop = False
        '
        'imgList
        '
        Me.imgList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgList.ImageSize = New System.Drawing.Size(176, 132)
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        '
        'grpTop
        '
        Me.grpTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpTop.Controls.Add(Me.btnManuel)
        Me.grpTop.Controls.Add(Me.lblCount)
        Me.grpTop.Controls.Add(Me.btnIleri)
        Me.grpTop.Controls.Add(Me.btnGeri)
        Me.grpTop.Controls.Add(Me.btnSil)
        Me.grpTop.Controls.Add(Me.btnEkle)
        Me.grpTop.Controls.Add(Me.txtAdi)
        Me.grpTop.Controls.Add(Me.lblAdi)
        Me.grpTop.Location = New System.Drawing.Point(8, 8)
        Me.grpTop.Name = "grpTop"
        Me.grpTop.Size = New System.Drawing.Size(747, 40)
        Me.grpTop.TabIndex = 3
        Me.grpTop.TabStop = False
        '
        'btnManuel
        '
        Me.btnManuel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnManuel.Location = New System.Drawing.Point(360, 9)
        Me.btnManuel.Name = "btnManuel"
        Me.btnManuel.Size = New System.Drawing.Size(152, 25)
        Me.btnManuel.TabIndex = 7
        Me.btnManuel.Text = "TS 2164'den Bul"
        '
        'lblCount
        '
        Me.lblCount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblCount.Location = New System.Drawing.Point(616, 16)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(24, 16)
        Me.lblCount.TabIndex = 6
        Me.lblCount.Text = "1"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnIleri
        '
        Me.btnIleri.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnIleri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnIleri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnIleri.Location = New System.Drawing.Point(648, 9)
        Me.btnIleri.Name = "btnIleri"
        Me.btnIleri.Size = New System.Drawing.Size(32, 25)
        Me.btnIleri.TabIndex = 5
        Me.btnIleri.Text = ">>"
        '
        'btnGeri
        '
        Me.btnGeri.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnGeri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnGeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnGeri.Location = New System.Drawing.Point(576, 9)
        Me.btnGeri.Name = "btnGeri"
        Me.btnGeri.Size = New System.Drawing.Size(32, 25)
        Me.btnGeri.TabIndex = 4
        Me.btnGeri.Text = "<<"
        '
        'btnSil
        '
        Me.btnSil.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnSil.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSil.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnSil.Location = New System.Drawing.Point(248, 9)
        Me.btnSil.Name = "btnSil"
        Me.btnSil.Size = New System.Drawing.Size(40, 25)
        Me.btnSil.TabIndex = 3
        Me.btnSil.Text = "Sil"
        '
        'btnEkle
        '
        Me.btnEkle.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnEkle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEkle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnEkle.Location = New System.Drawing.Point(192, 9)
        Me.btnEkle.Name = "btnEkle"
        Me.btnEkle.Size = New System.Drawing.Size(40, 25)
        Me.btnEkle.TabIndex = 2
        Me.btnEkle.Text = "Ekle"
        '
        'txtAdi
        '
        Me.txtAdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAdi.Location = New System.Drawing.Point(56, 12)
        Me.txtAdi.Name = "txtAdi"
        Me.txtAdi.ReadOnly = True
        Me.txtAdi.Size = New System.Drawing.Size(120, 21)
        Me.txtAdi.TabIndex = 1
        Me.txtAdi.Text = ""
        '
        'lblAdi
        '
        Me.lblAdi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAdi.Location = New System.Drawing.Point(8, 16)
        Me.lblAdi.Name = "lblAdi"
        Me.lblAdi.Size = New System.Drawing.Size(48, 16)
        Me.lblAdi.TabIndex = 0
        Me.lblAdi.Text = "Adı    :"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(433, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 24)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "ARA BOŞLUK (mm)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Location = New System.Drawing.Point(590, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 24)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "ARA BOŞLUK (mm)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pencere
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(762, 528)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpTop)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pencere"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "."
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grpTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
