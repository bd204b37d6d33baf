Option Strict Off
Option Explicit On
Partial Class Malzeme
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Malzeme))
		Me.grpHesapMalzemeleri = New System.Windows.Forms.GroupBox
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.btnAsagi = New System.Windows.Forms.Button
		Me.btnYukari = New System.Windows.Forms.Button
		Me.dgYapiGirdileri = New System.Windows.Forms.DataGrid
		Me.CtxMenu = New System.Windows.Forms.ContextMenu
		Me.mnItemSil = New System.Windows.Forms.MenuItem
		Me.mnItemKes = New System.Windows.Forms.MenuItem
		Me.mnItemKopyala = New System.Windows.Forms.MenuItem
		Me.mnItemYapistir = New System.Windows.Forms.MenuItem
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.mnItemYeniEkle = New System.Windows.Forms.MenuItem
		Me.mnItemBilesenKaydet = New System.Windows.Forms.MenuItem
		Me.mnItemBilesenEkle = New System.Windows.Forms.MenuItem
		Me.dgTstyle = New System.Windows.Forms.DataGridTableStyle
		Me.Numara = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DM = New System.Windows.Forms.DataGridTextBoxColumn
		Me.MalzemeAdi = New System.Windows.Forms.DataGridTextBoxColumn
		Me.Lamda = New System.Windows.Forms.DataGridTextBoxColumn
		Me.Difuzyon = New System.Windows.Forms.DataGridTextBoxColumn
		Me.txtListeAdi = New System.Windows.Forms.TextBox
		Me.btnIleri = New System.Windows.Forms.Button
		Me.btnGeri = New System.Windows.Forms.Button
		Me.btnListeSil = New System.Windows.Forms.Button
		Me.btnListeEkle = New System.Windows.Forms.Button
		Me.lblCount = New System.Windows.Forms.Label
		Me.lblListeAdi = New System.Windows.Forms.Label
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.btnAsmolen = New System.Windows.Forms.Button
		Me.cnxAsmolen = New System.Windows.Forms.ContextMenu
		Me.mnAsmolenOlustur = New System.Windows.Forms.MenuItem
		Me.mnAsmolenSil = New System.Windows.Forms.MenuItem
		Me.mnAsmolenDuzenle = New System.Windows.Forms.MenuItem
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.grpBolgeUDegerleri = New System.Windows.Forms.GroupBox
		Me.txtAlan = New System.Windows.Forms.TextBox
		Me.chkHavalandirma = New System.Windows.Forms.CheckBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblU41 = New System.Windows.Forms.Label
		Me.lblU42 = New System.Windows.Forms.Label
		Me.lblU43 = New System.Windows.Forms.Label
		Me.lblU44 = New System.Windows.Forms.Label
		Me.lblU40 = New System.Windows.Forms.Label
		Me.lblU31 = New System.Windows.Forms.Label
		Me.lblU32 = New System.Windows.Forms.Label
		Me.lblU33 = New System.Windows.Forms.Label
		Me.lblU34 = New System.Windows.Forms.Label
		Me.lblU30 = New System.Windows.Forms.Label
		Me.lblU21 = New System.Windows.Forms.Label
		Me.lblU22 = New System.Windows.Forms.Label
		Me.lblU23 = New System.Windows.Forms.Label
		Me.lblU24 = New System.Windows.Forms.Label
		Me.lblU20 = New System.Windows.Forms.Label
		Me.lblU11 = New System.Windows.Forms.Label
		Me.lblU12 = New System.Windows.Forms.Label
		Me.lblU13 = New System.Windows.Forms.Label
		Me.lblU14 = New System.Windows.Forms.Label
		Me.lblU10 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.lblBolge = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.lblUDegeri = New System.Windows.Forms.Label
		Me.lblAlan = New System.Windows.Forms.Label
		Me.btnHesapla = New System.Windows.Forms.Button
		Me.txtUDegeri = New System.Windows.Forms.TextBox
		Me.grpMalzeme = New System.Windows.Forms.GroupBox
		Me.lblMalzeme = New System.Windows.Forms.Label
		Me.lwMalzemeler = New System.Windows.Forms.ListView
		Me.ColMalzemeCinsi = New System.Windows.Forms.ColumnHeader
		Me.ColHacim = New System.Windows.Forms.ColumnHeader
		Me.ColIletkenlik = New System.Windows.Forms.ColumnHeader
		Me.ColDifuzyon = New System.Windows.Forms.ColumnHeader
		Me.CnxDipNot = New System.Windows.Forms.ContextMenu
		Me.mnDipNot = New System.Windows.Forms.MenuItem
		Me.grpDuvar = New System.Windows.Forms.GroupBox
		Me.imgDuvar = New System.Windows.Forms.PictureBox
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.img1 = New System.Windows.Forms.PictureBox
		Me.grpKesit = New System.Windows.Forms.GroupBox
		Me.pnlDikey = New System.Windows.Forms.Panel
		Me.img11 = New System.Windows.Forms.PictureBox
		Me.img10 = New System.Windows.Forms.PictureBox
		Me.img9 = New System.Windows.Forms.PictureBox
		Me.img8 = New System.Windows.Forms.PictureBox
		Me.img7 = New System.Windows.Forms.PictureBox
		Me.img6 = New System.Windows.Forms.PictureBox
		Me.img5 = New System.Windows.Forms.PictureBox
		Me.img4 = New System.Windows.Forms.PictureBox
		Me.img3 = New System.Windows.Forms.PictureBox
		Me.img2 = New System.Windows.Forms.PictureBox
		Me.pnlYatay = New System.Windows.Forms.Panel
		Me.imgY13 = New System.Windows.Forms.PictureBox
		Me.imgY12 = New System.Windows.Forms.PictureBox
		Me.imgY11 = New System.Windows.Forms.PictureBox
		Me.imgY10 = New System.Windows.Forms.PictureBox
		Me.imgY9 = New System.Windows.Forms.PictureBox
		Me.imgY8 = New System.Windows.Forms.PictureBox
		Me.imgY7 = New System.Windows.Forms.PictureBox
		Me.imgY2 = New System.Windows.Forms.PictureBox
		Me.imgY3 = New System.Windows.Forms.PictureBox
		Me.imgY4 = New System.Windows.Forms.PictureBox
		Me.imgY5 = New System.Windows.Forms.PictureBox
		Me.imgY6 = New System.Windows.Forms.PictureBox
		Me.imgY1 = New System.Windows.Forms.PictureBox
		Me.imgList = New System.Windows.Forms.ImageList(Me.components)
		Me.ImgKesitYatay = New System.Windows.Forms.ImageList(Me.components)
		Me.ImgKesitDikey = New System.Windows.Forms.ImageList(Me.components)
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.grpHesapMalzemeleri.SuspendLayout()
		Me.Panel4.SuspendLayout()
		CType(Me.dgYapiGirdileri, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		Me.grpBolgeUDegerleri.SuspendLayout()
		Me.grpMalzeme.SuspendLayout()
		Me.grpDuvar.SuspendLayout()
		Me.grpKesit.SuspendLayout()
		Me.pnlDikey.SuspendLayout()
		Me.pnlYatay.SuspendLayout()
		Me.SuspendLayout()
		'
		'grpHesapMalzemeleri
		'
		Me.grpHesapMalzemeleri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grpHesapMalzemeleri.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.grpHesapMalzemeleri.BackgroundImage = CType(resources.GetObject("grpHesapMalzemeleri.BackgroundImage"), System.Drawing.Image)
		Me.grpHesapMalzemeleri.Controls.Add(Me.Panel4)
		Me.grpHesapMalzemeleri.Controls.Add(Me.dgYapiGirdileri)
		Me.grpHesapMalzemeleri.Controls.Add(Me.txtListeAdi)
		Me.grpHesapMalzemeleri.Controls.Add(Me.btnIleri)
		Me.grpHesapMalzemeleri.Controls.Add(Me.btnGeri)
		Me.grpHesapMalzemeleri.Controls.Add(Me.btnListeSil)
		Me.grpHesapMalzemeleri.Controls.Add(Me.btnListeEkle)
		Me.grpHesapMalzemeleri.Controls.Add(Me.lblCount)
		Me.grpHesapMalzemeleri.Controls.Add(Me.lblListeAdi)
		Me.grpHesapMalzemeleri.Controls.Add(Me.Panel2)
		Me.grpHesapMalzemeleri.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.grpHesapMalzemeleri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.grpHesapMalzemeleri.Location = New System.Drawing.Point(8, 8)
		Me.grpHesapMalzemeleri.Name = "grpHesapMalzemeleri"
		Me.grpHesapMalzemeleri.Size = New System.Drawing.Size(718, 184)
		Me.grpHesapMalzemeleri.TabIndex = 0
		Me.grpHesapMalzemeleri.TabStop = False
		Me.grpHesapMalzemeleri.Text = "Hesaplamaya Katılacak Malzemeler"
		'
		'Panel4
		'
		Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel4.Controls.Add(Me.btnAsagi)
		Me.Panel4.Controls.Add(Me.btnYukari)
		Me.Panel4.Location = New System.Drawing.Point(8, 48)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(40, 128)
		Me.Panel4.TabIndex = 42
		'
		'btnAsagi
		'
		Me.btnAsagi.BackgroundImage = CType(resources.GetObject("btnAsagi.BackgroundImage"), System.Drawing.Image)
		Me.btnAsagi.Location = New System.Drawing.Point(3, 72)
		Me.btnAsagi.Name = "btnAsagi"
		Me.btnAsagi.Size = New System.Drawing.Size(34, 34)
		Me.btnAsagi.TabIndex = 41
		'
		'btnYukari
		'
		Me.btnYukari.BackgroundImage = CType(resources.GetObject("btnYukari.BackgroundImage"), System.Drawing.Image)
		Me.btnYukari.Location = New System.Drawing.Point(3, 16)
		Me.btnYukari.Name = "btnYukari"
		Me.btnYukari.Size = New System.Drawing.Size(34, 34)
		Me.btnYukari.TabIndex = 40
		'
		'dgYapiGirdileri
		'
		Me.dgYapiGirdileri.AllowNavigation = False
		Me.dgYapiGirdileri.AllowSorting = False
		Me.dgYapiGirdileri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.dgYapiGirdileri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.dgYapiGirdileri.CaptionVisible = False
		Me.dgYapiGirdileri.CausesValidation = False
		Me.dgYapiGirdileri.ContextMenu = Me.CtxMenu
		Me.dgYapiGirdileri.DataMember = ""
		Me.dgYapiGirdileri.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgYapiGirdileri.Location = New System.Drawing.Point(48, 48)
		Me.dgYapiGirdileri.Name = "dgYapiGirdileri"
		Me.dgYapiGirdileri.ParentRowsVisible = False
		Me.dgYapiGirdileri.PreferredColumnWidth = 100
		Me.dgYapiGirdileri.RowHeadersVisible = False
		Me.dgYapiGirdileri.RowHeaderWidth = 10
		Me.dgYapiGirdileri.Size = New System.Drawing.Size(656, 128)
		Me.dgYapiGirdileri.TabIndex = 7
		Me.dgYapiGirdileri.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.dgTstyle})
		'
		'CtxMenu
		'
		Me.CtxMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnItemSil, Me.mnItemKes, Me.mnItemKopyala, Me.mnItemYapistir, Me.MenuItem1, Me.mnItemYeniEkle, Me.mnItemBilesenKaydet, Me.mnItemBilesenEkle})
		'
		'mnItemSil
		'
		Me.mnItemSil.Index = 0
		Me.mnItemSil.Text = "Sil"
		'
		'mnItemKes
		'
		Me.mnItemKes.Index = 1
		Me.mnItemKes.Text = "Kes"
		'
		'mnItemKopyala
		'
		Me.mnItemKopyala.Index = 2
		Me.mnItemKopyala.Text = "Kopyala"
		'
		'mnItemYapistir
		'
		Me.mnItemYapistir.Index = 3
		Me.mnItemYapistir.Text = "Yapıştır"
		'
		'MenuItem1
		'
		Me.MenuItem1.Index = 4
		Me.MenuItem1.Text = "-"
		'
		'mnItemYeniEkle
		'
		Me.mnItemYeniEkle.Index = 5
		Me.mnItemYeniEkle.Text = "Yeni Ekle"
		'
		'mnItemBilesenKaydet
		'
		Me.mnItemBilesenKaydet.Index = 6
		Me.mnItemBilesenKaydet.Text = "Bileşen Listesi Kaydet"
		'
		'mnItemBilesenEkle
		'
		Me.mnItemBilesenEkle.Index = 7
		Me.mnItemBilesenEkle.Text = "Bileşen Listesi Ekle"
		'
		'dgTstyle
		'
		Me.dgTstyle.AllowSorting = False
		Me.dgTstyle.BackColor = System.Drawing.Color.WhiteSmoke
		Me.dgTstyle.DataGrid = Me.dgYapiGirdileri
		Me.dgTstyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.Numara, Me.DM, Me.MalzemeAdi, Me.Lamda, Me.Difuzyon})
		Me.dgTstyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgTstyle.MappingName = "Duvar1.1"
		Me.dgTstyle.RowHeaderWidth = 20
		'
		'Numara
		'
		Me.Numara.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.Numara.Format = ""
		Me.Numara.FormatInfo = Nothing
		Me.Numara.HeaderText = "No"
		Me.Numara.MappingName = "No"
		Me.Numara.NullText = ""
		Me.Numara.Width = 35
		'
		'DM
		'
		Me.DM.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DM.Format = ""
		Me.DM.FormatInfo = Nothing
		Me.DM.HeaderText = "d(m)"
		Me.DM.MappingName = "d(m)"
		Me.DM.NullText = "0"
		Me.DM.Width = 60
		'
		'MalzemeAdi
		'
		Me.MalzemeAdi.Format = ""
		Me.MalzemeAdi.FormatInfo = Nothing
		Me.MalzemeAdi.HeaderText = "Malzemenin Cinsi veya Bileşenin Çeşidi"
		Me.MalzemeAdi.MappingName = "Malzeme Adı"
		Me.MalzemeAdi.NullText = ""
		Me.MalzemeAdi.Width = 435
		'
		'Lamda
		'
		Me.Lamda.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.Lamda.Format = ""
		Me.Lamda.FormatInfo = Nothing
		Me.Lamda.HeaderText = "Isıl İletkenlik Hesap Değeri (W/mK)"
		Me.Lamda.MappingName = "Lamda(W/mK)"
		Me.Lamda.NullText = ""
		Me.Lamda.Width = 140
		'
		'Difuzyon
		'
		Me.Difuzyon.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.Difuzyon.Format = ""
		Me.Difuzyon.FormatInfo = Nothing
		Me.Difuzyon.HeaderText = "µ"
		Me.Difuzyon.MappingName = "µ"
		Me.Difuzyon.NullText = ""
		Me.Difuzyon.Width = 50
		'
		'txtListeAdi
		'
		Me.txtListeAdi.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.txtListeAdi.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtListeAdi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtListeAdi.Location = New System.Drawing.Point(99, 20)
		Me.txtListeAdi.Name = "txtListeAdi"
		Me.txtListeAdi.Size = New System.Drawing.Size(123, 21)
		Me.txtListeAdi.TabIndex = 6
		Me.txtListeAdi.Text = ""
		'
		'btnIleri
		'
		Me.btnIleri.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.btnIleri.BackColor = System.Drawing.SystemColors.Control
		Me.btnIleri.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIleri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btnIleri.Location = New System.Drawing.Point(616, 20)
		Me.btnIleri.Name = "btnIleri"
		Me.btnIleri.Size = New System.Drawing.Size(32, 25)
		Me.btnIleri.TabIndex = 5
		Me.btnIleri.Text = ">"
		'
		'btnGeri
		'
		Me.btnGeri.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.btnGeri.BackColor = System.Drawing.SystemColors.Control
		Me.btnGeri.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnGeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btnGeri.Location = New System.Drawing.Point(544, 20)
		Me.btnGeri.Name = "btnGeri"
		Me.btnGeri.Size = New System.Drawing.Size(32, 25)
		Me.btnGeri.TabIndex = 4
		Me.btnGeri.Text = "<"
		'
		'btnListeSil
		'
		Me.btnListeSil.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.btnListeSil.BackColor = System.Drawing.SystemColors.Control
		Me.btnListeSil.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnListeSil.Location = New System.Drawing.Point(296, 20)
		Me.btnListeSil.Name = "btnListeSil"
		Me.btnListeSil.Size = New System.Drawing.Size(48, 25)
		Me.btnListeSil.TabIndex = 3
		Me.btnListeSil.Text = "Sil"
		'
		'btnListeEkle
		'
		Me.btnListeEkle.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.btnListeEkle.BackColor = System.Drawing.SystemColors.Control
		Me.btnListeEkle.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnListeEkle.Location = New System.Drawing.Point(240, 20)
		Me.btnListeEkle.Name = "btnListeEkle"
		Me.btnListeEkle.Size = New System.Drawing.Size(48, 25)
		Me.btnListeEkle.TabIndex = 0
		Me.btnListeEkle.Text = "Ekle"
		'
		'lblCount
		'
		Me.lblCount.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.lblCount.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblCount.Location = New System.Drawing.Point(584, 24)
		Me.lblCount.Name = "lblCount"
		Me.lblCount.Size = New System.Drawing.Size(32, 18)
		Me.lblCount.TabIndex = 1
		Me.lblCount.Text = "1"
		Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblListeAdi
		'
		Me.lblListeAdi.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.lblListeAdi.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblListeAdi.Location = New System.Drawing.Point(12, 22)
		Me.lblListeAdi.Name = "lblListeAdi"
		Me.lblListeAdi.Size = New System.Drawing.Size(80, 23)
		Me.lblListeAdi.TabIndex = 0
		Me.lblListeAdi.Text = "Liste Adı   :"
		Me.lblListeAdi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Panel2
		'
		Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Panel2.Controls.Add(Me.btnAsmolen)
		Me.Panel2.Controls.Add(Me.PictureBox1)
		Me.Panel2.Location = New System.Drawing.Point(360, 20)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(168, 25)
		Me.Panel2.TabIndex = 39
		'
		'btnAsmolen
		'
		Me.btnAsmolen.ContextMenu = Me.cnxAsmolen
		Me.btnAsmolen.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnAsmolen.Location = New System.Drawing.Point(2, 1)
		Me.btnAsmolen.Name = "btnAsmolen"
		Me.btnAsmolen.Size = New System.Drawing.Size(96, 20)
		Me.btnAsmolen.TabIndex = 40
		Me.btnAsmolen.Text = "Asmolen"
		'
		'cnxAsmolen
		'
		Me.cnxAsmolen.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnAsmolenOlustur, Me.mnAsmolenSil, Me.mnAsmolenDuzenle})
		'
		'mnAsmolenOlustur
		'
		Me.mnAsmolenOlustur.Index = 0
		Me.mnAsmolenOlustur.Text = "Asmolen Oluştur"
		'
		'mnAsmolenSil
		'
		Me.mnAsmolenSil.Index = 1
		Me.mnAsmolenSil.Text = "Asmolen Sil"
		'
		'mnAsmolenDuzenle
		'
		Me.mnAsmolenDuzenle.Index = 2
		Me.mnAsmolenDuzenle.Text = "Asmolen Düzenle"
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(112, 0)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(24, 16)
		Me.PictureBox1.TabIndex = 39
		Me.PictureBox1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PictureBox1, "Asmolen Yardım")
		'
		'grpBolgeUDegerleri
		'
		Me.grpBolgeUDegerleri.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grpBolgeUDegerleri.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.grpBolgeUDegerleri.BackgroundImage = CType(resources.GetObject("grpBolgeUDegerleri.BackgroundImage"), System.Drawing.Image)
		Me.grpBolgeUDegerleri.Controls.Add(Me.txtAlan)
		Me.grpBolgeUDegerleri.Controls.Add(Me.chkHavalandirma)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label21)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label16)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label11)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label1)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU41)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU42)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU43)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU44)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU40)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU31)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU32)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU33)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU34)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU30)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU21)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU22)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU23)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU24)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU20)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU11)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU12)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU13)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU14)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblU10)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label8)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label7)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label6)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Label5)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblBolge)
		Me.grpBolgeUDegerleri.Controls.Add(Me.Panel1)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblUDegeri)
		Me.grpBolgeUDegerleri.Controls.Add(Me.lblAlan)
		Me.grpBolgeUDegerleri.Controls.Add(Me.btnHesapla)
		Me.grpBolgeUDegerleri.Controls.Add(Me.txtUDegeri)
		Me.grpBolgeUDegerleri.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.grpBolgeUDegerleri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.grpBolgeUDegerleri.Location = New System.Drawing.Point(8, 372)
		Me.grpBolgeUDegerleri.Name = "grpBolgeUDegerleri"
		Me.grpBolgeUDegerleri.Size = New System.Drawing.Size(272, 184)
		Me.grpBolgeUDegerleri.TabIndex = 1
		Me.grpBolgeUDegerleri.TabStop = False
		Me.grpBolgeUDegerleri.Text = "Tavsiye Edilen U Değerleri"
		'
		'txtAlan
		'
		Me.txtAlan.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.txtAlan.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtAlan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtAlan.Location = New System.Drawing.Point(48, 128)
		Me.txtAlan.Name = "txtAlan"
		Me.txtAlan.Size = New System.Drawing.Size(72, 21)
		Me.txtAlan.TabIndex = 0
		Me.txtAlan.Text = ""
		'
		'chkHavalandirma
		'
		Me.chkHavalandirma.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.chkHavalandirma.Location = New System.Drawing.Point(8, 152)
		Me.chkHavalandirma.Name = "chkHavalandirma"
		Me.chkHavalandirma.Size = New System.Drawing.Size(176, 24)
		Me.chkHavalandirma.TabIndex = 37
		Me.chkHavalandirma.Text = "TEXT"
		'
		'Label21
		'
		Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label21.BackColor = System.Drawing.Color.Gold
		Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label21.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label21.Location = New System.Drawing.Point(220, 21)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(41, 14)
		Me.Label21.TabIndex = 36
		Me.Label21.Text = "Pencere"
		'
		'Label16
		'
		Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label16.BackColor = System.Drawing.Color.Gold
		Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label16.Location = New System.Drawing.Point(174, 21)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(34, 14)
		Me.Label16.TabIndex = 35
		Me.Label16.Text = "Taban"
		'
		'Label11
		'
		Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label11.BackColor = System.Drawing.Color.Gold
		Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label11.Location = New System.Drawing.Point(124, 21)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(34, 14)
		Me.Label11.TabIndex = 34
		Me.Label11.Text = "Tavan"
		'
		'Label1
		'
		Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label1.BackColor = System.Drawing.Color.Gold
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label1.Location = New System.Drawing.Point(76, 21)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(34, 14)
		Me.Label1.TabIndex = 33
		Me.Label1.Text = "Duvar"
		'
		'lblU41
		'
		Me.lblU41.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU41.BackColor = System.Drawing.Color.SeaShell
		Me.lblU41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU41.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU41.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU41.Location = New System.Drawing.Point(64, 96)
		Me.lblU41.Name = "lblU41"
		Me.lblU41.Size = New System.Drawing.Size(50, 20)
		Me.lblU41.TabIndex = 32
		Me.lblU41.Text = "-"
		Me.lblU41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU42
		'
		Me.lblU42.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU42.BackColor = System.Drawing.Color.SeaShell
		Me.lblU42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU42.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU42.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU42.Location = New System.Drawing.Point(112, 96)
		Me.lblU42.Name = "lblU42"
		Me.lblU42.Size = New System.Drawing.Size(50, 20)
		Me.lblU42.TabIndex = 31
		Me.lblU42.Text = "-"
		Me.lblU42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU43
		'
		Me.lblU43.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU43.BackColor = System.Drawing.Color.SeaShell
		Me.lblU43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU43.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU43.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU43.Location = New System.Drawing.Point(160, 96)
		Me.lblU43.Name = "lblU43"
		Me.lblU43.Size = New System.Drawing.Size(50, 20)
		Me.lblU43.TabIndex = 30
		Me.lblU43.Text = "-"
		Me.lblU43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU44
		'
		Me.lblU44.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU44.BackColor = System.Drawing.Color.SeaShell
		Me.lblU44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU44.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU44.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU44.Location = New System.Drawing.Point(208, 96)
		Me.lblU44.Name = "lblU44"
		Me.lblU44.Size = New System.Drawing.Size(56, 20)
		Me.lblU44.TabIndex = 29
		Me.lblU44.Text = "-"
		Me.lblU44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU40
		'
		Me.lblU40.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU40.BackColor = System.Drawing.Color.SeaShell
		Me.lblU40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU40.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU40.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU40.Location = New System.Drawing.Point(8, 96)
		Me.lblU40.Name = "lblU40"
		Me.lblU40.Size = New System.Drawing.Size(56, 20)
		Me.lblU40.TabIndex = 28
		Me.lblU40.Text = "4. Bölge"
		Me.lblU40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU31
		'
		Me.lblU31.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU31.BackColor = System.Drawing.Color.SeaShell
		Me.lblU31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU31.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU31.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU31.Location = New System.Drawing.Point(64, 76)
		Me.lblU31.Name = "lblU31"
		Me.lblU31.Size = New System.Drawing.Size(50, 20)
		Me.lblU31.TabIndex = 27
		Me.lblU31.Text = "-"
		Me.lblU31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU32
		'
		Me.lblU32.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU32.BackColor = System.Drawing.Color.SeaShell
		Me.lblU32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU32.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU32.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU32.Location = New System.Drawing.Point(112, 76)
		Me.lblU32.Name = "lblU32"
		Me.lblU32.Size = New System.Drawing.Size(50, 20)
		Me.lblU32.TabIndex = 26
		Me.lblU32.Text = "-"
		Me.lblU32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU33
		'
		Me.lblU33.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU33.BackColor = System.Drawing.Color.SeaShell
		Me.lblU33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU33.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU33.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU33.Location = New System.Drawing.Point(160, 76)
		Me.lblU33.Name = "lblU33"
		Me.lblU33.Size = New System.Drawing.Size(50, 20)
		Me.lblU33.TabIndex = 25
		Me.lblU33.Text = "-"
		Me.lblU33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU34
		'
		Me.lblU34.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU34.BackColor = System.Drawing.Color.SeaShell
		Me.lblU34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU34.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU34.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU34.Location = New System.Drawing.Point(208, 76)
		Me.lblU34.Name = "lblU34"
		Me.lblU34.Size = New System.Drawing.Size(56, 20)
		Me.lblU34.TabIndex = 24
		Me.lblU34.Text = "-"
		Me.lblU34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU30
		'
		Me.lblU30.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU30.BackColor = System.Drawing.Color.SeaShell
		Me.lblU30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU30.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU30.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU30.Location = New System.Drawing.Point(8, 76)
		Me.lblU30.Name = "lblU30"
		Me.lblU30.Size = New System.Drawing.Size(56, 20)
		Me.lblU30.TabIndex = 23
		Me.lblU30.Text = "3. Bölge"
		Me.lblU30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU21
		'
		Me.lblU21.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU21.BackColor = System.Drawing.Color.SeaShell
		Me.lblU21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU21.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU21.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU21.Location = New System.Drawing.Point(64, 56)
		Me.lblU21.Name = "lblU21"
		Me.lblU21.Size = New System.Drawing.Size(50, 20)
		Me.lblU21.TabIndex = 22
		Me.lblU21.Text = "-"
		Me.lblU21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU22
		'
		Me.lblU22.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU22.BackColor = System.Drawing.Color.SeaShell
		Me.lblU22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU22.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU22.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU22.Location = New System.Drawing.Point(112, 56)
		Me.lblU22.Name = "lblU22"
		Me.lblU22.Size = New System.Drawing.Size(50, 20)
		Me.lblU22.TabIndex = 21
		Me.lblU22.Text = "-"
		Me.lblU22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU23
		'
		Me.lblU23.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU23.BackColor = System.Drawing.Color.SeaShell
		Me.lblU23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU23.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU23.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU23.Location = New System.Drawing.Point(160, 56)
		Me.lblU23.Name = "lblU23"
		Me.lblU23.Size = New System.Drawing.Size(50, 20)
		Me.lblU23.TabIndex = 20
		Me.lblU23.Text = "-"
		Me.lblU23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU24
		'
		Me.lblU24.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU24.BackColor = System.Drawing.Color.SeaShell
		Me.lblU24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU24.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU24.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU24.Location = New System.Drawing.Point(208, 56)
		Me.lblU24.Name = "lblU24"
		Me.lblU24.Size = New System.Drawing.Size(56, 20)
		Me.lblU24.TabIndex = 19
		Me.lblU24.Text = "-"
		Me.lblU24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU20
		'
		Me.lblU20.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU20.BackColor = System.Drawing.Color.SeaShell
		Me.lblU20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU20.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU20.Location = New System.Drawing.Point(8, 56)
		Me.lblU20.Name = "lblU20"
		Me.lblU20.Size = New System.Drawing.Size(56, 20)
		Me.lblU20.TabIndex = 18
		Me.lblU20.Text = "2. Bölge"
		Me.lblU20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU11
		'
		Me.lblU11.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU11.BackColor = System.Drawing.Color.Coral
		Me.lblU11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU11.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU11.Location = New System.Drawing.Point(64, 36)
		Me.lblU11.Name = "lblU11"
		Me.lblU11.Size = New System.Drawing.Size(50, 20)
		Me.lblU11.TabIndex = 17
		Me.lblU11.Text = "-"
		Me.lblU11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU12
		'
		Me.lblU12.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU12.BackColor = System.Drawing.Color.Coral
		Me.lblU12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU12.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU12.Location = New System.Drawing.Point(112, 36)
		Me.lblU12.Name = "lblU12"
		Me.lblU12.Size = New System.Drawing.Size(50, 20)
		Me.lblU12.TabIndex = 16
		Me.lblU12.Text = "-"
		Me.lblU12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU13
		'
		Me.lblU13.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU13.BackColor = System.Drawing.Color.Coral
		Me.lblU13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU13.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU13.Location = New System.Drawing.Point(160, 36)
		Me.lblU13.Name = "lblU13"
		Me.lblU13.Size = New System.Drawing.Size(50, 20)
		Me.lblU13.TabIndex = 15
		Me.lblU13.Text = "-"
		Me.lblU13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU14
		'
		Me.lblU14.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU14.BackColor = System.Drawing.Color.Coral
		Me.lblU14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU14.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU14.Location = New System.Drawing.Point(208, 36)
		Me.lblU14.Name = "lblU14"
		Me.lblU14.Size = New System.Drawing.Size(56, 20)
		Me.lblU14.TabIndex = 14
		Me.lblU14.Text = "-"
		Me.lblU14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblU10
		'
		Me.lblU10.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblU10.BackColor = System.Drawing.Color.Coral
		Me.lblU10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblU10.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblU10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblU10.Location = New System.Drawing.Point(8, 36)
		Me.lblU10.Name = "lblU10"
		Me.lblU10.Size = New System.Drawing.Size(56, 20)
		Me.lblU10.TabIndex = 13
		Me.lblU10.Text = "1. Bölge"
		Me.lblU10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label8
		'
		Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label8.BackColor = System.Drawing.Color.Gold
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label8.Location = New System.Drawing.Point(64, 16)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(50, 20)
		Me.Label8.TabIndex = 12
		Me.Label8.Text = "U"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label7.BackColor = System.Drawing.Color.Gold
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label7.Location = New System.Drawing.Point(112, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(50, 20)
		Me.Label7.TabIndex = 11
		Me.Label7.Text = " U"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label6.BackColor = System.Drawing.Color.Gold
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label6.Location = New System.Drawing.Point(160, 16)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(50, 20)
		Me.Label6.TabIndex = 10
		Me.Label6.Text = " U"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Label5.BackColor = System.Drawing.Color.Gold
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label5.Location = New System.Drawing.Point(208, 16)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(56, 20)
		Me.Label5.TabIndex = 9
		Me.Label5.Text = " U"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblBolge
		'
		Me.lblBolge.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblBolge.BackColor = System.Drawing.Color.Gold
		Me.lblBolge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblBolge.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblBolge.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblBolge.Location = New System.Drawing.Point(8, 16)
		Me.lblBolge.Name = "lblBolge"
		Me.lblBolge.Size = New System.Drawing.Size(56, 20)
		Me.lblBolge.TabIndex = 6
		Me.lblBolge.Text = "BÖLGE"
		Me.lblBolge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel1
		'
		Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Panel1.BackColor = System.Drawing.SystemColors.Desktop
		Me.Panel1.Location = New System.Drawing.Point(8, 120)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(256, 3)
		Me.Panel1.TabIndex = 5
		'
		'lblUDegeri
		'
		Me.lblUDegeri.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblUDegeri.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblUDegeri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblUDegeri.Location = New System.Drawing.Point(132, 130)
		Me.lblUDegeri.Name = "lblUDegeri"
		Me.lblUDegeri.Size = New System.Drawing.Size(64, 16)
		Me.lblUDegeri.TabIndex = 4
		Me.lblUDegeri.Text = "U Değeri  :"
		Me.lblUDegeri.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblAlan
		'
		Me.lblAlan.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.lblAlan.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.lblAlan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblAlan.Location = New System.Drawing.Point(9, 130)
		Me.lblAlan.Name = "lblAlan"
		Me.lblAlan.Size = New System.Drawing.Size(47, 16)
		Me.lblAlan.TabIndex = 3
		Me.lblAlan.Text = "Alan :"
		Me.lblAlan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnHesapla
		'
		Me.btnHesapla.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnHesapla.BackColor = System.Drawing.Color.WhiteSmoke
		Me.btnHesapla.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnHesapla.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.btnHesapla.Location = New System.Drawing.Point(192, 158)
		Me.btnHesapla.Name = "btnHesapla"
		Me.btnHesapla.Size = New System.Drawing.Size(72, 21)
		Me.btnHesapla.TabIndex = 2
		Me.btnHesapla.Text = "&Hesapla"
		'
		'txtUDegeri
		'
		Me.txtUDegeri.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.txtUDegeri.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtUDegeri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtUDegeri.Location = New System.Drawing.Point(200, 128)
		Me.txtUDegeri.Name = "txtUDegeri"
		Me.txtUDegeri.ReadOnly = True
		Me.txtUDegeri.Size = New System.Drawing.Size(64, 21)
		Me.txtUDegeri.TabIndex = 1
		Me.txtUDegeri.Text = ""
		'
		'grpMalzeme
		'
		Me.grpMalzeme.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.grpMalzeme.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.grpMalzeme.BackgroundImage = CType(resources.GetObject("grpMalzeme.BackgroundImage"), System.Drawing.Image)
		Me.grpMalzeme.Controls.Add(Me.lblMalzeme)
		Me.grpMalzeme.Controls.Add(Me.lwMalzemeler)
		Me.grpMalzeme.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.grpMalzeme.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.grpMalzeme.Location = New System.Drawing.Point(8, 196)
		Me.grpMalzeme.Name = "grpMalzeme"
		Me.grpMalzeme.Size = New System.Drawing.Size(718, 170)
		Me.grpMalzeme.TabIndex = 2
		Me.grpMalzeme.TabStop = False
		Me.grpMalzeme.Text = "Malzemeler"
		'
		'lblMalzeme
		'
		Me.lblMalzeme.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblMalzeme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMalzeme.Font = New System.Drawing.Font("Verdana", 8.0!)
		Me.lblMalzeme.ForeColor = System.Drawing.Color.Red
		Me.lblMalzeme.Location = New System.Drawing.Point(8, 137)
		Me.lblMalzeme.Name = "lblMalzeme"
		Me.lblMalzeme.Size = New System.Drawing.Size(700, 31)
		Me.lblMalzeme.TabIndex = 1
		'
		'lwMalzemeler
		'
		Me.lwMalzemeler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.lwMalzemeler.BackColor = System.Drawing.Color.FloralWhite
		Me.lwMalzemeler.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lwMalzemeler.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColMalzemeCinsi, Me.ColHacim, Me.ColIletkenlik, Me.ColDifuzyon})
		Me.lwMalzemeler.ContextMenu = Me.CnxDipNot
		Me.lwMalzemeler.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lwMalzemeler.FullRowSelect = True
		Me.lwMalzemeler.GridLines = True
		Me.lwMalzemeler.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
		Me.lwMalzemeler.Location = New System.Drawing.Point(8, 14)
		Me.lwMalzemeler.Name = "lwMalzemeler"
		Me.lwMalzemeler.Size = New System.Drawing.Size(700, 122)
		Me.lwMalzemeler.TabIndex = 0
		Me.lwMalzemeler.View = System.Windows.Forms.View.Details
		'
		'ColMalzemeCinsi
		'
		Me.ColMalzemeCinsi.Text = "Malzeme veya Bileşenin Çeşidi"
		Me.ColMalzemeCinsi.Width = 278
		'
		'ColHacim
		'
		Me.ColHacim.Text = "Birim Hacim Kütlesi 1,2)"
		Me.ColHacim.Width = 155
		'
		'ColIletkenlik
		'
		Me.ColIletkenlik.Text = "Isıl İletkenlik Hesap Değeri (W/mK)  3)"
		Me.ColIletkenlik.Width = 159
		'
		'ColDifuzyon
		'
		Me.ColDifuzyon.Text = "Su Buharı Difüzyon Direnç Faktörü 4)"
		Me.ColDifuzyon.Width = 127
		'
		'CnxDipNot
		'
		Me.CnxDipNot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnDipNot})
		'
		'mnDipNot
		'
		Me.mnDipNot.Index = 0
		Me.mnDipNot.Text = "Dip Notlar"
		'
		'grpDuvar
		'
		Me.grpDuvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grpDuvar.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.grpDuvar.BackgroundImage = CType(resources.GetObject("grpDuvar.BackgroundImage"), System.Drawing.Image)
		Me.grpDuvar.Controls.Add(Me.imgDuvar)
		Me.grpDuvar.Controls.Add(Me.Panel3)
		Me.grpDuvar.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.grpDuvar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.grpDuvar.Location = New System.Drawing.Point(288, 372)
		Me.grpDuvar.Name = "grpDuvar"
		Me.grpDuvar.Size = New System.Drawing.Size(256, 184)
		Me.grpDuvar.TabIndex = 3
		Me.grpDuvar.TabStop = False
		Me.grpDuvar.Text = "Duvar (Dış Havaya Açık)"
		'
		'imgDuvar
		'
		Me.imgDuvar.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.imgDuvar.BackColor = System.Drawing.SystemColors.HighlightText
		Me.imgDuvar.Location = New System.Drawing.Point(43, 22)
		Me.imgDuvar.Name = "imgDuvar"
		Me.imgDuvar.Size = New System.Drawing.Size(168, 152)
		Me.imgDuvar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgDuvar.TabIndex = 0
		Me.imgDuvar.TabStop = False
		'
		'Panel3
		'
		Me.Panel3.BackColor = System.Drawing.Color.White
		Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel3.Location = New System.Drawing.Point(3, 17)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(250, 164)
		Me.Panel3.TabIndex = 1
		'
		'img1
		'
		Me.img1.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img1.BackColor = System.Drawing.SystemColors.Control
		Me.img1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img1.Location = New System.Drawing.Point(5, 0)
		Me.img1.Name = "img1"
		Me.img1.Size = New System.Drawing.Size(15, 160)
		Me.img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img1.TabIndex = 0
		Me.img1.TabStop = False
		Me.img1.Visible = False
		'
		'grpKesit
		'
		Me.grpKesit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.grpKesit.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
		Me.grpKesit.BackgroundImage = CType(resources.GetObject("grpKesit.BackgroundImage"), System.Drawing.Image)
		Me.grpKesit.Controls.Add(Me.pnlDikey)
		Me.grpKesit.Controls.Add(Me.pnlYatay)
		Me.grpKesit.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.grpKesit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.grpKesit.Location = New System.Drawing.Point(544, 372)
		Me.grpKesit.Name = "grpKesit"
		Me.grpKesit.Size = New System.Drawing.Size(184, 184)
		Me.grpKesit.TabIndex = 4
		Me.grpKesit.TabStop = False
		Me.grpKesit.Text = "Kesit Görüntüsü"
		'
		'pnlDikey
		'
		Me.pnlDikey.AutoScroll = True
		Me.pnlDikey.Controls.Add(Me.img11)
		Me.pnlDikey.Controls.Add(Me.img10)
		Me.pnlDikey.Controls.Add(Me.img9)
		Me.pnlDikey.Controls.Add(Me.img8)
		Me.pnlDikey.Controls.Add(Me.img7)
		Me.pnlDikey.Controls.Add(Me.img6)
		Me.pnlDikey.Controls.Add(Me.img5)
		Me.pnlDikey.Controls.Add(Me.img4)
		Me.pnlDikey.Controls.Add(Me.img3)
		Me.pnlDikey.Controls.Add(Me.img2)
		Me.pnlDikey.Controls.Add(Me.img1)
		Me.pnlDikey.Location = New System.Drawing.Point(7, 16)
		Me.pnlDikey.Name = "pnlDikey"
		Me.pnlDikey.Size = New System.Drawing.Size(170, 160)
		Me.pnlDikey.TabIndex = 0
		Me.pnlDikey.Visible = False
		'
		'img11
		'
		Me.img11.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img11.BackColor = System.Drawing.SystemColors.Control
		Me.img11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img11.Location = New System.Drawing.Point(155, 0)
		Me.img11.Name = "img11"
		Me.img11.Size = New System.Drawing.Size(15, 160)
		Me.img11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img11.TabIndex = 10
		Me.img11.TabStop = False
		Me.img11.Visible = False
		'
		'img10
		'
		Me.img10.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img10.BackColor = System.Drawing.SystemColors.Control
		Me.img10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img10.Location = New System.Drawing.Point(140, 0)
		Me.img10.Name = "img10"
		Me.img10.Size = New System.Drawing.Size(15, 160)
		Me.img10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img10.TabIndex = 9
		Me.img10.TabStop = False
		Me.img10.Visible = False
		'
		'img9
		'
		Me.img9.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img9.BackColor = System.Drawing.SystemColors.Control
		Me.img9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img9.Location = New System.Drawing.Point(125, 0)
		Me.img9.Name = "img9"
		Me.img9.Size = New System.Drawing.Size(15, 160)
		Me.img9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img9.TabIndex = 8
		Me.img9.TabStop = False
		Me.img9.Visible = False
		'
		'img8
		'
		Me.img8.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img8.BackColor = System.Drawing.SystemColors.Control
		Me.img8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img8.Location = New System.Drawing.Point(110, 0)
		Me.img8.Name = "img8"
		Me.img8.Size = New System.Drawing.Size(15, 160)
		Me.img8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img8.TabIndex = 7
		Me.img8.TabStop = False
		Me.img8.Visible = False
		'
		'img7
		'
		Me.img7.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img7.BackColor = System.Drawing.SystemColors.Control
		Me.img7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img7.Location = New System.Drawing.Point(95, 0)
		Me.img7.Name = "img7"
		Me.img7.Size = New System.Drawing.Size(15, 160)
		Me.img7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img7.TabIndex = 6
		Me.img7.TabStop = False
		Me.img7.Visible = False
		'
		'img6
		'
		Me.img6.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img6.BackColor = System.Drawing.SystemColors.Control
		Me.img6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img6.Location = New System.Drawing.Point(80, 0)
		Me.img6.Name = "img6"
		Me.img6.Size = New System.Drawing.Size(15, 160)
		Me.img6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img6.TabIndex = 5
		Me.img6.TabStop = False
		Me.img6.Visible = False
		'
		'img5
		'
		Me.img5.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img5.BackColor = System.Drawing.SystemColors.Control
		Me.img5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img5.Location = New System.Drawing.Point(65, 0)
		Me.img5.Name = "img5"
		Me.img5.Size = New System.Drawing.Size(15, 160)
		Me.img5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img5.TabIndex = 4
		Me.img5.TabStop = False
		Me.img5.Visible = False
		'
		'img4
		'
		Me.img4.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img4.BackColor = System.Drawing.SystemColors.Control
		Me.img4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img4.Location = New System.Drawing.Point(50, 0)
		Me.img4.Name = "img4"
		Me.img4.Size = New System.Drawing.Size(15, 160)
		Me.img4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img4.TabIndex = 3
		Me.img4.TabStop = False
		Me.img4.Visible = False
		'
		'img3
		'
		Me.img3.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img3.BackColor = System.Drawing.SystemColors.Control
		Me.img3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img3.Location = New System.Drawing.Point(35, 0)
		Me.img3.Name = "img3"
		Me.img3.Size = New System.Drawing.Size(15, 160)
		Me.img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img3.TabIndex = 2
		Me.img3.TabStop = False
		Me.img3.Visible = False
		'
		'img2
		'
		Me.img2.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.img2.BackColor = System.Drawing.SystemColors.Control
		Me.img2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.img2.Location = New System.Drawing.Point(20, 0)
		Me.img2.Name = "img2"
		Me.img2.Size = New System.Drawing.Size(15, 160)
		Me.img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.img2.TabIndex = 1
		Me.img2.TabStop = False
		Me.img2.Visible = False
		'
		'pnlYatay
		'
		Me.pnlYatay.AutoScroll = True
		Me.pnlYatay.Controls.Add(Me.imgY13)
		Me.pnlYatay.Controls.Add(Me.imgY12)
		Me.pnlYatay.Controls.Add(Me.imgY11)
		Me.pnlYatay.Controls.Add(Me.imgY10)
		Me.pnlYatay.Controls.Add(Me.imgY9)
		Me.pnlYatay.Controls.Add(Me.imgY8)
		Me.pnlYatay.Controls.Add(Me.imgY7)
		Me.pnlYatay.Controls.Add(Me.imgY2)
		Me.pnlYatay.Controls.Add(Me.imgY3)
		Me.pnlYatay.Controls.Add(Me.imgY4)
		Me.pnlYatay.Controls.Add(Me.imgY5)
		Me.pnlYatay.Controls.Add(Me.imgY6)
		Me.pnlYatay.Controls.Add(Me.imgY1)
		Me.pnlYatay.Location = New System.Drawing.Point(8, 16)
		Me.pnlYatay.Name = "pnlYatay"
		Me.pnlYatay.Size = New System.Drawing.Size(170, 160)
		Me.pnlYatay.TabIndex = 11
		Me.pnlYatay.Visible = False
		'
		'imgY13
		'
		Me.imgY13.BackColor = System.Drawing.SystemColors.Control
		Me.imgY13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY13.Location = New System.Drawing.Point(4, 0)
		Me.imgY13.Name = "imgY13"
		Me.imgY13.Size = New System.Drawing.Size(160, 12)
		Me.imgY13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY13.TabIndex = 13
		Me.imgY13.TabStop = False
		Me.imgY13.Visible = False
		'
		'imgY12
		'
		Me.imgY12.BackColor = System.Drawing.SystemColors.Control
		Me.imgY12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY12.Location = New System.Drawing.Point(4, 12)
		Me.imgY12.Name = "imgY12"
		Me.imgY12.Size = New System.Drawing.Size(160, 12)
		Me.imgY12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY12.TabIndex = 12
		Me.imgY12.TabStop = False
		Me.imgY12.Visible = False
		'
		'imgY11
		'
		Me.imgY11.BackColor = System.Drawing.SystemColors.Control
		Me.imgY11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY11.Location = New System.Drawing.Point(4, 24)
		Me.imgY11.Name = "imgY11"
		Me.imgY11.Size = New System.Drawing.Size(160, 12)
		Me.imgY11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY11.TabIndex = 10
		Me.imgY11.TabStop = False
		Me.imgY11.Visible = False
		'
		'imgY10
		'
		Me.imgY10.BackColor = System.Drawing.SystemColors.Control
		Me.imgY10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY10.Location = New System.Drawing.Point(4, 36)
		Me.imgY10.Name = "imgY10"
		Me.imgY10.Size = New System.Drawing.Size(160, 12)
		Me.imgY10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY10.TabIndex = 9
		Me.imgY10.TabStop = False
		Me.imgY10.Visible = False
		'
		'imgY9
		'
		Me.imgY9.BackColor = System.Drawing.SystemColors.Control
		Me.imgY9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY9.Location = New System.Drawing.Point(4, 48)
		Me.imgY9.Name = "imgY9"
		Me.imgY9.Size = New System.Drawing.Size(160, 12)
		Me.imgY9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY9.TabIndex = 8
		Me.imgY9.TabStop = False
		Me.imgY9.Visible = False
		'
		'imgY8
		'
		Me.imgY8.BackColor = System.Drawing.SystemColors.Control
		Me.imgY8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY8.Location = New System.Drawing.Point(4, 60)
		Me.imgY8.Name = "imgY8"
		Me.imgY8.Size = New System.Drawing.Size(160, 12)
		Me.imgY8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY8.TabIndex = 7
		Me.imgY8.TabStop = False
		Me.imgY8.Visible = False
		'
		'imgY7
		'
		Me.imgY7.BackColor = System.Drawing.SystemColors.Control
		Me.imgY7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY7.Location = New System.Drawing.Point(4, 72)
		Me.imgY7.Name = "imgY7"
		Me.imgY7.Size = New System.Drawing.Size(160, 12)
		Me.imgY7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY7.TabIndex = 6
		Me.imgY7.TabStop = False
		Me.imgY7.Visible = False
		'
		'imgY2
		'
		Me.imgY2.BackColor = System.Drawing.SystemColors.Control
		Me.imgY2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY2.Location = New System.Drawing.Point(4, 132)
		Me.imgY2.Name = "imgY2"
		Me.imgY2.Size = New System.Drawing.Size(160, 12)
		Me.imgY2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY2.TabIndex = 5
		Me.imgY2.TabStop = False
		Me.imgY2.Visible = False
		'
		'imgY3
		'
		Me.imgY3.BackColor = System.Drawing.SystemColors.Control
		Me.imgY3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY3.Location = New System.Drawing.Point(4, 120)
		Me.imgY3.Name = "imgY3"
		Me.imgY3.Size = New System.Drawing.Size(160, 12)
		Me.imgY3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY3.TabIndex = 4
		Me.imgY3.TabStop = False
		Me.imgY3.Visible = False
		'
		'imgY4
		'
		Me.imgY4.BackColor = System.Drawing.SystemColors.Control
		Me.imgY4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY4.Location = New System.Drawing.Point(4, 108)
		Me.imgY4.Name = "imgY4"
		Me.imgY4.Size = New System.Drawing.Size(160, 12)
		Me.imgY4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY4.TabIndex = 3
		Me.imgY4.TabStop = False
		Me.imgY4.Visible = False
		'
		'imgY5
		'
		Me.imgY5.BackColor = System.Drawing.SystemColors.Control
		Me.imgY5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY5.Location = New System.Drawing.Point(4, 96)
		Me.imgY5.Name = "imgY5"
		Me.imgY5.Size = New System.Drawing.Size(160, 12)
		Me.imgY5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY5.TabIndex = 2
		Me.imgY5.TabStop = False
		Me.imgY5.Visible = False
		'
		'imgY6
		'
		Me.imgY6.BackColor = System.Drawing.SystemColors.Control
		Me.imgY6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY6.Location = New System.Drawing.Point(4, 84)
		Me.imgY6.Name = "imgY6"
		Me.imgY6.Size = New System.Drawing.Size(160, 12)
		Me.imgY6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY6.TabIndex = 1
		Me.imgY6.TabStop = False
		Me.imgY6.Visible = False
		'
		'imgY1
		'
		Me.imgY1.BackColor = System.Drawing.SystemColors.Control
		Me.imgY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.imgY1.Location = New System.Drawing.Point(4, 144)
		Me.imgY1.Name = "imgY1"
		Me.imgY1.Size = New System.Drawing.Size(160, 12)
		Me.imgY1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgY1.TabIndex = 0
		Me.imgY1.TabStop = False
		Me.imgY1.Visible = False
		'
		'imgList
		'
		Me.imgList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
		Me.imgList.ImageSize = New System.Drawing.Size(168, 152)
		Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.imgList.TransparentColor = System.Drawing.Color.Transparent
		'
		'ImgKesitYatay
		'
		Me.ImgKesitYatay.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
		Me.ImgKesitYatay.ImageSize = New System.Drawing.Size(168, 15)
		Me.ImgKesitYatay.ImageStream = CType(resources.GetObject("ImgKesitYatay.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImgKesitYatay.TransparentColor = System.Drawing.Color.Transparent
		'
		'ImgKesitDikey
		'
		Me.ImgKesitDikey.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
		Me.ImgKesitDikey.ImageSize = New System.Drawing.Size(15, 152)
		Me.ImgKesitDikey.ImageStream = CType(resources.GetObject("ImgKesitDikey.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImgKesitDikey.TransparentColor = System.Drawing.Color.Transparent
		'
		'Malzeme
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(736, 560)
		Me.ControlBox = False
		Me.Controls.Add(Me.grpKesit)
		Me.Controls.Add(Me.grpDuvar)
		Me.Controls.Add(Me.grpMalzeme)
		Me.Controls.Add(Me.grpBolgeUDegerleri)
		Me.Controls.Add(Me.grpHesapMalzemeleri)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "Malzeme"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "."
		Me.TransparencyKey = System.Drawing.SystemColors.Info
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.grpHesapMalzemeleri.ResumeLayout(False)
		Me.Panel4.ResumeLayout(False)
		CType(Me.dgYapiGirdileri, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel2.ResumeLayout(False)
		Me.grpBolgeUDegerleri.ResumeLayout(False)
		Me.grpMalzeme.ResumeLayout(False)
		Me.grpDuvar.ResumeLayout(False)
		Me.grpKesit.ResumeLayout(False)
		Me.pnlDikey.ResumeLayout(False)
		Me.pnlYatay.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
