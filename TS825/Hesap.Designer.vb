Partial Class Hesap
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

    Friend WithEvents grpAlt As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblOcak As System.Windows.Forms.Label
    Friend WithEvents lblSubat As System.Windows.Forms.Label
    Friend WithEvents lblMart As System.Windows.Forms.Label
    Friend WithEvents lblNisan As System.Windows.Forms.Label
    Friend WithEvents lblMayis As System.Windows.Forms.Label
    Friend WithEvents lblHaziran As System.Windows.Forms.Label
    Friend WithEvents lblTemmuz As System.Windows.Forms.Label
    Friend WithEvents lblAgustos As System.Windows.Forms.Label
    Friend WithEvents lblKKO As System.Windows.Forms.Label
    Friend WithEvents lblAlt As System.Windows.Forms.Label
    Friend WithEvents lblFi As System.Windows.Forms.Label
    Friend WithEvents lblEylul As System.Windows.Forms.Label
    Friend WithEvents lblNay As System.Windows.Forms.Label
    Friend WithEvents lblAralik As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblHi As System.Windows.Forms.Label
    Friend WithEvents lblHh As System.Windows.Forms.Label
    Friend WithEvents lblEkim As System.Windows.Forms.Label
    Friend WithEvents lblKKO1 As System.Windows.Forms.Label
    Friend WithEvents lblKKO2 As System.Windows.Forms.Label
    Friend WithEvents lblKKO3 As System.Windows.Forms.Label
    Friend WithEvents lblKasim As System.Windows.Forms.Label
    Friend WithEvents lblKKO4 As System.Windows.Forms.Label
    Friend WithEvents lblKKO5 As System.Windows.Forms.Label
    Friend WithEvents lblFi1 As System.Windows.Forms.Label
    Friend WithEvents lblAylar As System.Windows.Forms.Label
    Friend WithEvents lblQAylik As System.Windows.Forms.Label
    Friend WithEvents lblKKO7 As System.Windows.Forms.Label
    Friend WithEvents lblKKO8 As System.Windows.Forms.Label
    Friend WithEvents lblKKO9 As System.Windows.Forms.Label
    Friend WithEvents lblKKO10 As System.Windows.Forms.Label
    Friend WithEvents lblKKO11 As System.Windows.Forms.Label
    Friend WithEvents lblQToplam As System.Windows.Forms.Label
    Friend WithEvents lblFIi1 As System.Windows.Forms.Label
    Friend WithEvents lblFIi As System.Windows.Forms.Label
    Friend WithEvents lblAlt2 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik1 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik2 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik3 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik4 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik5 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik7 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik8 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik9 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik10 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik11 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik12 As System.Windows.Forms.Label
    Friend WithEvents lblQAylik6 As System.Windows.Forms.Label
    Friend WithEvents lblKKO12 As System.Windows.Forms.Label
    Friend WithEvents lblHh1 As System.Windows.Forms.Label
    Friend WithEvents lblNot As System.Windows.Forms.Label
    Friend WithEvents lblHi1 As System.Windows.Forms.Label
    Friend WithEvents lblN10 As System.Windows.Forms.Label
    Friend WithEvents lblN11 As System.Windows.Forms.Label
    Friend WithEvents lblN12 As System.Windows.Forms.Label
    Friend WithEvents lblKKO6 As System.Windows.Forms.Label
    Friend WithEvents lblN2 As System.Windows.Forms.Label
    Friend WithEvents lblN3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblN4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblN5 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblN9 As System.Windows.Forms.Label
    Friend WithEvents lblN8 As System.Windows.Forms.Label
    Friend WithEvents lblN7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblN6 As System.Windows.Forms.Label
    Friend WithEvents lblN1 As System.Windows.Forms.Label
    Friend WithEvents lblFi11 As System.Windows.Forms.Label
    Friend WithEvents lblFi2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFi3 As System.Windows.Forms.Label
    Friend WithEvents lblFi4 As System.Windows.Forms.Label
    Friend WithEvents lblFi5 As System.Windows.Forms.Label
    Friend WithEvents lblFi6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFi7 As System.Windows.Forms.Label
    Friend WithEvents lblFi8 As System.Windows.Forms.Label
    Friend WithEvents lblFi9 As System.Windows.Forms.Label
    Friend WithEvents lblFi10 As System.Windows.Forms.Label
    Friend WithEvents lblFi12 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Hesap))
        Me.grpAlt = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblQToplam = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblFIi = New System.Windows.Forms.Label
        Me.lblFIi1 = New System.Windows.Forms.Label
        Me.lblQAylik6 = New System.Windows.Forms.Label
        Me.lblQAylik12 = New System.Windows.Forms.Label
        Me.lblQAylik11 = New System.Windows.Forms.Label
        Me.lblQAylik10 = New System.Windows.Forms.Label
        Me.lblQAylik9 = New System.Windows.Forms.Label
        Me.lblQAylik8 = New System.Windows.Forms.Label
        Me.lblQAylik7 = New System.Windows.Forms.Label
        Me.lblQAylik5 = New System.Windows.Forms.Label
        Me.lblQAylik4 = New System.Windows.Forms.Label
        Me.lblQAylik3 = New System.Windows.Forms.Label
        Me.lblQAylik2 = New System.Windows.Forms.Label
        Me.lblQAylik1 = New System.Windows.Forms.Label
        Me.lblHh1 = New System.Windows.Forms.Label
        Me.lblHi1 = New System.Windows.Forms.Label
        Me.lblN10 = New System.Windows.Forms.Label
        Me.lblN11 = New System.Windows.Forms.Label
        Me.lblN12 = New System.Windows.Forms.Label
        Me.lblN2 = New System.Windows.Forms.Label
        Me.lblN3 = New System.Windows.Forms.Label
        Me.lblN4 = New System.Windows.Forms.Label
        Me.lblN5 = New System.Windows.Forms.Label
        Me.lblN9 = New System.Windows.Forms.Label
        Me.lblN8 = New System.Windows.Forms.Label
        Me.lblN7 = New System.Windows.Forms.Label
        Me.lblN6 = New System.Windows.Forms.Label
        Me.lblN1 = New System.Windows.Forms.Label
        Me.lblFi11 = New System.Windows.Forms.Label
        Me.lblFi2 = New System.Windows.Forms.Label
        Me.lblFi3 = New System.Windows.Forms.Label
        Me.lblFi4 = New System.Windows.Forms.Label
        Me.lblFi5 = New System.Windows.Forms.Label
        Me.lblFi6 = New System.Windows.Forms.Label
        Me.lblFi7 = New System.Windows.Forms.Label
        Me.lblFi8 = New System.Windows.Forms.Label
        Me.lblFi9 = New System.Windows.Forms.Label
        Me.lblFi10 = New System.Windows.Forms.Label
        Me.lblFi12 = New System.Windows.Forms.Label
        Me.lblKKO6 = New System.Windows.Forms.Label
        Me.lblKKO12 = New System.Windows.Forms.Label
        Me.lblKKO11 = New System.Windows.Forms.Label
        Me.lblKKO10 = New System.Windows.Forms.Label
        Me.lblKKO9 = New System.Windows.Forms.Label
        Me.lblKKO8 = New System.Windows.Forms.Label
        Me.lblKKO7 = New System.Windows.Forms.Label
        Me.lblQAylik = New System.Windows.Forms.Label
        Me.lblFi1 = New System.Windows.Forms.Label
        Me.lblKKO5 = New System.Windows.Forms.Label
        Me.lblKKO4 = New System.Windows.Forms.Label
        Me.lblKKO3 = New System.Windows.Forms.Label
        Me.lblKKO2 = New System.Windows.Forms.Label
        Me.lblKKO1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblHh = New System.Windows.Forms.Label
        Me.lblHi = New System.Windows.Forms.Label
        Me.lblNay = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblFi = New System.Windows.Forms.Label
        Me.lblKKO = New System.Windows.Forms.Label
        Me.lblAlt = New System.Windows.Forms.Label
        Me.lblAralik = New System.Windows.Forms.Label
        Me.lblAylar = New System.Windows.Forms.Label
        Me.lblKasim = New System.Windows.Forms.Label
        Me.lblEkim = New System.Windows.Forms.Label
        Me.lblEylul = New System.Windows.Forms.Label
        Me.lblAgustos = New System.Windows.Forms.Label
        Me.lblTemmuz = New System.Windows.Forms.Label
        Me.lblHaziran = New System.Windows.Forms.Label
        Me.lblMayis = New System.Windows.Forms.Label
        Me.lblNisan = New System.Windows.Forms.Label
        Me.lblMart = New System.Windows.Forms.Label
        Me.lblSubat = New System.Windows.Forms.Label
        Me.lblOcak = New System.Windows.Forms.Label
        Me.lblAlt2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblNot = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpAlt.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAlt
        '
        Me.grpAlt.Controls.Add(Me.Panel2)
        Me.grpAlt.Controls.Add(Me.Panel1)
        Me.grpAlt.Location = New System.Drawing.Point(8, 8)
        Me.grpAlt.Name = "grpAlt"
        Me.grpAlt.Size = New System.Drawing.Size(632, 464)
        Me.grpAlt.TabIndex = 0
        Me.grpAlt.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblQToplam)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.lblFIi)
        Me.Panel2.Controls.Add(Me.lblFIi1)
        Me.Panel2.Controls.Add(Me.lblQAylik6)
        Me.Panel2.Controls.Add(Me.lblQAylik12)
        Me.Panel2.Controls.Add(Me.lblQAylik11)
        Me.Panel2.Controls.Add(Me.lblQAylik10)
        Me.Panel2.Controls.Add(Me.lblQAylik9)
        Me.Panel2.Controls.Add(Me.lblQAylik8)
        Me.Panel2.Controls.Add(Me.lblQAylik7)
        Me.Panel2.Controls.Add(Me.lblQAylik5)
        Me.Panel2.Controls.Add(Me.lblQAylik4)
        Me.Panel2.Controls.Add(Me.lblQAylik3)
        Me.Panel2.Controls.Add(Me.lblQAylik2)
        Me.Panel2.Controls.Add(Me.lblQAylik1)
        Me.Panel2.Controls.Add(Me.lblHh1)
        Me.Panel2.Controls.Add(Me.lblHi1)
        Me.Panel2.Controls.Add(Me.lblN10)
        Me.Panel2.Controls.Add(Me.lblN11)
        Me.Panel2.Controls.Add(Me.lblN12)
        Me.Panel2.Controls.Add(Me.lblN2)
        Me.Panel2.Controls.Add(Me.lblN3)
        Me.Panel2.Controls.Add(Me.lblN4)
        Me.Panel2.Controls.Add(Me.lblN5)
        Me.Panel2.Controls.Add(Me.lblN9)
        Me.Panel2.Controls.Add(Me.lblN8)
        Me.Panel2.Controls.Add(Me.lblN7)
        Me.Panel2.Controls.Add(Me.lblN6)
        Me.Panel2.Controls.Add(Me.lblN1)
        Me.Panel2.Controls.Add(Me.lblFi11)
        Me.Panel2.Controls.Add(Me.lblFi2)
        Me.Panel2.Controls.Add(Me.lblFi3)
        Me.Panel2.Controls.Add(Me.lblFi4)
        Me.Panel2.Controls.Add(Me.lblFi5)
        Me.Panel2.Controls.Add(Me.lblFi6)
        Me.Panel2.Controls.Add(Me.lblFi7)
        Me.Panel2.Controls.Add(Me.lblFi8)
        Me.Panel2.Controls.Add(Me.lblFi9)
        Me.Panel2.Controls.Add(Me.lblFi10)
        Me.Panel2.Controls.Add(Me.lblFi12)
        Me.Panel2.Controls.Add(Me.lblKKO6)
        Me.Panel2.Controls.Add(Me.lblKKO12)
        Me.Panel2.Controls.Add(Me.lblKKO11)
        Me.Panel2.Controls.Add(Me.lblKKO10)
        Me.Panel2.Controls.Add(Me.lblKKO9)
        Me.Panel2.Controls.Add(Me.lblKKO8)
        Me.Panel2.Controls.Add(Me.lblKKO7)
        Me.Panel2.Controls.Add(Me.lblQAylik)
        Me.Panel2.Controls.Add(Me.lblFi1)
        Me.Panel2.Controls.Add(Me.lblKKO5)
        Me.Panel2.Controls.Add(Me.lblKKO4)
        Me.Panel2.Controls.Add(Me.lblKKO3)
        Me.Panel2.Controls.Add(Me.lblKKO2)
        Me.Panel2.Controls.Add(Me.lblKKO1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lblHh)
        Me.Panel2.Controls.Add(Me.lblHi)
        Me.Panel2.Controls.Add(Me.lblNay)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.lblFi)
        Me.Panel2.Controls.Add(Me.lblKKO)
        Me.Panel2.Controls.Add(Me.lblAlt)
        Me.Panel2.Controls.Add(Me.lblAralik)
        Me.Panel2.Controls.Add(Me.lblAylar)
        Me.Panel2.Controls.Add(Me.lblKasim)
        Me.Panel2.Controls.Add(Me.lblEkim)
        Me.Panel2.Controls.Add(Me.lblEylul)
        Me.Panel2.Controls.Add(Me.lblAgustos)
        Me.Panel2.Controls.Add(Me.lblTemmuz)
        Me.Panel2.Controls.Add(Me.lblHaziran)
        Me.Panel2.Controls.Add(Me.lblMayis)
        Me.Panel2.Controls.Add(Me.lblNisan)
        Me.Panel2.Controls.Add(Me.lblMart)
        Me.Panel2.Controls.Add(Me.lblSubat)
        Me.Panel2.Controls.Add(Me.lblOcak)
        Me.Panel2.Controls.Add(Me.lblAlt2)
        Me.Panel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Panel2.Location = New System.Drawing.Point(8, 72)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(616, 384)
        Me.Panel2.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(554, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 12)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "aylık"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(184, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 12)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "h"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(120, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 11)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "i"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Info
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(384, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "Toplam             :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQToplam
        '
        Me.lblQToplam.BackColor = System.Drawing.SystemColors.Info
        Me.lblQToplam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQToplam.ForeColor = System.Drawing.Color.Red
        Me.lblQToplam.Location = New System.Drawing.Point(512, 344)
        Me.lblQToplam.Name = "lblQToplam"
        Me.lblQToplam.Size = New System.Drawing.Size(88, 24)
        Me.lblQToplam.TabIndex = 112
        Me.lblQToplam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(340, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 16)
        Me.Label16.TabIndex = 111
        Me.Label16.Text = "i,ay"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFIi
        '
        Me.lblFIi.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblFIi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFIi.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblFIi.Location = New System.Drawing.Point(312, 8)
        Me.lblFIi.Name = "lblFIi"
        Me.lblFIi.Size = New System.Drawing.Size(64, 24)
        Me.lblFIi.TabIndex = 110
        Me.lblFIi.Text = "  Q"
        Me.lblFIi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFIi1
        '
        Me.lblFIi1.BackColor = System.Drawing.SystemColors.Info
        Me.lblFIi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFIi1.ForeColor = System.Drawing.Color.Red
        Me.lblFIi1.Location = New System.Drawing.Point(312, 48)
        Me.lblFIi1.Name = "lblFIi1"
        Me.lblFIi1.Size = New System.Drawing.Size(64, 288)
        Me.lblFIi1.TabIndex = 98
        Me.lblFIi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik6
        '
        Me.lblQAylik6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik6.Location = New System.Drawing.Point(512, 168)
        Me.lblQAylik6.Name = "lblQAylik6"
        Me.lblQAylik6.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik6.TabIndex = 96
        Me.lblQAylik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik12
        '
        Me.lblQAylik12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik12.Location = New System.Drawing.Point(512, 312)
        Me.lblQAylik12.Name = "lblQAylik12"
        Me.lblQAylik12.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik12.TabIndex = 95
        Me.lblQAylik12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik11
        '
        Me.lblQAylik11.BackColor = System.Drawing.SystemColors.Info
        Me.lblQAylik11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik11.ForeColor = System.Drawing.Color.Red
        Me.lblQAylik11.Location = New System.Drawing.Point(512, 288)
        Me.lblQAylik11.Name = "lblQAylik11"
        Me.lblQAylik11.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik11.TabIndex = 94
        Me.lblQAylik11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik10
        '
        Me.lblQAylik10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik10.Location = New System.Drawing.Point(512, 264)
        Me.lblQAylik10.Name = "lblQAylik10"
        Me.lblQAylik10.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik10.TabIndex = 93
        Me.lblQAylik10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik9
        '
        Me.lblQAylik9.BackColor = System.Drawing.SystemColors.Info
        Me.lblQAylik9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik9.ForeColor = System.Drawing.Color.Red
        Me.lblQAylik9.Location = New System.Drawing.Point(512, 240)
        Me.lblQAylik9.Name = "lblQAylik9"
        Me.lblQAylik9.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik9.TabIndex = 92
        Me.lblQAylik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik8
        '
        Me.lblQAylik8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik8.Location = New System.Drawing.Point(512, 216)
        Me.lblQAylik8.Name = "lblQAylik8"
        Me.lblQAylik8.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik8.TabIndex = 91
        Me.lblQAylik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik7
        '
        Me.lblQAylik7.BackColor = System.Drawing.SystemColors.Info
        Me.lblQAylik7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik7.ForeColor = System.Drawing.Color.Red
        Me.lblQAylik7.Location = New System.Drawing.Point(512, 192)
        Me.lblQAylik7.Name = "lblQAylik7"
        Me.lblQAylik7.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik7.TabIndex = 90
        Me.lblQAylik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik5
        '
        Me.lblQAylik5.BackColor = System.Drawing.SystemColors.Info
        Me.lblQAylik5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik5.ForeColor = System.Drawing.Color.Red
        Me.lblQAylik5.Location = New System.Drawing.Point(512, 144)
        Me.lblQAylik5.Name = "lblQAylik5"
        Me.lblQAylik5.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik5.TabIndex = 89
        Me.lblQAylik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik4
        '
        Me.lblQAylik4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik4.Location = New System.Drawing.Point(512, 120)
        Me.lblQAylik4.Name = "lblQAylik4"
        Me.lblQAylik4.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik4.TabIndex = 88
        Me.lblQAylik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik3
        '
        Me.lblQAylik3.BackColor = System.Drawing.SystemColors.Info
        Me.lblQAylik3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik3.ForeColor = System.Drawing.Color.Red
        Me.lblQAylik3.Location = New System.Drawing.Point(512, 96)
        Me.lblQAylik3.Name = "lblQAylik3"
        Me.lblQAylik3.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik3.TabIndex = 87
        Me.lblQAylik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik2
        '
        Me.lblQAylik2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik2.Location = New System.Drawing.Point(512, 72)
        Me.lblQAylik2.Name = "lblQAylik2"
        Me.lblQAylik2.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik2.TabIndex = 86
        Me.lblQAylik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik1
        '
        Me.lblQAylik1.BackColor = System.Drawing.SystemColors.Info
        Me.lblQAylik1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik1.ForeColor = System.Drawing.Color.Red
        Me.lblQAylik1.Location = New System.Drawing.Point(512, 48)
        Me.lblQAylik1.Name = "lblQAylik1"
        Me.lblQAylik1.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik1.TabIndex = 85
        Me.lblQAylik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHh1
        '
        Me.lblHh1.BackColor = System.Drawing.SystemColors.Info
        Me.lblHh1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHh1.ForeColor = System.Drawing.Color.Red
        Me.lblHh1.Location = New System.Drawing.Point(152, 48)
        Me.lblHh1.Name = "lblHh1"
        Me.lblHh1.Size = New System.Drawing.Size(56, 288)
        Me.lblHh1.TabIndex = 73
        Me.lblHh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHi1
        '
        Me.lblHi1.BackColor = System.Drawing.SystemColors.Info
        Me.lblHi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHi1.ForeColor = System.Drawing.Color.Red
        Me.lblHi1.Location = New System.Drawing.Point(88, 48)
        Me.lblHi1.Name = "lblHi1"
        Me.lblHi1.Size = New System.Drawing.Size(56, 288)
        Me.lblHi1.TabIndex = 61
        Me.lblHi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN10
        '
        Me.lblN10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN10.Location = New System.Drawing.Point(456, 264)
        Me.lblN10.Name = "lblN10"
        Me.lblN10.Size = New System.Drawing.Size(48, 24)
        Me.lblN10.TabIndex = 60
        Me.lblN10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN11
        '
        Me.lblN11.BackColor = System.Drawing.SystemColors.Info
        Me.lblN11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN11.ForeColor = System.Drawing.Color.Red
        Me.lblN11.Location = New System.Drawing.Point(456, 288)
        Me.lblN11.Name = "lblN11"
        Me.lblN11.Size = New System.Drawing.Size(48, 24)
        Me.lblN11.TabIndex = 59
        Me.lblN11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN12
        '
        Me.lblN12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN12.Location = New System.Drawing.Point(456, 312)
        Me.lblN12.Name = "lblN12"
        Me.lblN12.Size = New System.Drawing.Size(48, 24)
        Me.lblN12.TabIndex = 58
        Me.lblN12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN2
        '
        Me.lblN2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN2.Location = New System.Drawing.Point(456, 72)
        Me.lblN2.Name = "lblN2"
        Me.lblN2.Size = New System.Drawing.Size(48, 24)
        Me.lblN2.TabIndex = 57
        Me.lblN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN3
        '
        Me.lblN3.BackColor = System.Drawing.SystemColors.Info
        Me.lblN3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN3.ForeColor = System.Drawing.Color.Red
        Me.lblN3.Location = New System.Drawing.Point(456, 96)
        Me.lblN3.Name = "lblN3"
        Me.lblN3.Size = New System.Drawing.Size(48, 24)
        Me.lblN3.TabIndex = 56
        Me.lblN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN4
        '
        Me.lblN4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN4.Location = New System.Drawing.Point(456, 120)
        Me.lblN4.Name = "lblN4"
        Me.lblN4.Size = New System.Drawing.Size(48, 24)
        Me.lblN4.TabIndex = 55
        Me.lblN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN5
        '
        Me.lblN5.BackColor = System.Drawing.SystemColors.Info
        Me.lblN5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN5.ForeColor = System.Drawing.Color.Red
        Me.lblN5.Location = New System.Drawing.Point(456, 144)
        Me.lblN5.Name = "lblN5"
        Me.lblN5.Size = New System.Drawing.Size(48, 24)
        Me.lblN5.TabIndex = 54
        Me.lblN5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN9
        '
        Me.lblN9.BackColor = System.Drawing.SystemColors.Info
        Me.lblN9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN9.ForeColor = System.Drawing.Color.Red
        Me.lblN9.Location = New System.Drawing.Point(456, 240)
        Me.lblN9.Name = "lblN9"
        Me.lblN9.Size = New System.Drawing.Size(48, 24)
        Me.lblN9.TabIndex = 53
        Me.lblN9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN8
        '
        Me.lblN8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN8.Location = New System.Drawing.Point(456, 216)
        Me.lblN8.Name = "lblN8"
        Me.lblN8.Size = New System.Drawing.Size(48, 24)
        Me.lblN8.TabIndex = 52
        Me.lblN8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN7
        '
        Me.lblN7.BackColor = System.Drawing.SystemColors.Info
        Me.lblN7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN7.ForeColor = System.Drawing.Color.Red
        Me.lblN7.Location = New System.Drawing.Point(456, 192)
        Me.lblN7.Name = "lblN7"
        Me.lblN7.Size = New System.Drawing.Size(48, 24)
        Me.lblN7.TabIndex = 51
        Me.lblN7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN6
        '
        Me.lblN6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN6.Location = New System.Drawing.Point(456, 168)
        Me.lblN6.Name = "lblN6"
        Me.lblN6.Size = New System.Drawing.Size(48, 24)
        Me.lblN6.TabIndex = 50
        Me.lblN6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN1
        '
        Me.lblN1.BackColor = System.Drawing.SystemColors.Info
        Me.lblN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN1.ForeColor = System.Drawing.Color.Red
        Me.lblN1.Location = New System.Drawing.Point(456, 48)
        Me.lblN1.Name = "lblN1"
        Me.lblN1.Size = New System.Drawing.Size(48, 24)
        Me.lblN1.TabIndex = 49
        Me.lblN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi11
        '
        Me.lblFi11.BackColor = System.Drawing.SystemColors.Info
        Me.lblFi11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi11.ForeColor = System.Drawing.Color.Red
        Me.lblFi11.Location = New System.Drawing.Point(216, 288)
        Me.lblFi11.Name = "lblFi11"
        Me.lblFi11.Size = New System.Drawing.Size(88, 24)
        Me.lblFi11.TabIndex = 48
        Me.lblFi11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi2
        '
        Me.lblFi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi2.Location = New System.Drawing.Point(216, 72)
        Me.lblFi2.Name = "lblFi2"
        Me.lblFi2.Size = New System.Drawing.Size(88, 24)
        Me.lblFi2.TabIndex = 47
        Me.lblFi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi3
        '
        Me.lblFi3.BackColor = System.Drawing.SystemColors.Info
        Me.lblFi3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi3.ForeColor = System.Drawing.Color.Red
        Me.lblFi3.Location = New System.Drawing.Point(216, 96)
        Me.lblFi3.Name = "lblFi3"
        Me.lblFi3.Size = New System.Drawing.Size(88, 24)
        Me.lblFi3.TabIndex = 46
        Me.lblFi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi4
        '
        Me.lblFi4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi4.Location = New System.Drawing.Point(216, 120)
        Me.lblFi4.Name = "lblFi4"
        Me.lblFi4.Size = New System.Drawing.Size(88, 24)
        Me.lblFi4.TabIndex = 45
        Me.lblFi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi5
        '
        Me.lblFi5.BackColor = System.Drawing.SystemColors.Info
        Me.lblFi5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi5.ForeColor = System.Drawing.Color.Red
        Me.lblFi5.Location = New System.Drawing.Point(216, 144)
        Me.lblFi5.Name = "lblFi5"
        Me.lblFi5.Size = New System.Drawing.Size(88, 24)
        Me.lblFi5.TabIndex = 44
        Me.lblFi5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi6
        '
        Me.lblFi6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi6.Location = New System.Drawing.Point(216, 168)
        Me.lblFi6.Name = "lblFi6"
        Me.lblFi6.Size = New System.Drawing.Size(88, 24)
        Me.lblFi6.TabIndex = 43
        Me.lblFi6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi7
        '
        Me.lblFi7.BackColor = System.Drawing.SystemColors.Info
        Me.lblFi7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi7.ForeColor = System.Drawing.Color.Red
        Me.lblFi7.Location = New System.Drawing.Point(216, 192)
        Me.lblFi7.Name = "lblFi7"
        Me.lblFi7.Size = New System.Drawing.Size(88, 24)
        Me.lblFi7.TabIndex = 42
        Me.lblFi7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi8
        '
        Me.lblFi8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi8.Location = New System.Drawing.Point(216, 216)
        Me.lblFi8.Name = "lblFi8"
        Me.lblFi8.Size = New System.Drawing.Size(88, 24)
        Me.lblFi8.TabIndex = 41
        Me.lblFi8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi9
        '
        Me.lblFi9.BackColor = System.Drawing.SystemColors.Info
        Me.lblFi9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi9.ForeColor = System.Drawing.Color.Red
        Me.lblFi9.Location = New System.Drawing.Point(216, 240)
        Me.lblFi9.Name = "lblFi9"
        Me.lblFi9.Size = New System.Drawing.Size(88, 24)
        Me.lblFi9.TabIndex = 40
        Me.lblFi9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi10
        '
        Me.lblFi10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi10.Location = New System.Drawing.Point(216, 264)
        Me.lblFi10.Name = "lblFi10"
        Me.lblFi10.Size = New System.Drawing.Size(88, 24)
        Me.lblFi10.TabIndex = 39
        Me.lblFi10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFi12
        '
        Me.lblFi12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi12.Location = New System.Drawing.Point(216, 312)
        Me.lblFi12.Name = "lblFi12"
        Me.lblFi12.Size = New System.Drawing.Size(88, 24)
        Me.lblFi12.TabIndex = 38
        Me.lblFi12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO6
        '
        Me.lblKKO6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO6.Location = New System.Drawing.Point(384, 168)
        Me.lblKKO6.Name = "lblKKO6"
        Me.lblKKO6.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO6.TabIndex = 37
        Me.lblKKO6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO12
        '
        Me.lblKKO12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO12.Location = New System.Drawing.Point(384, 312)
        Me.lblKKO12.Name = "lblKKO12"
        Me.lblKKO12.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO12.TabIndex = 34
        Me.lblKKO12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO11
        '
        Me.lblKKO11.BackColor = System.Drawing.SystemColors.Info
        Me.lblKKO11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO11.ForeColor = System.Drawing.Color.Red
        Me.lblKKO11.Location = New System.Drawing.Point(384, 288)
        Me.lblKKO11.Name = "lblKKO11"
        Me.lblKKO11.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO11.TabIndex = 33
        Me.lblKKO11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO10
        '
        Me.lblKKO10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO10.Location = New System.Drawing.Point(384, 264)
        Me.lblKKO10.Name = "lblKKO10"
        Me.lblKKO10.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO10.TabIndex = 32
        Me.lblKKO10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO9
        '
        Me.lblKKO9.BackColor = System.Drawing.SystemColors.Info
        Me.lblKKO9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO9.ForeColor = System.Drawing.Color.Red
        Me.lblKKO9.Location = New System.Drawing.Point(384, 240)
        Me.lblKKO9.Name = "lblKKO9"
        Me.lblKKO9.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO9.TabIndex = 31
        Me.lblKKO9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO8
        '
        Me.lblKKO8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO8.Location = New System.Drawing.Point(384, 216)
        Me.lblKKO8.Name = "lblKKO8"
        Me.lblKKO8.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO8.TabIndex = 30
        Me.lblKKO8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO7
        '
        Me.lblKKO7.BackColor = System.Drawing.SystemColors.Info
        Me.lblKKO7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO7.ForeColor = System.Drawing.Color.Red
        Me.lblKKO7.Location = New System.Drawing.Point(384, 192)
        Me.lblKKO7.Name = "lblKKO7"
        Me.lblKKO7.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO7.TabIndex = 29
        Me.lblKKO7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQAylik
        '
        Me.lblQAylik.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblQAylik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQAylik.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQAylik.Location = New System.Drawing.Point(512, 8)
        Me.lblQAylik.Name = "lblQAylik"
        Me.lblQAylik.Size = New System.Drawing.Size(88, 24)
        Me.lblQAylik.TabIndex = 28
        Me.lblQAylik.Text = "    Q"
        Me.lblQAylik.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFi1
        '
        Me.lblFi1.BackColor = System.Drawing.SystemColors.Info
        Me.lblFi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi1.ForeColor = System.Drawing.Color.Red
        Me.lblFi1.Location = New System.Drawing.Point(216, 48)
        Me.lblFi1.Name = "lblFi1"
        Me.lblFi1.Size = New System.Drawing.Size(88, 24)
        Me.lblFi1.TabIndex = 27
        Me.lblFi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO5
        '
        Me.lblKKO5.BackColor = System.Drawing.SystemColors.Info
        Me.lblKKO5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO5.ForeColor = System.Drawing.Color.Red
        Me.lblKKO5.Location = New System.Drawing.Point(384, 144)
        Me.lblKKO5.Name = "lblKKO5"
        Me.lblKKO5.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO5.TabIndex = 26
        Me.lblKKO5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO4
        '
        Me.lblKKO4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO4.Location = New System.Drawing.Point(384, 120)
        Me.lblKKO4.Name = "lblKKO4"
        Me.lblKKO4.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO4.TabIndex = 25
        Me.lblKKO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO3
        '
        Me.lblKKO3.BackColor = System.Drawing.SystemColors.Info
        Me.lblKKO3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO3.ForeColor = System.Drawing.Color.Red
        Me.lblKKO3.Location = New System.Drawing.Point(384, 96)
        Me.lblKKO3.Name = "lblKKO3"
        Me.lblKKO3.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO3.TabIndex = 24
        Me.lblKKO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO2
        '
        Me.lblKKO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO2.Location = New System.Drawing.Point(384, 72)
        Me.lblKKO2.Name = "lblKKO2"
        Me.lblKKO2.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO2.TabIndex = 23
        Me.lblKKO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKKO1
        '
        Me.lblKKO1.BackColor = System.Drawing.SystemColors.Info
        Me.lblKKO1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO1.ForeColor = System.Drawing.Color.Red
        Me.lblKKO1.Location = New System.Drawing.Point(384, 48)
        Me.lblKKO1.Name = "lblKKO1"
        Me.lblKKO1.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO1.TabIndex = 22
        Me.lblKKO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(480, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "ay"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(426, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "ay"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHh
        '
        Me.lblHh.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblHh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHh.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblHh.Location = New System.Drawing.Point(152, 8)
        Me.lblHh.Name = "lblHh"
        Me.lblHh.Size = New System.Drawing.Size(56, 24)
        Me.lblHh.TabIndex = 19
        Me.lblHh.Text = "H"
        Me.lblHh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHi
        '
        Me.lblHi.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblHi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblHi.Location = New System.Drawing.Point(88, 8)
        Me.lblHi.Name = "lblHi"
        Me.lblHi.Size = New System.Drawing.Size(56, 24)
        Me.lblHi.TabIndex = 18
        Me.lblHi.Text = "H"
        Me.lblHi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNay
        '
        Me.lblNay.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblNay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNay.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblNay.Location = New System.Drawing.Point(456, 8)
        Me.lblNay.Name = "lblNay"
        Me.lblNay.Size = New System.Drawing.Size(48, 24)
        Me.lblNay.TabIndex = 17
        Me.lblNay.Text = "  m"
        Me.lblNay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(258, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "g,ay"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFi
        '
        Me.lblFi.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblFi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFi.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblFi.Location = New System.Drawing.Point(216, 8)
        Me.lblFi.Name = "lblFi"
        Me.lblFi.Size = New System.Drawing.Size(88, 24)
        Me.lblFi.TabIndex = 15
        Me.lblFi.Text = "    Q"
        Me.lblFi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKKO
        '
        Me.lblKKO.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblKKO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKKO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblKKO.Location = New System.Drawing.Point(384, 8)
        Me.lblKKO.Name = "lblKKO"
        Me.lblKKO.Size = New System.Drawing.Size(64, 24)
        Me.lblKKO.TabIndex = 14
        Me.lblKKO.Text = "   KKO"
        Me.lblKKO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlt
        '
        Me.lblAlt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAlt.Location = New System.Drawing.Point(88, 40)
        Me.lblAlt.Name = "lblAlt"
        Me.lblAlt.Size = New System.Drawing.Size(524, 336)
        Me.lblAlt.TabIndex = 13
        Me.lblAlt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAralik
        '
        Me.lblAralik.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblAralik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAralik.Location = New System.Drawing.Point(12, 312)
        Me.lblAralik.Name = "lblAralik"
        Me.lblAralik.Size = New System.Drawing.Size(68, 24)
        Me.lblAralik.TabIndex = 12
        Me.lblAralik.Text = "Aralık"
        Me.lblAralik.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAylar
        '
        Me.lblAylar.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblAylar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAylar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAylar.Location = New System.Drawing.Point(8, 8)
        Me.lblAylar.Name = "lblAylar"
        Me.lblAylar.Size = New System.Drawing.Size(72, 24)
        Me.lblAylar.TabIndex = 11
        Me.lblAylar.Text = "Aylar"
        Me.lblAylar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKasim
        '
        Me.lblKasim.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblKasim.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKasim.Location = New System.Drawing.Point(12, 288)
        Me.lblKasim.Name = "lblKasim"
        Me.lblKasim.Size = New System.Drawing.Size(68, 24)
        Me.lblKasim.TabIndex = 10
        Me.lblKasim.Text = "Kasım"
        Me.lblKasim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEkim
        '
        Me.lblEkim.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblEkim.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEkim.Location = New System.Drawing.Point(12, 264)
        Me.lblEkim.Name = "lblEkim"
        Me.lblEkim.Size = New System.Drawing.Size(68, 24)
        Me.lblEkim.TabIndex = 9
        Me.lblEkim.Text = "Ekim"
        Me.lblEkim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEylul
        '
        Me.lblEylul.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblEylul.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEylul.Location = New System.Drawing.Point(12, 240)
        Me.lblEylul.Name = "lblEylul"
        Me.lblEylul.Size = New System.Drawing.Size(68, 24)
        Me.lblEylul.TabIndex = 8
        Me.lblEylul.Text = "Eylül"
        Me.lblEylul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAgustos
        '
        Me.lblAgustos.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblAgustos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAgustos.Location = New System.Drawing.Point(12, 216)
        Me.lblAgustos.Name = "lblAgustos"
        Me.lblAgustos.Size = New System.Drawing.Size(68, 24)
        Me.lblAgustos.TabIndex = 7
        Me.lblAgustos.Text = "Ağustos"
        Me.lblAgustos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTemmuz
        '
        Me.lblTemmuz.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblTemmuz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTemmuz.Location = New System.Drawing.Point(12, 192)
        Me.lblTemmuz.Name = "lblTemmuz"
        Me.lblTemmuz.Size = New System.Drawing.Size(68, 24)
        Me.lblTemmuz.TabIndex = 6
        Me.lblTemmuz.Text = "Temmuz"
        Me.lblTemmuz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHaziran
        '
        Me.lblHaziran.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblHaziran.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHaziran.Location = New System.Drawing.Point(12, 168)
        Me.lblHaziran.Name = "lblHaziran"
        Me.lblHaziran.Size = New System.Drawing.Size(68, 24)
        Me.lblHaziran.TabIndex = 5
        Me.lblHaziran.Text = "Haziran"
        Me.lblHaziran.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMayis
        '
        Me.lblMayis.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblMayis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMayis.Location = New System.Drawing.Point(12, 144)
        Me.lblMayis.Name = "lblMayis"
        Me.lblMayis.Size = New System.Drawing.Size(68, 24)
        Me.lblMayis.TabIndex = 4
        Me.lblMayis.Text = "Mayis"
        Me.lblMayis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNisan
        '
        Me.lblNisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblNisan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNisan.Location = New System.Drawing.Point(12, 120)
        Me.lblNisan.Name = "lblNisan"
        Me.lblNisan.Size = New System.Drawing.Size(68, 24)
        Me.lblNisan.TabIndex = 3
        Me.lblNisan.Text = "Nisan"
        Me.lblNisan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMart
        '
        Me.lblMart.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblMart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMart.Location = New System.Drawing.Point(12, 96)
        Me.lblMart.Name = "lblMart"
        Me.lblMart.Size = New System.Drawing.Size(68, 24)
        Me.lblMart.TabIndex = 2
        Me.lblMart.Text = "Mart"
        Me.lblMart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSubat
        '
        Me.lblSubat.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblSubat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSubat.Location = New System.Drawing.Point(12, 72)
        Me.lblSubat.Name = "lblSubat"
        Me.lblSubat.Size = New System.Drawing.Size(68, 24)
        Me.lblSubat.TabIndex = 1
        Me.lblSubat.Text = "Şubat"
        Me.lblSubat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOcak
        '
        Me.lblOcak.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblOcak.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOcak.Location = New System.Drawing.Point(12, 48)
        Me.lblOcak.Name = "lblOcak"
        Me.lblOcak.Size = New System.Drawing.Size(68, 24)
        Me.lblOcak.TabIndex = 0
        Me.lblOcak.Text = "Ocak"
        Me.lblOcak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlt2
        '
        Me.lblAlt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAlt2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAlt2.Location = New System.Drawing.Point(8, 40)
        Me.lblAlt2.Name = "lblAlt2"
        Me.lblAlt2.Size = New System.Drawing.Size(76, 336)
        Me.lblAlt2.TabIndex = 97
        Me.lblAlt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lblNot)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(8, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(616, 48)
        Me.Panel1.TabIndex = 0
        '
        'lblNot
        '
        Me.lblNot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblNot.ForeColor = System.Drawing.Color.Brown
        Me.lblNot.Location = New System.Drawing.Point(8, 28)
        Me.lblNot.Name = "lblNot"
        Me.lblNot.Size = New System.Drawing.Size(536, 16)
        Me.lblNot.TabIndex = 1
        Me.lblNot.Text = "(*) Hesaplamalar ile ilgili ayrıntılı rapora Çizelgeler bölünmünden ulaşabilirsini" & _
            "z."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(128, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " Hesap Bilgi Özeti"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hesap
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(650, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpAlt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Hesap"
        Me.ShowInTaskbar = False
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpAlt.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
