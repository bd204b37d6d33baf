Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class GunesEnerjisi
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtToplam = New System.Windows.Forms.TextBox()
        Me.lblToplam = New System.Windows.Forms.Label()
        Me.toolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbCtrlGunes = New System.Windows.Forms.TabControl()
        Me.tbCtrl1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.cmbPencereList = New System.Windows.Forms.ComboBox()
        Me.btnDegerleriAta = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.grpRAnaMenu = New System.Windows.Forms.GroupBox()
        Me.grpYatay1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRYatay = New System.Windows.Forms.CheckBox()
        Me.txtRYatay = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.rdbYatayRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbYatayRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbYatayRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpGuneyDogu1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRGuneyDogu = New System.Windows.Forms.CheckBox()
        Me.txtRGuneyDogu = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.rdbGuneyDoguRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyDoguRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyDoguRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpGuneyBati1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRGuneyBati = New System.Windows.Forms.CheckBox()
        Me.txtRGuneyBati = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.rdbGuneyBatiRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyBatiRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyBatiRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpKuzeyDogu1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRKuzeyDogu = New System.Windows.Forms.CheckBox()
        Me.txtRKuzeyDogu = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.rdbKuzeyDoguRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyDoguRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyDoguRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpKuzeyBati1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRKuzeyBati = New System.Windows.Forms.CheckBox()
        Me.txtRKuzeyBati = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.rdbKuzeyBatiRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyBatiRAy060 = New System.Windows.Forms.RadioButton()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.rdbKuzeyBatiRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpKuzey1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRKuzey = New System.Windows.Forms.CheckBox()
        Me.txtRKuzey = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rdbKuzeyRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyRAy060 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rdbKuzeyRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpBati1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRBati = New System.Windows.Forms.CheckBox()
        Me.txtRBati = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rdbBatiRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbBatiRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbBatiRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpGuney1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRGuney = New System.Windows.Forms.CheckBox()
        Me.txtRGuney = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rdbGuneyRAy080 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpDogu1 = New System.Windows.Forms.GroupBox()
        Me.chkBoxRDogu = New System.Windows.Forms.CheckBox()
        Me.txtRDogu = New System.Windows.Forms.TextBox()
        Me.rdbDoguRAy080 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdbDoguRAy060 = New System.Windows.Forms.RadioButton()
        Me.rdbDoguRAy050 = New System.Windows.Forms.RadioButton()
        Me.grpBox03 = New System.Windows.Forms.GroupBox()
        Me.grpKuzeyBati3 = New System.Windows.Forms.GroupBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.txtKuzeyBatiAp = New System.Windows.Forms.TextBox()
        Me.grpKuzeyDogu3 = New System.Windows.Forms.GroupBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.txtKuzeyDoguAp = New System.Windows.Forms.TextBox()
        Me.grpGuneyBati3 = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.txtGuneyBatiAp = New System.Windows.Forms.TextBox()
        Me.grpGuneyDogu3 = New System.Windows.Forms.GroupBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.txtGuneyDoguAp = New System.Windows.Forms.TextBox()
        Me.grpDogu3 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtDoguAp = New System.Windows.Forms.TextBox()
        Me.grpBati3 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtBatiAp = New System.Windows.Forms.TextBox()
        Me.grpGuney3 = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtGuneyAp = New System.Windows.Forms.TextBox()
        Me.grpKuzey3 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtKuzeyAp = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lblEnterA = New System.Windows.Forms.Label()
        Me.lblToplamA = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.grpyatay3 = New System.Windows.Forms.GroupBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.txtYatayAp = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grpGAnaMenu = New System.Windows.Forms.GroupBox()
        Me.grpYatay2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGYatay = New System.Windows.Forms.CheckBox()
        Me.txtGYatay = New System.Windows.Forms.TextBox()
        Me.rdbYatayG050 = New System.Windows.Forms.RadioButton()
        Me.rdbYatayG075 = New System.Windows.Forms.RadioButton()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.rdbYatayG085 = New System.Windows.Forms.RadioButton()
        Me.grpKuzeyDogu2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGKuzeyDogu = New System.Windows.Forms.CheckBox()
        Me.txtGKuzeyDogu = New System.Windows.Forms.TextBox()
        Me.rdbKuzeyDoguG050 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyDoguG075 = New System.Windows.Forms.RadioButton()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.rdbKuzeyDoguG085 = New System.Windows.Forms.RadioButton()
        Me.grpGuneyBati2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGGuneyBati = New System.Windows.Forms.CheckBox()
        Me.txtGGuneyBati = New System.Windows.Forms.TextBox()
        Me.rdbGuneyBatiG050 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyBatiG075 = New System.Windows.Forms.RadioButton()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.rdbGuneyBatiG085 = New System.Windows.Forms.RadioButton()
        Me.grpKuzeyBati2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGKuzeyBati = New System.Windows.Forms.CheckBox()
        Me.txtGKuzeyBati = New System.Windows.Forms.TextBox()
        Me.rdbKuzeyBatiG050 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyBatiG075 = New System.Windows.Forms.RadioButton()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.rdbKuzeyBatiG085 = New System.Windows.Forms.RadioButton()
        Me.grpGuneyDogu2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGGuneyDogu = New System.Windows.Forms.CheckBox()
        Me.txtGGuneyDogu = New System.Windows.Forms.TextBox()
        Me.rdbGuneyDoguG050 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyDoguG075 = New System.Windows.Forms.RadioButton()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.rdbGuneyDoguG085 = New System.Windows.Forms.RadioButton()
        Me.grpBati2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGBati = New System.Windows.Forms.CheckBox()
        Me.txtGBati = New System.Windows.Forms.TextBox()
        Me.rdbBatiG050 = New System.Windows.Forms.RadioButton()
        Me.rdbBatiG075 = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.rdbBatiG085 = New System.Windows.Forms.RadioButton()
        Me.grpGuney2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGGuney = New System.Windows.Forms.CheckBox()
        Me.txtGGuney = New System.Windows.Forms.TextBox()
        Me.rdbGuneyG050 = New System.Windows.Forms.RadioButton()
        Me.rdbGuneyG075 = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rdbGuneyG085 = New System.Windows.Forms.RadioButton()
        Me.grpDogu2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGDogu = New System.Windows.Forms.CheckBox()
        Me.txtGDogu = New System.Windows.Forms.TextBox()
        Me.rdbDoguG050 = New System.Windows.Forms.RadioButton()
        Me.rdbDoguG075 = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.rdbDoguG085 = New System.Windows.Forms.RadioButton()
        Me.grpKuzey2 = New System.Windows.Forms.GroupBox()
        Me.chkBoxGkuzey = New System.Windows.Forms.CheckBox()
        Me.txtGKuzey = New System.Windows.Forms.TextBox()
        Me.rdbKuzeyG050 = New System.Windows.Forms.RadioButton()
        Me.rdbKuzeyG075 = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.rdbKuzeyG085 = New System.Windows.Forms.RadioButton()
        Me.tbCtrlGunes.SuspendLayout()
        Me.tbCtrl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpRAnaMenu.SuspendLayout()
        Me.grpYatay1.SuspendLayout()
        Me.grpGuneyDogu1.SuspendLayout()
        Me.grpGuneyBati1.SuspendLayout()
        Me.grpKuzeyDogu1.SuspendLayout()
        Me.grpKuzeyBati1.SuspendLayout()
        Me.grpKuzey1.SuspendLayout()
        Me.grpBati1.SuspendLayout()
        Me.grpGuney1.SuspendLayout()
        Me.grpDogu1.SuspendLayout()
        Me.grpBox03.SuspendLayout()
        Me.grpKuzeyBati3.SuspendLayout()
        Me.grpKuzeyDogu3.SuspendLayout()
        Me.grpGuneyBati3.SuspendLayout()
        Me.grpGuneyDogu3.SuspendLayout()
        Me.grpDogu3.SuspendLayout()
        Me.grpBati3.SuspendLayout()
        Me.grpGuney3.SuspendLayout()
        Me.grpKuzey3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpyatay3.SuspendLayout()
        Me.grpGAnaMenu.SuspendLayout()
        Me.grpYatay2.SuspendLayout()
        Me.grpKuzeyDogu2.SuspendLayout()
        Me.grpGuneyBati2.SuspendLayout()
        Me.grpKuzeyBati2.SuspendLayout()
        Me.grpGuneyDogu2.SuspendLayout()
        Me.grpBati2.SuspendLayout()
        Me.grpGuney2.SuspendLayout()
        Me.grpDogu2.SuspendLayout()
        Me.grpKuzey2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtToplam
        '
        Me.txtToplam.BackColor = System.Drawing.SystemColors.Info
        Me.txtToplam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtToplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtToplam.ForeColor = System.Drawing.Color.Red
        Me.txtToplam.Location = New System.Drawing.Point(272, 122)
        Me.txtToplam.Name = "txtToplam"
        Me.txtToplam.ReadOnly = True
        Me.txtToplam.Size = New System.Drawing.Size(56, 20)
        Me.txtToplam.TabIndex = 43
        Me.txtToplam.Text = "0"
        '
        'lblToplam
        '
        Me.lblToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblToplam.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblToplam.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblToplam.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblToplam.Location = New System.Drawing.Point(200, 124)
        Me.lblToplam.Name = "lblToplam"
        Me.lblToplam.Size = New System.Drawing.Size(72, 16)
        Me.lblToplam.TabIndex = 47
        Me.lblToplam.Text = "Toplam   :"
        '
        'toolTip
        '
        Me.toolTip.AutomaticDelay = 750
        '
        'tbCtrlGunes
        '
        Me.tbCtrlGunes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCtrlGunes.Controls.Add(Me.tbCtrl1)
        Me.tbCtrlGunes.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tbCtrlGunes.Location = New System.Drawing.Point(0, 0)
        Me.tbCtrlGunes.Name = "tbCtrlGunes"
        Me.tbCtrlGunes.SelectedIndex = 0
        Me.tbCtrlGunes.Size = New System.Drawing.Size(708, 584)
        Me.tbCtrlGunes.TabIndex = 56
        '
        'tbCtrl1
        '
        Me.tbCtrl1.AccessibleName = "gunesEnerji"
        Me.tbCtrl1.AllowDrop = True
        Me.tbCtrl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbCtrl1.Controls.Add(Me.GroupBox2)
        Me.tbCtrl1.Controls.Add(Me.grpRAnaMenu)
        Me.tbCtrl1.Controls.Add(Me.grpBox03)
        Me.tbCtrl1.Controls.Add(Me.grpGAnaMenu)
        Me.tbCtrl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.tbCtrl1.ForeColor = System.Drawing.Color.Black
        Me.tbCtrl1.Location = New System.Drawing.Point(4, 22)
        Me.tbCtrl1.Name = "tbCtrl1"
        Me.tbCtrl1.Size = New System.Drawing.Size(700, 558)
        Me.tbCtrl1.TabIndex = 0
        Me.tbCtrl1.Text = "Güneş Enerjisi Kazancı"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnHelp)
        Me.GroupBox2.Controls.Add(Me.cmbPencereList)
        Me.GroupBox2.Controls.Add(Me.btnDegerleriAta)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(690, 40)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        '
        'btnHelp
        '
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnHelp.Location = New System.Drawing.Point(608, 11)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Text = "Yardım"
        '
        'cmbPencereList
        '
        Me.cmbPencereList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPencereList.Location = New System.Drawing.Point(144, 12)
        Me.cmbPencereList.Name = "cmbPencereList"
        Me.cmbPencereList.Size = New System.Drawing.Size(184, 21)
        Me.cmbPencereList.TabIndex = 3
        '
        'btnDegerleriAta
        '
        Me.btnDegerleriAta.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDegerleriAta.Location = New System.Drawing.Point(336, 11)
        Me.btnDegerleriAta.Name = "btnDegerleriAta"
        Me.btnDegerleriAta.Size = New System.Drawing.Size(264, 24)
        Me.btnDegerleriAta.TabIndex = 2
        Me.btnDegerleriAta.Text = "Seçili Pencereye Değerleri Ata"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(8, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 21)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Pencere Adı          :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpRAnaMenu
        '
        Me.grpRAnaMenu.Controls.Add(Me.grpYatay1)
        Me.grpRAnaMenu.Controls.Add(Me.grpGuneyDogu1)
        Me.grpRAnaMenu.Controls.Add(Me.grpGuneyBati1)
        Me.grpRAnaMenu.Controls.Add(Me.grpKuzeyDogu1)
        Me.grpRAnaMenu.Controls.Add(Me.grpKuzeyBati1)
        Me.grpRAnaMenu.Controls.Add(Me.grpKuzey1)
        Me.grpRAnaMenu.Controls.Add(Me.grpBati1)
        Me.grpRAnaMenu.Controls.Add(Me.grpGuney1)
        Me.grpRAnaMenu.Controls.Add(Me.grpDogu1)
        Me.grpRAnaMenu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpRAnaMenu.Location = New System.Drawing.Point(4, 224)
        Me.grpRAnaMenu.Name = "grpRAnaMenu"
        Me.grpRAnaMenu.Size = New System.Drawing.Size(328, 332)
        Me.grpRAnaMenu.TabIndex = 60
        Me.grpRAnaMenu.TabStop = False
        '
        'grpYatay1
        '
        Me.grpYatay1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpYatay1.Controls.Add(Me.chkBoxRYatay)
        Me.grpYatay1.Controls.Add(Me.txtRYatay)
        Me.grpYatay1.Controls.Add(Me.Label165)
        Me.grpYatay1.Controls.Add(Me.Label166)
        Me.grpYatay1.Controls.Add(Me.rdbYatayRAy080)
        Me.grpYatay1.Controls.Add(Me.rdbYatayRAy060)
        Me.grpYatay1.Controls.Add(Me.rdbYatayRAy050)
        Me.grpYatay1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpYatay1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpYatay1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpYatay1.Location = New System.Drawing.Point(9, 292)
        Me.grpYatay1.Name = "grpYatay1"
        Me.grpYatay1.Size = New System.Drawing.Size(310, 35)
        Me.grpYatay1.TabIndex = 8
        Me.grpYatay1.TabStop = False
        Me.grpYatay1.Text = "Yatay"
        '
        'chkBoxRYatay
        '
        Me.chkBoxRYatay.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRYatay.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRYatay.Name = "chkBoxRYatay"
        Me.chkBoxRYatay.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRYatay.TabIndex = 22
        Me.chkBoxRYatay.Text = "Seç"
        '
        'txtRYatay
        '
        Me.txtRYatay.BackColor = System.Drawing.SystemColors.Info
        Me.txtRYatay.Location = New System.Drawing.Point(255, 9)
        Me.txtRYatay.Name = "txtRYatay"
        Me.txtRYatay.ReadOnly = True
        Me.txtRYatay.Size = New System.Drawing.Size(50, 21)
        Me.txtRYatay.TabIndex = 21
        Me.txtRYatay.Text = ""
        '
        'Label165
        '
        Me.Label165.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label165.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(17, 19)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(30, 14)
        Me.Label165.TabIndex = 20
        Me.Label165.Text = "i, ay"
        '
        'Label166
        '
        Me.Label166.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label166.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(9, 12)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(8, 16)
        Me.Label166.TabIndex = 17
        Me.Label166.Text = "r"
        '
        'rdbYatayRAy080
        '
        Me.rdbYatayRAy080.Checked = True
        Me.rdbYatayRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbYatayRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbYatayRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbYatayRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbYatayRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbYatayRAy080.Name = "rdbYatayRAy080"
        Me.rdbYatayRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbYatayRAy080.TabIndex = 13
        Me.rdbYatayRAy080.TabStop = True
        Me.rdbYatayRAy080.Text = "0,80"
        '
        'rdbYatayRAy060
        '
        Me.rdbYatayRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbYatayRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbYatayRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbYatayRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbYatayRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbYatayRAy060.Name = "rdbYatayRAy060"
        Me.rdbYatayRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbYatayRAy060.TabIndex = 14
        Me.rdbYatayRAy060.Text = "0,60"
        '
        'rdbYatayRAy050
        '
        Me.rdbYatayRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbYatayRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbYatayRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbYatayRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbYatayRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbYatayRAy050.Name = "rdbYatayRAy050"
        Me.rdbYatayRAy050.Size = New System.Drawing.Size(85, 20)
        Me.rdbYatayRAy050.TabIndex = 15
        Me.rdbYatayRAy050.Text = "0,50"
        '
        'grpGuneyDogu1
        '
        Me.grpGuneyDogu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpGuneyDogu1.Controls.Add(Me.chkBoxRGuneyDogu)
        Me.grpGuneyDogu1.Controls.Add(Me.txtRGuneyDogu)
        Me.grpGuneyDogu1.Controls.Add(Me.Label140)
        Me.grpGuneyDogu1.Controls.Add(Me.Label141)
        Me.grpGuneyDogu1.Controls.Add(Me.rdbGuneyDoguRAy080)
        Me.grpGuneyDogu1.Controls.Add(Me.rdbGuneyDoguRAy060)
        Me.grpGuneyDogu1.Controls.Add(Me.rdbGuneyDoguRAy050)
        Me.grpGuneyDogu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuneyDogu1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpGuneyDogu1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuneyDogu1.Location = New System.Drawing.Point(9, 254)
        Me.grpGuneyDogu1.Name = "grpGuneyDogu1"
        Me.grpGuneyDogu1.Size = New System.Drawing.Size(310, 35)
        Me.grpGuneyDogu1.TabIndex = 7
        Me.grpGuneyDogu1.TabStop = False
        Me.grpGuneyDogu1.Text = "Güney-Doğu"
        '
        'chkBoxRGuneyDogu
        '
        Me.chkBoxRGuneyDogu.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRGuneyDogu.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRGuneyDogu.Name = "chkBoxRGuneyDogu"
        Me.chkBoxRGuneyDogu.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRGuneyDogu.TabIndex = 22
        Me.chkBoxRGuneyDogu.Text = "Seç"
        '
        'txtRGuneyDogu
        '
        Me.txtRGuneyDogu.BackColor = System.Drawing.SystemColors.Info
        Me.txtRGuneyDogu.Location = New System.Drawing.Point(255, 9)
        Me.txtRGuneyDogu.Name = "txtRGuneyDogu"
        Me.txtRGuneyDogu.ReadOnly = True
        Me.txtRGuneyDogu.Size = New System.Drawing.Size(50, 21)
        Me.txtRGuneyDogu.TabIndex = 21
        Me.txtRGuneyDogu.Text = ""
        '
        'Label140
        '
        Me.Label140.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label140.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(17, 19)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(30, 14)
        Me.Label140.TabIndex = 20
        Me.Label140.Text = "i, ay"
        '
        'Label141
        '
        Me.Label141.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label141.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(9, 12)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(8, 16)
        Me.Label141.TabIndex = 17
        Me.Label141.Text = "r"
        '
        'rdbGuneyDoguRAy080
        '
        Me.rdbGuneyDoguRAy080.Checked = True
        Me.rdbGuneyDoguRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyDoguRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyDoguRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyDoguRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyDoguRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbGuneyDoguRAy080.Name = "rdbGuneyDoguRAy080"
        Me.rdbGuneyDoguRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbGuneyDoguRAy080.TabIndex = 13
        Me.rdbGuneyDoguRAy080.TabStop = True
        Me.rdbGuneyDoguRAy080.Text = "0,80"
        '
        'rdbGuneyDoguRAy060
        '
        Me.rdbGuneyDoguRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyDoguRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyDoguRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyDoguRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyDoguRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbGuneyDoguRAy060.Name = "rdbGuneyDoguRAy060"
        Me.rdbGuneyDoguRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbGuneyDoguRAy060.TabIndex = 14
        Me.rdbGuneyDoguRAy060.Text = "0,60"
        '
        'rdbGuneyDoguRAy050
        '
        Me.rdbGuneyDoguRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyDoguRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyDoguRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyDoguRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyDoguRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbGuneyDoguRAy050.Name = "rdbGuneyDoguRAy050"
        Me.rdbGuneyDoguRAy050.Size = New System.Drawing.Size(85, 20)
        Me.rdbGuneyDoguRAy050.TabIndex = 15
        Me.rdbGuneyDoguRAy050.Text = "0,50"
        '
        'grpGuneyBati1
        '
        Me.grpGuneyBati1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpGuneyBati1.Controls.Add(Me.chkBoxRGuneyBati)
        Me.grpGuneyBati1.Controls.Add(Me.txtRGuneyBati)
        Me.grpGuneyBati1.Controls.Add(Me.Label138)
        Me.grpGuneyBati1.Controls.Add(Me.Label139)
        Me.grpGuneyBati1.Controls.Add(Me.rdbGuneyBatiRAy080)
        Me.grpGuneyBati1.Controls.Add(Me.rdbGuneyBatiRAy060)
        Me.grpGuneyBati1.Controls.Add(Me.rdbGuneyBatiRAy050)
        Me.grpGuneyBati1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuneyBati1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpGuneyBati1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuneyBati1.Location = New System.Drawing.Point(9, 220)
        Me.grpGuneyBati1.Name = "grpGuneyBati1"
        Me.grpGuneyBati1.Size = New System.Drawing.Size(310, 35)
        Me.grpGuneyBati1.TabIndex = 6
        Me.grpGuneyBati1.TabStop = False
        Me.grpGuneyBati1.Text = "Güney-Batı"
        '
        'chkBoxRGuneyBati
        '
        Me.chkBoxRGuneyBati.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRGuneyBati.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRGuneyBati.Name = "chkBoxRGuneyBati"
        Me.chkBoxRGuneyBati.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRGuneyBati.TabIndex = 22
        Me.chkBoxRGuneyBati.Text = "Seç"
        '
        'txtRGuneyBati
        '
        Me.txtRGuneyBati.BackColor = System.Drawing.SystemColors.Info
        Me.txtRGuneyBati.Location = New System.Drawing.Point(255, 9)
        Me.txtRGuneyBati.Name = "txtRGuneyBati"
        Me.txtRGuneyBati.ReadOnly = True
        Me.txtRGuneyBati.Size = New System.Drawing.Size(50, 21)
        Me.txtRGuneyBati.TabIndex = 21
        Me.txtRGuneyBati.Text = ""
        '
        'Label138
        '
        Me.Label138.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label138.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(17, 19)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(30, 14)
        Me.Label138.TabIndex = 20
        Me.Label138.Text = "i, ay"
        '
        'Label139
        '
        Me.Label139.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label139.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(9, 12)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(8, 16)
        Me.Label139.TabIndex = 17
        Me.Label139.Text = "r"
        '
        'rdbGuneyBatiRAy080
        '
        Me.rdbGuneyBatiRAy080.Checked = True
        Me.rdbGuneyBatiRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyBatiRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyBatiRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyBatiRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyBatiRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbGuneyBatiRAy080.Name = "rdbGuneyBatiRAy080"
        Me.rdbGuneyBatiRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbGuneyBatiRAy080.TabIndex = 13
        Me.rdbGuneyBatiRAy080.TabStop = True
        Me.rdbGuneyBatiRAy080.Text = "0,80"
        '
        'rdbGuneyBatiRAy060
        '
        Me.rdbGuneyBatiRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyBatiRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyBatiRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyBatiRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyBatiRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbGuneyBatiRAy060.Name = "rdbGuneyBatiRAy060"
        Me.rdbGuneyBatiRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbGuneyBatiRAy060.TabIndex = 14
        Me.rdbGuneyBatiRAy060.Text = "0,60"
        '
        'rdbGuneyBatiRAy050
        '
        Me.rdbGuneyBatiRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyBatiRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyBatiRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyBatiRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyBatiRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbGuneyBatiRAy050.Name = "rdbGuneyBatiRAy050"
        Me.rdbGuneyBatiRAy050.Size = New System.Drawing.Size(85, 20)
        Me.rdbGuneyBatiRAy050.TabIndex = 15
        Me.rdbGuneyBatiRAy050.Text = "0,50"
        '
        'grpKuzeyDogu1
        '
        Me.grpKuzeyDogu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpKuzeyDogu1.Controls.Add(Me.chkBoxRKuzeyDogu)
        Me.grpKuzeyDogu1.Controls.Add(Me.txtRKuzeyDogu)
        Me.grpKuzeyDogu1.Controls.Add(Me.Label136)
        Me.grpKuzeyDogu1.Controls.Add(Me.Label137)
        Me.grpKuzeyDogu1.Controls.Add(Me.rdbKuzeyDoguRAy080)
        Me.grpKuzeyDogu1.Controls.Add(Me.rdbKuzeyDoguRAy060)
        Me.grpKuzeyDogu1.Controls.Add(Me.rdbKuzeyDoguRAy050)
        Me.grpKuzeyDogu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzeyDogu1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpKuzeyDogu1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzeyDogu1.Location = New System.Drawing.Point(9, 186)
        Me.grpKuzeyDogu1.Name = "grpKuzeyDogu1"
        Me.grpKuzeyDogu1.Size = New System.Drawing.Size(310, 35)
        Me.grpKuzeyDogu1.TabIndex = 5
        Me.grpKuzeyDogu1.TabStop = False
        Me.grpKuzeyDogu1.Text = "Kuzey-Doğu"
        '
        'chkBoxRKuzeyDogu
        '
        Me.chkBoxRKuzeyDogu.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRKuzeyDogu.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRKuzeyDogu.Name = "chkBoxRKuzeyDogu"
        Me.chkBoxRKuzeyDogu.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRKuzeyDogu.TabIndex = 22
        Me.chkBoxRKuzeyDogu.Text = "Seç"
        '
        'txtRKuzeyDogu
        '
        Me.txtRKuzeyDogu.BackColor = System.Drawing.SystemColors.Info
        Me.txtRKuzeyDogu.Location = New System.Drawing.Point(255, 9)
        Me.txtRKuzeyDogu.Name = "txtRKuzeyDogu"
        Me.txtRKuzeyDogu.ReadOnly = True
        Me.txtRKuzeyDogu.Size = New System.Drawing.Size(50, 21)
        Me.txtRKuzeyDogu.TabIndex = 21
        Me.txtRKuzeyDogu.Text = ""
        '
        'Label136
        '
        Me.Label136.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label136.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(17, 19)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(30, 14)
        Me.Label136.TabIndex = 20
        Me.Label136.Text = "i, ay"
        '
        'Label137
        '
        Me.Label137.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label137.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(9, 12)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(8, 16)
        Me.Label137.TabIndex = 17
        Me.Label137.Text = "r"
        '
        'rdbKuzeyDoguRAy080
        '
        Me.rdbKuzeyDoguRAy080.Checked = True
        Me.rdbKuzeyDoguRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyDoguRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyDoguRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyDoguRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyDoguRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbKuzeyDoguRAy080.Name = "rdbKuzeyDoguRAy080"
        Me.rdbKuzeyDoguRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyDoguRAy080.TabIndex = 13
        Me.rdbKuzeyDoguRAy080.TabStop = True
        Me.rdbKuzeyDoguRAy080.Text = "0,80"
        '
        'rdbKuzeyDoguRAy060
        '
        Me.rdbKuzeyDoguRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyDoguRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyDoguRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyDoguRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyDoguRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbKuzeyDoguRAy060.Name = "rdbKuzeyDoguRAy060"
        Me.rdbKuzeyDoguRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyDoguRAy060.TabIndex = 14
        Me.rdbKuzeyDoguRAy060.Text = "0,60"
        '
        'rdbKuzeyDoguRAy050
        '
        Me.rdbKuzeyDoguRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyDoguRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyDoguRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyDoguRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyDoguRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbKuzeyDoguRAy050.Name = "rdbKuzeyDoguRAy050"
        Me.rdbKuzeyDoguRAy050.Size = New System.Drawing.Size(85, 20)
        Me.rdbKuzeyDoguRAy050.TabIndex = 15
        Me.rdbKuzeyDoguRAy050.Text = "0,50"
        '
        'grpKuzeyBati1
        '
        Me.grpKuzeyBati1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpKuzeyBati1.Controls.Add(Me.chkBoxRKuzeyBati)
        Me.grpKuzeyBati1.Controls.Add(Me.txtRKuzeyBati)
        Me.grpKuzeyBati1.Controls.Add(Me.Label95)
        Me.grpKuzeyBati1.Controls.Add(Me.rdbKuzeyBatiRAy080)
        Me.grpKuzeyBati1.Controls.Add(Me.rdbKuzeyBatiRAy060)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
#End Region
End Class
