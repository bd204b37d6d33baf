

Partial Public Class GunesDialog

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(GunesDialog))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grpBox3 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.picBoxSove = New System.Windows.Forms.PictureBox()
        Me.grpBox2 = New System.Windows.Forms.GroupBox()
        Me.picBoxCikma = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.grpBox1 = New System.Windows.Forms.GroupBox()
        Me.picBoxUfuk = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblD20 = New System.Windows.Forms.Label()
        Me.lblD19 = New System.Windows.Forms.Label()
        Me.lblD18 = New System.Windows.Forms.Label()
        Me.lblD16 = New System.Windows.Forms.Label()
        Me.lblD14 = New System.Windows.Forms.Label()
        Me.lblD17 = New System.Windows.Forms.Label()
        Me.lblD15 = New System.Windows.Forms.Label()
        Me.lblD13 = New System.Windows.Forms.Label()
        Me.lblD12 = New System.Windows.Forms.Label()
        Me.lblD10 = New System.Windows.Forms.Label()
        Me.lblD8 = New System.Windows.Forms.Label()
        Me.lblD11 = New System.Windows.Forms.Label()
        Me.lblD9 = New System.Windows.Forms.Label()
        Me.lblD7 = New System.Windows.Forms.Label()
        Me.lblD6 = New System.Windows.Forms.Label()
        Me.lblD4 = New System.Windows.Forms.Label()
        Me.lblD2 = New System.Windows.Forms.Label()
        Me.lblD5 = New System.Windows.Forms.Label()
        Me.lblD3 = New System.Windows.Forms.Label()
        Me.lblD1 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblC12 = New System.Windows.Forms.Label()
        Me.lblC9 = New System.Windows.Forms.Label()
        Me.lblC6 = New System.Windows.Forms.Label()
        Me.lblC3 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.lblC11 = New System.Windows.Forms.Label()
        Me.lblC8 = New System.Windows.Forms.Label()
        Me.lblC5 = New System.Windows.Forms.Label()
        Me.lblC2 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.lblC10 = New System.Windows.Forms.Label()
        Me.lblC7 = New System.Windows.Forms.Label()
        Me.lblC4 = New System.Windows.Forms.Label()
        Me.lblC1 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.lblB12 = New System.Windows.Forms.Label()
        Me.lblB9 = New System.Windows.Forms.Label()
        Me.lblB6 = New System.Windows.Forms.Label()
        Me.lblB3 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblB11 = New System.Windows.Forms.Label()
        Me.lblB8 = New System.Windows.Forms.Label()
        Me.lblB5 = New System.Windows.Forms.Label()
        Me.lblB2 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lblB10 = New System.Windows.Forms.Label()
        Me.lblB7 = New System.Windows.Forms.Label()
        Me.lblB4 = New System.Windows.Forms.Label()
        Me.lblB1 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lblA15 = New System.Windows.Forms.Label()
        Me.lblA12 = New System.Windows.Forms.Label()
        Me.lblA9 = New System.Windows.Forms.Label()
        Me.lblA6 = New System.Windows.Forms.Label()
        Me.lblA3 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lblA14 = New System.Windows.Forms.Label()
        Me.lblA11 = New System.Windows.Forms.Label()
        Me.lblA8 = New System.Windows.Forms.Label()
        Me.lblA5 = New System.Windows.Forms.Label()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblA13 = New System.Windows.Forms.Label()
        Me.lblA10 = New System.Windows.Forms.Label()
        Me.lblA7 = New System.Windows.Forms.Label()
        Me.lblA4 = New System.Windows.Forms.Label()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFg = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtFf = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtFc = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txtRJAY = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtFh = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btn_Hesapla = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.grpBox3.SuspendLayout()
        Me.grpBox2.SuspendLayout()
        Me.grpBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.grpBox3)
        Me.Panel1.Controls.Add(Me.grpBox2)
        Me.Panel1.Controls.Add(Me.grpBox1)
        Me.Panel1.Controls.Add(Me.lblD20)
        Me.Panel1.Controls.Add(Me.lblD19)
        Me.Panel1.Controls.Add(Me.lblD18)
        Me.Panel1.Controls.Add(Me.lblD16)
        Me.Panel1.Controls.Add(Me.lblD14)
        Me.Panel1.Controls.Add(Me.lblD17)
        Me.Panel1.Controls.Add(Me.lblD15)
        Me.Panel1.Controls.Add(Me.lblD13)
        Me.Panel1.Controls.Add(Me.lblD12)
        Me.Panel1.Controls.Add(Me.lblD10)
        Me.Panel1.Controls.Add(Me.lblD8)
        Me.Panel1.Controls.Add(Me.lblD11)
        Me.Panel1.Controls.Add(Me.lblD9)
        Me.Panel1.Controls.Add(Me.lblD7)
        Me.Panel1.Controls.Add(Me.lblD6)
        Me.Panel1.Controls.Add(Me.lblD4)
        Me.Panel1.Controls.Add(Me.lblD2)
        Me.Panel1.Controls.Add(Me.lblD5)
        Me.Panel1.Controls.Add(Me.lblD3)
        Me.Panel1.Controls.Add(Me.lblD1)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label126)
        Me.Panel1.Controls.Add(Me.Label127)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.lblC12)
        Me.Panel1.Controls.Add(Me.lblC9)
        Me.Panel1.Controls.Add(Me.lblC6)
        Me.Panel1.Controls.Add(Me.lblC3)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.lblC11)
        Me.Panel1.Controls.Add(Me.lblC8)
        Me.Panel1.Controls.Add(Me.lblC5)
        Me.Panel1.Controls.Add(Me.lblC2)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.lblC10)
        Me.Panel1.Controls.Add(Me.lblC7)
        Me.Panel1.Controls.Add(Me.lblC4)
        Me.Panel1.Controls.Add(Me.lblC1)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.lblB12)
        Me.Panel1.Controls.Add(Me.lblB9)
        Me.Panel1.Controls.Add(Me.lblB6)
        Me.Panel1.Controls.Add(Me.lblB3)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.lblB11)
        Me.Panel1.Controls.Add(Me.lblB8)
        Me.Panel1.Controls.Add(Me.lblB5)
        Me.Panel1.Controls.Add(Me.lblB2)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.lblB10)
        Me.Panel1.Controls.Add(Me.lblB7)
        Me.Panel1.Controls.Add(Me.lblB4)
        Me.Panel1.Controls.Add(Me.lblB1)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.lblA15)
        Me.Panel1.Controls.Add(Me.lblA12)
        Me.Panel1.Controls.Add(Me.lblA9)
        Me.Panel1.Controls.Add(Me.lblA6)
        Me.Panel1.Controls.Add(Me.lblA3)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.lblA14)
        Me.Panel1.Controls.Add(Me.lblA11)
        Me.Panel1.Controls.Add(Me.lblA8)
        Me.Panel1.Controls.Add(Me.lblA5)
        Me.Panel1.Controls.Add(Me.lblA2)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblA13)
        Me.Panel1.Controls.Add(Me.lblA10)
        Me.Panel1.Controls.Add(Me.lblA7)
        Me.Panel1.Controls.Add(Me.lblA4)
        Me.Panel1.Controls.Add(Me.lblA1)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtFg)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.txtFf)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.txtFc)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.txtRJAY)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(688, 560)
        Me.Panel1.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.Location = New System.Drawing.Point(337, 501)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 12)
        Me.Label34.TabIndex = 300
        Me.Label34.Text = "Ay"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.Location = New System.Drawing.Point(340, 453)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 12)
        Me.Label31.TabIndex = 299
        Me.Label31.Text = "f"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.Location = New System.Drawing.Point(342, 421)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(8, 12)
        Me.Label30.TabIndex = 298
        Me.Label30.Text = "c"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label26.Location = New System.Drawing.Point(197, 356)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(8, 12)
        Me.Label26.TabIndex = 297
        Me.Label26.Text = "c"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label15.Location = New System.Drawing.Point(216, 255)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(8, 12)
        Me.Label15.TabIndex = 296
        Me.Label15.Text = "f"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label14.Location = New System.Drawing.Point(225, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 12)
        Me.Label14.TabIndex = 295
        Me.Label14.Text = "g"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label13.Location = New System.Drawing.Point(219, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 12)
        Me.Label13.TabIndex = 294
        Me.Label13.Text = "h"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Red
        Me.GroupBox8.Location = New System.Drawing.Point(485, 155)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(192, 165)
        Me.GroupBox8.TabIndex = 293
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "NOT :"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label10.Location = New System.Drawing.Point(8, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(176, 128)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Çizelge 3-a, Çizelge 3-b, Çizelge 3-c, Çizelge 3-d Tablolarındaki değerleri fare i" & _
        "le seçerek aşağıdaki hesap bölümünü istediğiniz değerler ile doldurabilirsiniz."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpBox3
        '
        Me.grpBox3.Controls.Add(Me.Label48)
        Me.grpBox3.Controls.Add(Me.picBoxSove)
        Me.grpBox3.Location = New System.Drawing.Point(485, 19)
        Me.grpBox3.Name = "grpBox3"
        Me.grpBox3.Size = New System.Drawing.Size(194, 136)
        Me.grpBox3.TabIndex = 291
        Me.grpBox3.TabStop = False
        Me.grpBox3.Text = "Söve Açısı (F  )"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label48.Location = New System.Drawing.Point(70, 4)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(8, 12)
        Me.Label48.TabIndex = 187
        Me.Label48.Text = "f"
        '
        'picBoxSove
        '
        Me.picBoxSove.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBoxSove.Image = CType(resources.GetObject("picBoxSove.Image"), System.Drawing.Image)
        Me.picBoxSove.Location = New System.Drawing.Point(8, 17)
        Me.picBoxSove.Name = "picBoxSove"
        Me.picBoxSove.Size = New System.Drawing.Size(176, 111)
        Me.picBoxSove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBoxSove.TabIndex = 173
        Me.picBoxSove.TabStop = False
        '
        'grpBox2
        '
        Me.grpBox2.Controls.Add(Me.picBoxCikma)
        Me.grpBox2.Controls.Add(Me.Panel2)
        Me.grpBox2.Controls.Add(Me.Label49)
        Me.grpBox2.Location = New System.Drawing.Point(277, 155)
        Me.grpBox2.Name = "grpBox2"
        Me.grpBox2.Size = New System.Drawing.Size(194, 165)
        Me.grpBox2.TabIndex = 290
        Me.grpBox2.TabStop = False
        Me.grpBox2.Text = "Çıkma Açısı (F   )"
        '
        'picBoxCikma
        '
        Me.picBoxCikma.Image = CType(resources.GetObject("picBoxCikma.Image"), System.Drawing.Image)
        Me.picBoxCikma.Location = New System.Drawing.Point(48, 22)
        Me.picBoxCikma.Name = "picBoxCikma"
        Me.picBoxCikma.Size = New System.Drawing.Size(96, 136)
        Me.picBoxCikma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBoxCikma.TabIndex = 172
        Me.picBoxCikma.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(8, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(176, 144)
        Me.Panel2.TabIndex = 173
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label49.Location = New System.Drawing.Point(76, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 12)
        Me.Label49.TabIndex = 188
        Me.Label49.Text = "g"
        '
        'grpBox1
        '
        Me.grpBox1.Controls.Add(Me.picBoxUfuk)
        Me.grpBox1.Controls.Add(Me.Label47)
        Me.grpBox1.Location = New System.Drawing.Point(277, 19)
        Me.grpBox1.Name = "grpBox1"
        Me.grpBox1.Size = New System.Drawing.Size(194, 136)
        Me.grpBox1.TabIndex = 289
        Me.grpBox1.TabStop = False
        Me.grpBox1.Text = "Ufuk Açıcı (F  )"
        '
        'picBoxUfuk
        '
        Me.picBoxUfuk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBoxUfuk.Image = CType(resources.GetObject("picBoxUfuk.Image"), System.Drawing.Image)
        Me.picBoxUfuk.Location = New System.Drawing.Point(8, 16)
        Me.picBoxUfuk.Name = "picBoxUfuk"
        Me.picBoxUfuk.Size = New System.Drawing.Size(176, 112)
        Me.picBoxUfuk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBoxUfuk.TabIndex = 171
        Me.picBoxUfuk.TabStop = False
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label47.Location = New System.Drawing.Point(70, 4)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(8, 12)
        Me.Label47.TabIndex = 186
        Me.Label47.Text = "h"
        '
        'lblD20
        '
        Me.lblD20.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD20.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD20.Location = New System.Drawing.Point(155, 505)
        Me.lblD20.Name = "lblD20"
        Me.lblD20.Size = New System.Drawing.Size(100, 35)
        Me.lblD20.TabIndex = 288
        Me.lblD20.Text = "0,20"
        Me.lblD20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD19
        '
        Me.lblD19.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD19.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD19.Location = New System.Drawing.Point(65, 505)
        Me.lblD19.Name = "lblD19"
        Me.lblD19.Size = New System.Drawing.Size(90, 35)
        Me.lblD19.TabIndex = 287
        Me.lblD19.Text = "0,05"
        Me.lblD19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD18
        '
        Me.lblD18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD18.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD18.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD18.Location = New System.Drawing.Point(155, 492)
        Me.lblD18.Name = "lblD18"
        Me.lblD18.Size = New System.Drawing.Size(100, 13)
        Me.lblD18.TabIndex = 286
        Me.lblD18.Text = "0,77"
        Me.lblD18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD16
        '
        Me.lblD16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD16.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD16.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD16.Location = New System.Drawing.Point(155, 479)
        Me.lblD16.Name = "lblD16"
        Me.lblD16.Size = New System.Drawing.Size(100, 13)
        Me.lblD16.TabIndex = 285
        Me.lblD16.Text = "0,57"
        Me.lblD16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD14
        '
        Me.lblD14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD14.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD14.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD14.Location = New System.Drawing.Point(155, 466)
        Me.lblD14.Name = "lblD14"
        Me.lblD14.Size = New System.Drawing.Size(100, 13)
        Me.lblD14.TabIndex = 284
        Me.lblD14.Text = "0,42"
        Me.lblD14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD17
        '
        Me.lblD17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD17.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD17.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD17.Location = New System.Drawing.Point(65, 492)
        Me.lblD17.Name = "lblD17"
        Me.lblD17.Size = New System.Drawing.Size(90, 13)
        Me.lblD17.TabIndex = 283
        Me.lblD17.Text = "0,5"
        Me.lblD17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD15
        '
        Me.lblD15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD15.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD15.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD15.Location = New System.Drawing.Point(65, 479)
        Me.lblD15.Name = "lblD15"
        Me.lblD15.Size = New System.Drawing.Size(90, 13)
        Me.lblD15.TabIndex = 282
        Me.lblD15.Text = "0,3"
        Me.lblD15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD13
        '
        Me.lblD13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD13.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD13.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD13.Location = New System.Drawing.Point(65, 466)
        Me.lblD13.Name = "lblD13"
        Me.lblD13.Size = New System.Drawing.Size(90, 13)
        Me.lblD13.TabIndex = 281
        Me.lblD13.Text = "0,1"
        Me.lblD13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD12
        '
        Me.lblD12.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD12.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD12.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD12.Location = New System.Drawing.Point(155, 453)
        Me.lblD12.Name = "lblD12"
        Me.lblD12.Size = New System.Drawing.Size(100, 13)
        Me.lblD12.TabIndex = 280
        Me.lblD12.Text = "0,95"
        Me.lblD12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD10
        '
        Me.lblD10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD10.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD10.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD10.Location = New System.Drawing.Point(155, 440)
        Me.lblD10.Name = "lblD10"
        Me.lblD10.Size = New System.Drawing.Size(100, 13)
        Me.lblD10.TabIndex = 279
        Me.lblD10.Text = "0,80"
        Me.lblD10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD8
        '
        Me.lblD8.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD8.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD8.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD8.Location = New System.Drawing.Point(155, 427)
        Me.lblD8.Name = "lblD8"
        Me.lblD8.Size = New System.Drawing.Size(100, 13)
        Me.lblD8.TabIndex = 278
        Me.lblD8.Text = "0,65"
        Me.lblD8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD11
        '
        Me.lblD11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD11.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD11.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD11.Location = New System.Drawing.Point(65, 453)
        Me.lblD11.Name = "lblD11"
        Me.lblD11.Size = New System.Drawing.Size(90, 13)
        Me.lblD11.TabIndex = 277
        Me.lblD11.Text = "0,9"
        Me.lblD11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD9
        '
        Me.lblD9.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD9.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD9.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD9.Location = New System.Drawing.Point(65, 440)
        Me.lblD9.Name = "lblD9"
        Me.lblD9.Size = New System.Drawing.Size(90, 13)
        Me.lblD9.TabIndex = 276
        Me.lblD9.Text = "0,7"
        Me.lblD9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD7
        '
        Me.lblD7.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblD7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD7.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD7.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD7.Location = New System.Drawing.Point(65, 427)
        Me.lblD7.Name = "lblD7"
        Me.lblD7.Size = New System.Drawing.Size(90, 13)
        Me.lblD7.TabIndex = 275
        Me.lblD7.Text = "0,5"
        Me.lblD7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD6
        '
        Me.lblD6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD6.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD6.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD6.Location = New System.Drawing.Point(155, 414)
        Me.lblD6.Name = "lblD6"
        Me.lblD6.Size = New System.Drawing.Size(100, 13)
        Me.lblD6.TabIndex = 274
        Me.lblD6.Text = "0,45"
        Me.lblD6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD4
        '
        Me.lblD4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD4.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD4.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD4.Location = New System.Drawing.Point(155, 401)
        Me.lblD4.Name = "lblD4"
        Me.lblD4.Size = New System.Drawing.Size(100, 13)
        Me.lblD4.TabIndex = 273
        Me.lblD4.Text = "0,30"
        Me.lblD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD2
        '
        Me.lblD2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD2.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD2.Location = New System.Drawing.Point(155, 388)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.Size = New System.Drawing.Size(100, 13)
        Me.lblD2.TabIndex = 272
        Me.lblD2.Text = "0,25"
        Me.lblD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD5
        '
        Me.lblD5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD5.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD5.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD5.Location = New System.Drawing.Point(65, 414)
        Me.lblD5.Name = "lblD5"
        Me.lblD5.Size = New System.Drawing.Size(90, 13)
        Me.lblD5.TabIndex = 271
        Me.lblD5.Text = "0,3"
        Me.lblD5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3
        '
        Me.lblD3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD3.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD3.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD3.Location = New System.Drawing.Point(65, 401)
        Me.lblD3.Name = "lblD3"
        Me.lblD3.Size = New System.Drawing.Size(90, 13)
        Me.lblD3.TabIndex = 270
        Me.lblD3.Text = "0,1"
        Me.lblD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1
        '
        Me.lblD1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblD1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblD1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblD1.Location = New System.Drawing.Point(65, 388)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(90, 13)
        Me.lblD1.TabIndex = 269
        Me.lblD1.Text = "0,05"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label117.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label117.Location = New System.Drawing.Point(155, 372)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(100, 16)
        Me.Label117.TabIndex = 268
        Me.Label117.Text = "Gölgeleme Fak.(Fc)"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label122.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label122.Location = New System.Drawing.Point(65, 372)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(90, 16)
        Me.Label122.TabIndex = 267
        Me.Label122.Text = "Geçirgenlik Özel."
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label123.Location = New System.Drawing.Point(1, 505)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(64, 35)
        Me.Label123.TabIndex = 266
        Me.Label123.Text = "Alumin. dokuma"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label124.Location = New System.Drawing.Point(1, 466)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(64, 39)
        Me.Label124.TabIndex = 265
        Me.Label124.Text = "Renkli Perde"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label125.Location = New System.Drawing.Point(1, 427)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(64, 39)
        Me.Label125.TabIndex = 264
        Me.Label125.Text = "Beyaz Perde"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label126.Location = New System.Drawing.Point(1, 388)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(64, 39)
        Me.Label126.TabIndex = 263
        Me.Label126.Text = "Beyaz Panjur"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label127.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label127.Location = New System.Drawing.Point(1, 372)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(64, 16)
        Me.Label127.TabIndex = 262
        Me.Label127.Text = "Perde Tipi"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label58.Location = New System.Drawing.Point(1, 354)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(250, 16)
        Me.Label58.TabIndex = 253
        Me.Label58.Text = "Çizelge 3d -Perde gölgeleme faktörü (F  )"
        '
        'lblC12
        '
        Me.lblC12.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblC12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC12.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC12.Location = New System.Drawing.Point(193, 332)
        Me.lblC12.Name = "lblC12"
        Me.lblC12.Size = New System.Drawing.Size(64, 16)
        Me.lblC12.TabIndex = 252
        Me.lblC12.Text = "1,00"
        Me.lblC12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC9
        '
        Me.lblC9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC9.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC9.Location = New System.Drawing.Point(193, 316)
        Me.lblC9.Name = "lblC9"
        Me.lblC9.Size = New System.Drawing.Size(64, 16)
        Me.lblC9.TabIndex = 251
        Me.lblC9.Text = "1,00"
        Me.lblC9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC6
        '
        Me.lblC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblC6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC6.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC6.Location = New System.Drawing.Point(193, 300)
        Me.lblC6.Name = "lblC6"
        Me.lblC6.Size = New System.Drawing.Size(64, 16)
        Me.lblC6.TabIndex = 250
        Me.lblC6.Text = "1,00"
        Me.lblC6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC3
        '
        Me.lblC3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC3.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC3.Location = New System.Drawing.Point(193, 284)
        Me.lblC3.Name = "lblC3"
        Me.lblC3.Size = New System.Drawing.Size(64, 16)
        Me.lblC3.TabIndex = 249
        Me.lblC3.Text = "1,00"
        Me.lblC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label88.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label88.Location = New System.Drawing.Point(193, 268)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(64, 16)
        Me.Label88.TabIndex = 248
        Me.Label88.Text = "Kuzey"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC11
        '
        Me.lblC11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC11.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC11.Location = New System.Drawing.Point(129, 332)
        Me.lblC11.Name = "lblC11"
        Me.lblC11.Size = New System.Drawing.Size(64, 16)
        Me.lblC11.TabIndex = 247
        Me.lblC11.Text = "0,75"
        Me.lblC11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC8
        '
        Me.lblC8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC8.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC8.Location = New System.Drawing.Point(129, 316)
        Me.lblC8.Name = "lblC8"
        Me.lblC8.Size = New System.Drawing.Size(64, 16)
        Me.lblC8.TabIndex = 246
        Me.lblC8.Text = "0,84"
        Me.lblC8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC5
        '
        Me.lblC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC5.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC5.Location = New System.Drawing.Point(129, 300)
        Me.lblC5.Name = "lblC5"
        Me.lblC5.Size = New System.Drawing.Size(64, 16)
        Me.lblC5.TabIndex = 245
        Me.lblC5.Text = "0,92"
        Me.lblC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC2
        '
        Me.lblC2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC2.Location = New System.Drawing.Point(129, 284)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(64, 16)
        Me.lblC2.TabIndex = 244
        Me.lblC2.Text = "1,00"
        Me.lblC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label94.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label94.Location = New System.Drawing.Point(129, 268)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(64, 16)
        Me.Label94.TabIndex = 243
        Me.Label94.Text = "Doğu/Batı"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC10
        '
        Me.lblC10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblC10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC10.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC10.Location = New System.Drawing.Point(65, 332)
        Me.lblC10.Name = "lblC10"
        Me.lblC10.Size = New System.Drawing.Size(64, 16)
        Me.lblC10.TabIndex = 242
        Me.lblC10.Text = "0,72"
        Me.lblC10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC7
        '
        Me.lblC7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC7.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC7.Location = New System.Drawing.Point(65, 316)
        Me.lblC7.Name = "lblC7"
        Me.lblC7.Size = New System.Drawing.Size(64, 16)
        Me.lblC7.TabIndex = 241
        Me.lblC7.Text = "0,84"
        Me.lblC7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC4
        '
        Me.lblC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC4.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC4.Location = New System.Drawing.Point(65, 300)
        Me.lblC4.Name = "lblC4"
        Me.lblC4.Size = New System.Drawing.Size(64, 16)
        Me.lblC4.TabIndex = 240
        Me.lblC4.Text = "0,94"
        Me.lblC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC1
        '
        Me.lblC1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblC1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblC1.Location = New System.Drawing.Point(65, 284)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(64, 16)
        Me.lblC1.TabIndex = 239
        Me.lblC1.Text = "1,00"
        Me.lblC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label100.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label100.Location = New System.Drawing.Point(65, 268)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 16)
        Me.Label100.TabIndex = 238
        Me.Label100.Text = "Güney"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label101.Location = New System.Drawing.Point(1, 251)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(250, 16)
        Me.Label101.TabIndex = 237
        Me.Label101.Text = "Çizelge 3c -Söve açısı gölgeleme faktörü (F  )"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label103.Location = New System.Drawing.Point(1, 332)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(64, 16)
        Me.Label103.TabIndex = 236
        Me.Label103.Text = "60"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label104.Location = New System.Drawing.Point(1, 316)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 16)
        Me.Label104.TabIndex = 235
        Me.Label104.Text = "45"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label105.Location = New System.Drawing.Point(1, 300)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(64, 16)
        Me.Label105.TabIndex = 234
        Me.Label105.Text = "30"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label106.Location = New System.Drawing.Point(1, 284)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(64, 16)
        Me.Label106.TabIndex = 233
        Me.Label106.Text = "0"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label107.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label107.Location = New System.Drawing.Point(1, 268)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(64, 16)
        Me.Label107.TabIndex = 232
        Me.Label107.Text = "Ruzg. Açısı"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB12
        '
        Me.lblB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB12.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB12.Location = New System.Drawing.Point(193, 222)
        Me.lblB12.Name = "lblB12"
        Me.lblB12.Size = New System.Drawing.Size(64, 16)
        Me.lblB12.TabIndex = 231
        Me.lblB12.Text = "0,66"
        Me.lblB12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB9
        '
        Me.lblB9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB9.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB9.Location = New System.Drawing.Point(193, 206)
        Me.lblB9.Name = "lblB9"
        Me.lblB9.Size = New System.Drawing.Size(64, 16)
        Me.lblB9.TabIndex = 230
        Me.lblB9.Text = "0,80"
        Me.lblB9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB6
        '
        Me.lblB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblB6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB6.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB6.Location = New System.Drawing.Point(193, 190)
        Me.lblB6.Name = "lblB6"
        Me.lblB6.Size = New System.Drawing.Size(64, 16)
        Me.lblB6.TabIndex = 229
        Me.lblB6.Text = "0,91"
        Me.lblB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB3
        '
        Me.lblB3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB3.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB3.Location = New System.Drawing.Point(193, 174)
        Me.lblB3.Name = "lblB3"
        Me.lblB3.Size = New System.Drawing.Size(64, 16)
        Me.lblB3.TabIndex = 228
        Me.lblB3.Text = "1,00"
        Me.lblB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label63.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label63.Location = New System.Drawing.Point(193, 158)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 16)
        Me.Label63.TabIndex = 227
        Me.Label63.Text = "Kuzey"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB11
        '
        Me.lblB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblB11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB11.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB11.Location = New System.Drawing.Point(129, 222)
        Me.lblB11.Name = "lblB11"
        Me.lblB11.Size = New System.Drawing.Size(64, 16)
        Me.lblB11.TabIndex = 226
        Me.lblB11.Text = "0,58"
        Me.lblB11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB8
        '
        Me.lblB8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB8.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB8.Location = New System.Drawing.Point(129, 206)
        Me.lblB8.Name = "lblB8"
        Me.lblB8.Size = New System.Drawing.Size(64, 16)
        Me.lblB8.TabIndex = 225
        Me.lblB8.Text = "0,76"
        Me.lblB8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB5
        '
        Me.lblB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblB5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB5.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB5.Location = New System.Drawing.Point(129, 190)
        Me.lblB5.Name = "lblB5"
        Me.lblB5.Size = New System.Drawing.Size(64, 16)
        Me.lblB5.TabIndex = 224
        Me.lblB5.Text = "0,89"
        Me.lblB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB2
        '
        Me.lblB2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB2.Location = New System.Drawing.Point(129, 174)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(64, 16)
        Me.lblB2.TabIndex = 223
        Me.lblB2.Text = "1,00"
        Me.lblB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label69.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label69.Location = New System.Drawing.Point(129, 158)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 16)
        Me.Label69.TabIndex = 222
        Me.Label69.Text = "Doğu/Batı"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB10
        '
        Me.lblB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB10.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB10.Location = New System.Drawing.Point(65, 222)
        Me.lblB10.Name = "lblB10"
        Me.lblB10.Size = New System.Drawing.Size(64, 16)
        Me.lblB10.TabIndex = 221
        Me.lblB10.Text = "0,50"
        Me.lblB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB7
        '
        Me.lblB7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB7.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB7.Location = New System.Drawing.Point(65, 206)
        Me.lblB7.Name = "lblB7"
        Me.lblB7.Size = New System.Drawing.Size(64, 16)
        Me.lblB7.TabIndex = 220
        Me.lblB7.Text = "0,74"
        Me.lblB7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB4
        '
        Me.lblB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB4.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB4.Location = New System.Drawing.Point(65, 190)
        Me.lblB4.Name = "lblB4"
        Me.lblB4.Size = New System.Drawing.Size(64, 16)
        Me.lblB4.TabIndex = 219
        Me.lblB4.Text = "0,90"
        Me.lblB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB1
        '
        Me.lblB1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblB1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblB1.Location = New System.Drawing.Point(65, 174)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Size = New System.Drawing.Size(64, 16)
        Me.lblB1.TabIndex = 218
        Me.lblB1.Text = "1,00"
        Me.lblB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label75.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label75.Location = New System.Drawing.Point(65, 158)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(64, 16)
        Me.Label75.TabIndex = 217
        Me.Label75.Text = "Güney"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label76.Location = New System.Drawing.Point(1, 140)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(250, 16)
        Me.Label76.TabIndex = 216
        Me.Label76.Text = "Çizelge 3b -Çıkma açısı gölgeleme faktörü (F  )"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label78.Location = New System.Drawing.Point(1, 222)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(64, 16)
        Me.Label78.TabIndex = 215
        Me.Label78.Text = "60"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label79.Location = New System.Drawing.Point(1, 206)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(64, 16)
        Me.Label79.TabIndex = 214
        Me.Label79.Text = "45"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label80.Location = New System.Drawing.Point(1, 190)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(64, 16)
        Me.Label80.TabIndex = 213
        Me.Label80.Text = "30"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label81.Location = New System.Drawing.Point(1, 174)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(64, 16)
        Me.Label81.TabIndex = 212
        Me.Label81.Text = "0"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label82.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label82.Location = New System.Drawing.Point(1, 158)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(64, 16)
        Me.Label82.TabIndex = 211
        Me.Label82.Text = "Çıkma Açısı"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA15
        '
        Me.lblA15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA15.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA15.Location = New System.Drawing.Point(193, 115)
        Me.lblA15.Name = "lblA15"
        Me.lblA15.Size = New System.Drawing.Size(64, 16)
        Me.lblA15.TabIndex = 210
        Me.lblA15.Text = "0,90"
        Me.lblA15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA12
        '
        Me.lblA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA12.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA12.Location = New System.Drawing.Point(193, 99)
        Me.lblA12.Name = "lblA12"
        Me.lblA12.Size = New System.Drawing.Size(64, 16)
        Me.lblA12.TabIndex = 209
        Me.lblA12.Text = "0,94"
        Me.lblA12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA9
        '
        Me.lblA9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA9.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA9.Location = New System.Drawing.Point(193, 83)
        Me.lblA9.Name = "lblA9"
        Me.lblA9.Size = New System.Drawing.Size(64, 16)
        Me.lblA9.TabIndex = 208
        Me.lblA9.Text = "0,98"
        Me.lblA9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA6
        '
        Me.lblA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA6.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA6.Location = New System.Drawing.Point(193, 67)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(64, 16)
        Me.lblA6.TabIndex = 207
        Me.lblA6.Text = "1,00"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA3
        '
        Me.lblA3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA3.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA3.Location = New System.Drawing.Point(193, 51)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(64, 16)
        Me.lblA3.TabIndex = 206
        Me.lblA3.Text = "1,00"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label55.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label55.Location = New System.Drawing.Point(193, 35)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(64, 16)
        Me.Label55.TabIndex = 205
        Me.Label55.Text = "Kuzey"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA14
        '
        Me.lblA14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA14.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA14.Location = New System.Drawing.Point(129, 115)
        Me.lblA14.Name = "lblA14"
        Me.lblA14.Size = New System.Drawing.Size(64, 16)
        Me.lblA14.TabIndex = 204
        Me.lblA14.Text = "0,61"
        Me.lblA14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA11
        '
        Me.lblA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA11.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA11.Location = New System.Drawing.Point(129, 99)
        Me.lblA11.Name = "lblA11"
        Me.lblA11.Size = New System.Drawing.Size(64, 16)
        Me.lblA11.TabIndex = 203
        Me.lblA11.Text = "0,70"
        Me.lblA11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA8
        '
        Me.lblA8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA8.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA8.Location = New System.Drawing.Point(129, 83)
        Me.lblA8.Name = "lblA8"
        Me.lblA8.Size = New System.Drawing.Size(64, 16)
        Me.lblA8.TabIndex = 202
        Me.lblA8.Text = "0,82"
        Me.lblA8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA5
        '
        Me.lblA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA5.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA5.Location = New System.Drawing.Point(129, 67)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(64, 16)
        Me.lblA5.TabIndex = 201
        Me.lblA5.Text = "0,95"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA2
        '
        Me.lblA2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA2.Location = New System.Drawing.Point(129, 51)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(64, 16)
        Me.lblA2.TabIndex = 200
        Me.lblA2.Text = "1,00"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label17.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(129, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 16)
        Me.Label17.TabIndex = 199
        Me.Label17.Text = "Doğu/Batı"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA13
        '
        Me.lblA13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA13.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA13.Location = New System.Drawing.Point(65, 115)
        Me.lblA13.Name = "lblA13"
        Me.lblA13.Size = New System.Drawing.Size(64, 16)
        Me.lblA13.TabIndex = 198
        Me.lblA13.Text = "0,46"
        Me.lblA13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA10
        '
        Me.lblA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA10.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA10.Location = New System.Drawing.Point(65, 99)
        Me.lblA10.Name = "lblA10"
        Me.lblA10.Size = New System.Drawing.Size(64, 16)
        Me.lblA10.TabIndex = 197
        Me.lblA10.Text = "0,62"
        Me.lblA10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA7
        '
        Me.lblA7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA7.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA7.Location = New System.Drawing.Point(65, 83)
        Me.lblA7.Name = "lblA7"
        Me.lblA7.Size = New System.Drawing.Size(64, 16)
        Me.lblA7.TabIndex = 196
        Me.lblA7.Text = "0,85"
        Me.lblA7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA4
        '
        Me.lblA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA4.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA4.Location = New System.Drawing.Point(65, 67)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(64, 16)
        Me.lblA4.TabIndex = 195
        Me.lblA4.Text = "0,97"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA1
        '
        Me.lblA1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblA1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblA1.Location = New System.Drawing.Point(65, 51)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(64, 16)
        Me.lblA1.TabIndex = 194
        Me.lblA1.Text = "1,00"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label33.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(65, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 16)
        Me.Label33.TabIndex = 193
        Me.Label33.Text = "Güney"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label57.Location = New System.Drawing.Point(1, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(250, 16)
        Me.Label57.TabIndex = 192
        Me.Label57.Text = "Çizelge 3a -Ufuk açısı gölgeleme faktörü (F   )"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label56.Location = New System.Drawing.Point(1, 115)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 16)
        Me.Label56.TabIndex = 191
        Me.Label56.Text = "40"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label32.Location = New System.Drawing.Point(1, 99)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 16)
        Me.Label32.TabIndex = 190
        Me.Label32.Text = "30"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label28.Location = New System.Drawing.Point(1, 83)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 16)
        Me.Label28.TabIndex = 189
        Me.Label28.Text = "20"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(1, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 188
        Me.Label16.Text = "10"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label12.Location = New System.Drawing.Point(1, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 187
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label5.Font = New System.Drawing.Font("Verdana", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(1, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 186
        Me.Label5.Text = "Ufuk Açısı"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFg
        '
        Me.txtFg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFg.ForeColor = System.Drawing.Color.Red
        Me.txtFg.Location = New System.Drawing.Point(421, 381)
        Me.txtFg.Name = "txtFg"
        Me.txtFg.ReadOnly = True
        Me.txtFg.Size = New System.Drawing.Size(88, 21)
        Me.txtFg.TabIndex = 254
        Me.txtFg.Text = ""
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Location = New System.Drawing.Point(293, 443)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(112, 24)
        Me.Label77.TabIndex = 256
        Me.Label77.Text = "F      :"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFf
        '
        Me.txtFf.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFf.ForeColor = System.Drawing.Color.Red
        Me.txtFf.Location = New System.Drawing.Point(421, 445)
        Me.txtFf.Name = "txtFf"
        Me.txtFf.ReadOnly = True
        Me.txtFf.Size = New System.Drawing.Size(88, 21)
        Me.txtFf.TabIndex = 255
        Me.txtFf.Text = ""
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(293, 411)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(112, 24)
        Me.Label83.TabIndex = 258
        Me.Label83.Text = "F     :"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFc
        '
        Me.txtFc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFc.ForeColor = System.Drawing.Color.Red
        Me.txtFc.Location = New System.Drawing.Point(421, 413)
        Me.txtFc.Name = "txtFc"
        Me.txtFc.ReadOnly = True
        Me.txtFc.Size = New System.Drawing.Size(88, 21)
        Me.txtFc.TabIndex = 257
        Me.txtFc.Text = ""
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label89.Location = New System.Drawing.Point(293, 491)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(112, 24)
        Me.Label89.TabIndex = 261
        Me.Label89.Text = "ri        :"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRJAY
        '
        Me.txtRJAY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtRJAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtRJAY.ForeColor = System.Drawing.Color.Red
        Me.txtRJAY.Location = New System.Drawing.Point(421, 492)
        Me.txtRJAY.Name = "txtRJAY"
        Me.txtRJAY.ReadOnly = True
        Me.txtRJAY.Size = New System.Drawing.Size(88, 20)
        Me.txtRJAY.TabIndex = 260
        Me.txtRJAY.Text = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnCancel)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.txtFh)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.btnClose)
        Me.GroupBox7.Controls.Add(Me.btn_Hesapla)
        Me.GroupBox7.Location = New System.Drawing.Point(277, 323)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(400, 216)
        Me.GroupBox7.TabIndex = 292
        Me.GroupBox7.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(296, 136)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 302
        Me.btnCancel.Text = "İptal"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.Location = New System.Drawing.Point(65, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 12)
        Me.Label29.TabIndex = 133
        Me.Label29.Text = "g"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label27.Location = New System.Drawing.Point(66, 34)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 12)
        Me.Label27.TabIndex = 132
        Me.Label27.Text = "h"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(16, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(112, 24)
        Me.Label64.TabIndex = 129
        Me.Label64.Text = "F     :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFh
        '
        Me.txtFh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFh.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFh.ForeColor = System.Drawing.Color.Red
        Me.txtFh.Location = New System.Drawing.Point(144, 26)
        Me.txtFh.Name = "txtFh"
        Me.txtFh.ReadOnly = True
        Me.txtFh.Size = New System.Drawing.Size(88, 21)
        Me.txtFh.TabIndex = 128
        Me.txtFh.Text = ""
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(16, 56)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(112, 24)
        Me.Label70.TabIndex = 131
        Me.Label70.Text = "F     :"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnClose.Location = New System.Drawing.Point(296, 168)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 301
        Me.btnClose.Text = "Kapat"
        '
        'btn_Hesapla
        '
        Me.btn_Hesapla.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_Hesapla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Hesapla.Location = New System.Drawing.Point(296, 104)
        Me.btn_Hesapla.Name = "btn_Hesapla"
        Me.btn_Hesapla.Size = New System.Drawing.Size(88, 24)
        Me.btn_Hesapla.TabIndex = 259
        Me.btn_Hesapla.Text = "&Hesapla"
        '
        'GunesDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GunesDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Güneş Enerjisi Kazancı (Detaylı Hesaplama)"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.grpBox3.ResumeLayout(False)
        Me.grpBox2.ResumeLayout(False)
        Me.grpBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
