Partial Class Parametre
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pnBaslik As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAlt As System.Windows.Forms.Label
    Friend WithEvents lblBaslik As System.Windows.Forms.Label
    Friend WithEvents lblBos As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtNemYIc As System.Windows.Forms.TextBox
    Friend WithEvents txtTYic As System.Windows.Forms.TextBox
    Friend WithEvents txtDSBYic As System.Windows.Forms.TextBox
    Friend WithEvents txtSBKBYic As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl412 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl47 As System.Windows.Forms.Label
    Friend WithEvents lbl48 As System.Windows.Forms.Label
    Friend WithEvents lbl49 As System.Windows.Forms.Label
    Friend WithEvents lbl410 As System.Windows.Forms.Label
    Friend WithEvents lbl411 As System.Windows.Forms.Label
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents lbl33 As System.Windows.Forms.Label
    Friend WithEvents lbl312 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents lbl38 As System.Windows.Forms.Label
    Friend WithEvents lbl39 As System.Windows.Forms.Label
    Friend WithEvents lbl310 As System.Windows.Forms.Label
    Friend WithEvents lbl311 As System.Windows.Forms.Label
    Friend WithEvents lbl30 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl212 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl24 As System.Windows.Forms.Label
    Friend WithEvents lbl25 As System.Windows.Forms.Label
    Friend WithEvents lbl26 As System.Windows.Forms.Label
    Friend WithEvents lbl27 As System.Windows.Forms.Label
    Friend WithEvents lbl28 As System.Windows.Forms.Label
    Friend WithEvents lbl29 As System.Windows.Forms.Label
    Friend WithEvents lbl210 As System.Windows.Forms.Label
    Friend WithEvents lbl211 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl112 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents lbl110 As System.Windows.Forms.Label
    Friend WithEvents lbl111 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Parametre))
        Me.pnBaslik = New System.Windows.Forms.Panel()
        Me.lblBaslik = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lbl43 = New System.Windows.Forms.Label()
        Me.lbl412 = New System.Windows.Forms.Label()
        Me.lbl41 = New System.Windows.Forms.Label()
        Me.lbl42 = New System.Windows.Forms.Label()
        Me.lbl44 = New System.Windows.Forms.Label()
        Me.lbl45 = New System.Windows.Forms.Label()
        Me.lbl46 = New System.Windows.Forms.Label()
        Me.lbl47 = New System.Windows.Forms.Label()
        Me.lbl48 = New System.Windows.Forms.Label()
        Me.lbl49 = New System.Windows.Forms.Label()
        Me.lbl410 = New System.Windows.Forms.Label()
        Me.lbl411 = New System.Windows.Forms.Label()
        Me.lbl40 = New System.Windows.Forms.Label()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.lbl312 = New System.Windows.Forms.Label()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.lbl38 = New System.Windows.Forms.Label()
        Me.lbl39 = New System.Windows.Forms.Label()
        Me.lbl310 = New System.Windows.Forms.Label()
        Me.lbl311 = New System.Windows.Forms.Label()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.lbl212 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.lbl27 = New System.Windows.Forms.Label()
        Me.lbl28 = New System.Windows.Forms.Label()
        Me.lbl29 = New System.Windows.Forms.Label()
        Me.lbl210 = New System.Windows.Forms.Label()
        Me.lbl211 = New System.Windows.Forms.Label()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.lbl112 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.lbl110 = New System.Windows.Forms.Label()
        Me.lbl111 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtNemYIc = New System.Windows.Forms.TextBox()
        Me.txtTYic = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblBos = New System.Windows.Forms.Label()
        Me.lblAlt = New System.Windows.Forms.Label()
        Me.txtDSBYic = New System.Windows.Forms.TextBox()
        Me.txtSBKBYic = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnBaslik.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnBaslik
        '
        Me.pnBaslik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnBaslik.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnBaslik.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnBaslik.Controls.Add(Me.lblBaslik)
        Me.pnBaslik.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.pnBaslik.Location = New System.Drawing.Point(8, 8)
        Me.pnBaslik.Name = "pnBaslik"
        Me.pnBaslik.Size = New System.Drawing.Size(600, 40)
        Me.pnBaslik.TabIndex = 0
        '
        'lblBaslik
        '
        Me.lblBaslik.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBaslik.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblBaslik.Location = New System.Drawing.Point(8, 8)
        Me.lblBaslik.Name = "lblBaslik"
        Me.lblBaslik.Size = New System.Drawing.Size(584, 24)
        Me.lblBaslik.TabIndex = 0
        Me.lblBaslik.Text = "Yoğuşma Hesabı Sınırlandırma Şartları"
        Me.lblBaslik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.lbl43)
        Me.Panel1.Controls.Add(Me.lbl412)
        Me.Panel1.Controls.Add(Me.lbl41)
        Me.Panel1.Controls.Add(Me.lbl42)
        Me.Panel1.Controls.Add(Me.lbl44)
        Me.Panel1.Controls.Add(Me.lbl45)
        Me.Panel1.Controls.Add(Me.lbl46)
        Me.Panel1.Controls.Add(Me.lbl47)
        Me.Panel1.Controls.Add(Me.lbl48)
        Me.Panel1.Controls.Add(Me.lbl49)
        Me.Panel1.Controls.Add(Me.lbl410)
        Me.Panel1.Controls.Add(Me.lbl411)
        Me.Panel1.Controls.Add(Me.lbl40)
        Me.Panel1.Controls.Add(Me.lbl33)
        Me.Panel1.Controls.Add(Me.lbl312)
        Me.Panel1.Controls.Add(Me.lbl31)
        Me.Panel1.Controls.Add(Me.lbl32)
        Me.Panel1.Controls.Add(Me.lbl34)
        Me.Panel1.Controls.Add(Me.lbl35)
        Me.Panel1.Controls.Add(Me.lbl36)
        Me.Panel1.Controls.Add(Me.lbl37)
        Me.Panel1.Controls.Add(Me.lbl38)
        Me.Panel1.Controls.Add(Me.lbl39)
        Me.Panel1.Controls.Add(Me.lbl310)
        Me.Panel1.Controls.Add(Me.lbl311)
        Me.Panel1.Controls.Add(Me.lbl30)
        Me.Panel1.Controls.Add(Me.lbl23)
        Me.Panel1.Controls.Add(Me.lbl212)
        Me.Panel1.Controls.Add(Me.lbl21)
        Me.Panel1.Controls.Add(Me.lbl22)
        Me.Panel1.Controls.Add(Me.lbl24)
        Me.Panel1.Controls.Add(Me.lbl25)
        Me.Panel1.Controls.Add(Me.lbl26)
        Me.Panel1.Controls.Add(Me.lbl27)
        Me.Panel1.Controls.Add(Me.lbl28)
        Me.Panel1.Controls.Add(Me.lbl29)
        Me.Panel1.Controls.Add(Me.lbl210)
        Me.Panel1.Controls.Add(Me.lbl211)
        Me.Panel1.Controls.Add(Me.lbl20)
        Me.Panel1.Controls.Add(Me.lbl13)
        Me.Panel1.Controls.Add(Me.lbl112)
        Me.Panel1.Controls.Add(Me.lbl11)
        Me.Panel1.Controls.Add(Me.lbl12)
        Me.Panel1.Controls.Add(Me.lbl14)
        Me.Panel1.Controls.Add(Me.lbl15)
        Me.Panel1.Controls.Add(Me.lbl16)
        Me.Panel1.Controls.Add(Me.lbl17)
        Me.Panel1.Controls.Add(Me.lbl18)
        Me.Panel1.Controls.Add(Me.lbl19)
        Me.Panel1.Controls.Add(Me.lbl110)
        Me.Panel1.Controls.Add(Me.lbl111)
        Me.Panel1.Controls.Add(Me.lbl10)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtNemYIc)
        Me.Panel1.Controls.Add(Me.txtTYic)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblBos)
        Me.Panel1.Controls.Add(Me.lblAlt)
        Me.Panel1.Location = New System.Drawing.Point(8, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 416)
        Me.Panel1.TabIndex = 1
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label83.Location = New System.Drawing.Point(448, 200)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(144, 208)
        Me.Label83.TabIndex = 106
        Me.Label83.Text = "Yoğuşma Hesabında kullanılacak olan  Dış Sıcaklık değerleri yandaki tablodan    ya" & _
        "pının   hangi  bölgede  olduğu    dikkate alınarak bulunmaktadır."
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label82.Location = New System.Drawing.Point(399, 177)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(8, 10)
        Me.Label82.TabIndex = 105
        Me.Label82.Text = "o"
        '
        'lbl43
        '
        Me.lbl43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl43.Location = New System.Drawing.Point(360, 248)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(88, 16)
        Me.lbl43.TabIndex = 104
        Me.lbl43.Text = "-"
        Me.lbl43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl412
        '
        Me.lbl412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl412.Location = New System.Drawing.Point(360, 392)
        Me.lbl412.Name = "lbl412"
        Me.lbl412.Size = New System.Drawing.Size(88, 16)
        Me.lbl412.TabIndex = 103
        Me.lbl412.Text = "-"
        Me.lbl412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41
        '
        Me.lbl41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl41.Location = New System.Drawing.Point(360, 216)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(88, 16)
        Me.lbl41.TabIndex = 102
        Me.lbl41.Text = "-"
        Me.lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42
        '
        Me.lbl42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl42.Location = New System.Drawing.Point(360, 232)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(88, 16)
        Me.lbl42.TabIndex = 101
        Me.lbl42.Text = "-"
        Me.lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44
        '
        Me.lbl44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl44.Location = New System.Drawing.Point(360, 264)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(88, 16)
        Me.lbl44.TabIndex = 100
        Me.lbl44.Text = "-"
        Me.lbl44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45
        '
        Me.lbl45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl45.Location = New System.Drawing.Point(360, 280)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(88, 16)
        Me.lbl45.TabIndex = 99
        Me.lbl45.Text = "-"
        Me.lbl45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46
        '
        Me.lbl46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl46.Location = New System.Drawing.Point(360, 296)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(88, 16)
        Me.lbl46.TabIndex = 98
        Me.lbl46.Text = "-"
        Me.lbl46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47
        '
        Me.lbl47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl47.Location = New System.Drawing.Point(360, 312)
        Me.lbl47.Name = "lbl47"
        Me.lbl47.Size = New System.Drawing.Size(88, 16)
        Me.lbl47.TabIndex = 97
        Me.lbl47.Text = "-"
        Me.lbl47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48
        '
        Me.lbl48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl48.Location = New System.Drawing.Point(360, 328)
        Me.lbl48.Name = "lbl48"
        Me.lbl48.Size = New System.Drawing.Size(88, 16)
        Me.lbl48.TabIndex = 96
        Me.lbl48.Text = "-"
        Me.lbl48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49
        '
        Me.lbl49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl49.Location = New System.Drawing.Point(360, 344)
        Me.lbl49.Name = "lbl49"
        Me.lbl49.Size = New System.Drawing.Size(88, 16)
        Me.lbl49.TabIndex = 95
        Me.lbl49.Text = "-"
        Me.lbl49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl410
        '
        Me.lbl410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl410.Location = New System.Drawing.Point(360, 360)
        Me.lbl410.Name = "lbl410"
        Me.lbl410.Size = New System.Drawing.Size(88, 16)
        Me.lbl410.TabIndex = 94
        Me.lbl410.Text = "-"
        Me.lbl410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl411
        '
        Me.lbl411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl411.Location = New System.Drawing.Point(360, 376)
        Me.lbl411.Name = "lbl411"
        Me.lbl411.Size = New System.Drawing.Size(88, 16)
        Me.lbl411.TabIndex = 93
        Me.lbl411.Text = "-"
        Me.lbl411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40
        '
        Me.lbl40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl40.Location = New System.Drawing.Point(360, 200)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(88, 16)
        Me.lbl40.TabIndex = 92
        Me.lbl40.Text = "4. Bölge"
        Me.lbl40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33
        '
        Me.lbl33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl33.Location = New System.Drawing.Point(272, 248)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(88, 16)
        Me.lbl33.TabIndex = 91
        Me.lbl33.Text = "-"
        Me.lbl33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl312
        '
        Me.lbl312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl312.Location = New System.Drawing.Point(272, 392)
        Me.lbl312.Name = "lbl312"
        Me.lbl312.Size = New System.Drawing.Size(88, 16)
        Me.lbl312.TabIndex = 90
        Me.lbl312.Text = "-"
        Me.lbl312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31
        '
        Me.lbl31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl31.Location = New System.Drawing.Point(272, 216)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(88, 16)
        Me.lbl31.TabIndex = 89
        Me.lbl31.Text = "-"
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32
        '
        Me.lbl32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl32.Location = New System.Drawing.Point(272, 232)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(88, 16)
        Me.lbl32.TabIndex = 88
        Me.lbl32.Text = "-"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34
        '
        Me.lbl34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl34.Location = New System.Drawing.Point(272, 264)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(88, 16)
        Me.lbl34.TabIndex = 87
        Me.lbl34.Text = "-"
        Me.lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35
        '
        Me.lbl35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl35.Location = New System.Drawing.Point(272, 280)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(88, 16)
        Me.lbl35.TabIndex = 86
        Me.lbl35.Text = "-"
        Me.lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36
        '
        Me.lbl36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl36.Location = New System.Drawing.Point(272, 296)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(88, 16)
        Me.lbl36.TabIndex = 85
        Me.lbl36.Text = "-"
        Me.lbl36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37
        '
        Me.lbl37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl37.Location = New System.Drawing.Point(272, 312)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(88, 16)
        Me.lbl37.TabIndex = 84
        Me.lbl37.Text = "-"
        Me.lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38
        '
        Me.lbl38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl38.Location = New System.Drawing.Point(272, 328)
        Me.lbl38.Name = "lbl38"
        Me.lbl38.Size = New System.Drawing.Size(88, 16)
        Me.lbl38.TabIndex = 83
        Me.lbl38.Text = "-"
        Me.lbl38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39
        '
        Me.lbl39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl39.Location = New System.Drawing.Point(272, 344)
        Me.lbl39.Name = "lbl39"
        Me.lbl39.Size = New System.Drawing.Size(88, 16)
        Me.lbl39.TabIndex = 82
        Me.lbl39.Text = "-"
        Me.lbl39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl310
        '
        Me.lbl310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl310.Location = New System.Drawing.Point(272, 360)
        Me.lbl310.Name = "lbl310"
        Me.lbl310.Size = New System.Drawing.Size(88, 16)
        Me.lbl310.TabIndex = 81
        Me.lbl310.Text = "-"
        Me.lbl310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl311
        '
        Me.lbl311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl311.Location = New System.Drawing.Point(272, 376)
        Me.lbl311.Name = "lbl311"
        Me.lbl311.Size = New System.Drawing.Size(88, 16)
        Me.lbl311.TabIndex = 80
        Me.lbl311.Text = "-"
        Me.lbl311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30
        '
        Me.lbl30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl30.Location = New System.Drawing.Point(272, 200)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(88, 16)
        Me.lbl30.TabIndex = 79
        Me.lbl30.Text = "3. Bölge"
        Me.lbl30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23
        '
        Me.lbl23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl23.Location = New System.Drawing.Point(184, 248)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(88, 16)
        Me.lbl23.TabIndex = 78
        Me.lbl23.Text = "-"
        Me.lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl212
        '
        Me.lbl212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl212.Location = New System.Drawing.Point(184, 392)
        Me.lbl212.Name = "lbl212"
        Me.lbl212.Size = New System.Drawing.Size(88, 16)
        Me.lbl212.TabIndex = 77
        Me.lbl212.Text = "-"
        Me.lbl212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21
        '
        Me.lbl21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl21.Location = New System.Drawing.Point(184, 216)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(88, 16)
        Me.lbl21.TabIndex = 76
        Me.lbl21.Text = "-"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22
        '
        Me.lbl22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl22.Location = New System.Drawing.Point(184, 232)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(88, 16)
        Me.lbl22.TabIndex = 75
        Me.lbl22.Text = "-"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24
        '
        Me.lbl24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl24.Location = New System.Drawing.Point(184, 264)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(88, 16)
        Me.lbl24.TabIndex = 74
        Me.lbl24.Text = "-"
        Me.lbl24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25
        '
        Me.lbl25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl25.Location = New System.Drawing.Point(184, 280)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(88, 16)
        Me.lbl25.TabIndex = 73
        Me.lbl25.Text = "-"
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26
        '
        Me.lbl26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl26.Location = New System.Drawing.Point(184, 296)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(88, 16)
        Me.lbl26.TabIndex = 72
        Me.lbl26.Text = "-"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27
        '
        Me.lbl27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl27.Location = New System.Drawing.Point(184, 312)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(88, 16)
        Me.lbl27.TabIndex = 71
        Me.lbl27.Text = "-"
        Me.lbl27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28
        '
        Me.lbl28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl28.Location = New System.Drawing.Point(184, 328)
        Me.lbl28.Name = "lbl28"
        Me.lbl28.Size = New System.Drawing.Size(88, 16)
        Me.lbl28.TabIndex = 70
        Me.lbl28.Text = "-"
        Me.lbl28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29
        '
        Me.lbl29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl29.Location = New System.Drawing.Point(184, 344)
        Me.lbl29.Name = "lbl29"
        Me.lbl29.Size = New System.Drawing.Size(88, 16)
        Me.lbl29.TabIndex = 69
        Me.lbl29.Text = "-"
        Me.lbl29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl210
        '
        Me.lbl210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl210.Location = New System.Drawing.Point(184, 360)
        Me.lbl210.Name = "lbl210"
        Me.lbl210.Size = New System.Drawing.Size(88, 16)
        Me.lbl210.TabIndex = 68
        Me.lbl210.Text = "-"
        Me.lbl210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl211
        '
        Me.lbl211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl211.Location = New System.Drawing.Point(184, 376)
        Me.lbl211.Name = "lbl211"
        Me.lbl211.Size = New System.Drawing.Size(88, 16)
        Me.lbl211.TabIndex = 67
        Me.lbl211.Text = "-"
        Me.lbl211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20
        '
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl20.Location = New System.Drawing.Point(184, 200)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(88, 16)
        Me.lbl20.TabIndex = 66
        Me.lbl20.Text = "2. Bölge"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13
        '
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl13.Location = New System.Drawing.Point(96, 248)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(88, 16)
        Me.lbl13.TabIndex = 65
        Me.lbl13.Text = "-"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl112
        '
        Me.lbl112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl112.Location = New System.Drawing.Point(96, 392)
        Me.lbl112.Name = "lbl112"
        Me.lbl112.Size = New System.Drawing.Size(88, 16)
        Me.lbl112.TabIndex = 64
        Me.lbl112.Text = "-"
        Me.lbl112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11
        '
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl11.Location = New System.Drawing.Point(96, 216)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(88, 16)
        Me.lbl11.TabIndex = 63
        Me.lbl11.Text = "-"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12
        '
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl12.Location = New System.Drawing.Point(96, 232)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(88, 16)
        Me.lbl12.TabIndex = 62
        Me.lbl12.Text = "-"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14
        '
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl14.Location = New System.Drawing.Point(96, 264)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(88, 16)
        Me.lbl14.TabIndex = 61
        Me.lbl14.Text = "-"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15
        '
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl15.Location = New System.Drawing.Point(96, 280)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(88, 16)
        Me.lbl15.TabIndex = 60
        Me.lbl15.Text = "-"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16
        '
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl16.Location = New System.Drawing.Point(96, 296)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(88, 16)
        Me.lbl16.TabIndex = 59
        Me.lbl16.Text = "-"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17
        '
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl17.Location = New System.Drawing.Point(96, 312)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(88, 16)
        Me.lbl17.TabIndex = 58
        Me.lbl17.Text = "-"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18
        '
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl18.Location = New System.Drawing.Point(96, 328)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(88, 16)
        Me.lbl18.TabIndex = 57
        Me.lbl18.Text = "-"
        Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19
        '
        Me.lbl19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl19.Location = New System.Drawing.Point(96, 344)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(88, 16)
        Me.lbl19.TabIndex = 56
        Me.lbl19.Text = "-"
        Me.lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl110
        '
        Me.lbl110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl110.Location = New System.Drawing.Point(96, 360)
        Me.lbl110.Name = "lbl110"
        Me.lbl110.Size = New System.Drawing.Size(88, 16)
        Me.lbl110.TabIndex = 55
        Me.lbl110.Text = "-"
        Me.lbl110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl111
        '
        Me.lbl111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl111.Location = New System.Drawing.Point(96, 376)
        Me.lbl111.Name = "lbl111"
        Me.lbl111.Size = New System.Drawing.Size(88, 16)
        Me.lbl111.TabIndex = 54
        Me.lbl111.Text = "-"
        Me.lbl111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10
        '
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl10.Location = New System.Drawing.Point(96, 200)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(88, 16)
        Me.lbl10.TabIndex = 53
        Me.lbl10.Text = "1. Bölge"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(8, 392)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 16)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "Aralık"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(8, 216)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 16)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "Ocak"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(8, 232)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 16)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "Şubat"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(8, 248)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 16)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Mart"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(8, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 16)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Nisan"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(8, 280)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 16)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "Mayıs"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(8, 296)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 16)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Haziran"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(8, 312)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 16)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "Temmuz"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(8, 328)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "Ağustos"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(8, 344)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 16)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Eylül"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(8, 360)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 16)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Ekim"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(8, 376)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 16)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Kasım"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 176)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(584, 24)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Çizelge-1 : Bölgelere Göre Aylık       (Dış Sıcaklık - C  ) Değerleri"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNemYIc
        '
        Me.txtNemYIc.BackColor = System.Drawing.SystemColors.Info
        Me.txtNemYIc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtNemYIc.ForeColor = System.Drawing.Color.Red
        Me.txtNemYIc.Location = New System.Drawing.Point(276, 90)
        Me.txtNemYIc.Name = "txtNemYIc"
        Me.txtNemYIc.Size = New System.Drawing.Size(152, 21)
        Me.txtNemYIc.TabIndex = 38
        Me.txtNemYIc.Text = "60"
        Me.txtNemYIc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTYic
        '
        Me.txtTYic.BackColor = System.Drawing.SystemColors.Info
        Me.txtTYic.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtTYic.ForeColor = System.Drawing.Color.Red
        Me.txtTYic.Location = New System.Drawing.Point(276, 66)
        Me.txtTYic.Name = "txtTYic"
        Me.txtTYic.Size = New System.Drawing.Size(152, 21)
        Me.txtTYic.TabIndex = 36
        Me.txtTYic.Text = "20"
        Me.txtTYic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 200)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 16)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Aylar"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(8, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(264, 24)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Bağıl Nem                                             (%)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(8, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(264, 24)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Doymuş Su Buharı Basıncı                   (Pa)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(8, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(264, 24)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Su Buharı Kısmı Basıncı                       (Pa)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(432, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 72)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Dış Sıcaklık Değerlerine göre hesaplanacaktır."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label11.Location = New System.Drawing.Point(272, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 24)
        Me.Label11.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label9.Location = New System.Drawing.Point(272, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 24)
        Me.Label9.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label8.Location = New System.Drawing.Point(272, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 24)
        Me.Label8.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label6.Location = New System.Drawing.Point(272, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 24)
        Me.Label6.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(432, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Çizelge -1 den alınacaktır."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Hava Sıcaklığı                                       (C)   "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(584, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Yoğuşma Periyodu"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(432, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 32)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dış İklim Şartları"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "İç İklim Şartları"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBos
        '
        Me.lblBos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBos.Location = New System.Drawing.Point(8, 8)
        Me.lblBos.Name = "lblBos"
        Me.lblBos.Size = New System.Drawing.Size(264, 32)
        Me.lblBos.TabIndex = 1
        '
        'lblAlt
        '
        Me.lblAlt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlt.Location = New System.Drawing.Point(8, 8)
        Me.lblAlt.Name = "lblAlt"
        Me.lblAlt.Size = New System.Drawing.Size(584, 400)
        Me.lblAlt.TabIndex = 0
        '
        'txtDSBYic
        '
        Me.txtDSBYic.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtDSBYic.ForeColor = System.Drawing.Color.Red
        Me.txtDSBYic.Location = New System.Drawing.Point(286, 172)
        Me.txtDSBYic.Name = "txtDSBYic"
        Me.txtDSBYic.ReadOnly = True
        Me.txtDSBYic.Size = New System.Drawing.Size(152, 21)
        Me.txtDSBYic.TabIndex = 38
        Me.txtDSBYic.Text = ""
        Me.txtDSBYic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSBKBYic
        '
        Me.txtSBKBYic.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtSBKBYic.ForeColor = System.Drawing.Color.Red
        Me.txtSBKBYic.Location = New System.Drawing.Point(286, 196)
        Me.txtSBKBYic.Name = "txtSBKBYic"
        Me.txtSBKBYic.ReadOnly = True
        Me.txtSBKBYic.Size = New System.Drawing.Size(152, 21)
        Me.txtSBKBYic.TabIndex = 40
        Me.txtSBKBYic.Text = ""
        Me.txtSBKBYic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label7.Location = New System.Drawing.Point(247, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 16)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "q"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(259, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 12)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "d"
        '
        'Parametre
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(618, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtSBKBYic)
        Me.Controls.Add(Me.txtDSBYic)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnBaslik)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Parametre"
        Me.ShowInTaskbar = False
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnBaslik.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
