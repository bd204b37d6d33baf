Partial Public Class SonucCizelgesiCift
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SonucCizelgesiCift))
        Me.l5 = New System.Windows.Forms.Label
        Me.l7 = New System.Windows.Forms.Label
        Me.l6 = New System.Windows.Forms.Label
        Me.lblmyTII12 = New System.Windows.Forms.Label
        Me.lblmyTII11 = New System.Windows.Forms.Label
        Me.lblmyTII10 = New System.Windows.Forms.Label
        Me.lblmyTII9 = New System.Windows.Forms.Label
        Me.lblmyTII8 = New System.Windows.Forms.Label
        Me.lblmyTII7 = New System.Windows.Forms.Label
        Me.lblmyTII6 = New System.Windows.Forms.Label
        Me.lblmyTII5 = New System.Windows.Forms.Label
        Me.lblmyTII4 = New System.Windows.Forms.Label
        Me.lblmyTII3 = New System.Windows.Forms.Label
        Me.lblmyTII2 = New System.Windows.Forms.Label
        Me.lblmyTII1 = New System.Windows.Forms.Label
        Me.l2 = New System.Windows.Forms.Label
        Me.l4 = New System.Windows.Forms.Label
        Me.l3 = New System.Windows.Forms.Label
        Me.lblmyII12 = New System.Windows.Forms.Label
        Me.lblmyII11 = New System.Windows.Forms.Label
        Me.lblmyII10 = New System.Windows.Forms.Label
        Me.lblmyII9 = New System.Windows.Forms.Label
        Me.lblmyII8 = New System.Windows.Forms.Label
        Me.lblmyII7 = New System.Windows.Forms.Label
        Me.lblmyII6 = New System.Windows.Forms.Label
        Me.lblmyII5 = New System.Windows.Forms.Label
        Me.lblmyII4 = New System.Windows.Forms.Label
        Me.lblmyII3 = New System.Windows.Forms.Label
        Me.lblmyII2 = New System.Windows.Forms.Label
        Me.lblmyII1 = New System.Windows.Forms.Label
        Me.l1 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblmyT12 = New System.Windows.Forms.Label
        Me.lblmyT11 = New System.Windows.Forms.Label
        Me.lblmyT10 = New System.Windows.Forms.Label
        Me.lblmyT9 = New System.Windows.Forms.Label
        Me.lblmyT8 = New System.Windows.Forms.Label
        Me.lblmyT7 = New System.Windows.Forms.Label
        Me.lblmyT6 = New System.Windows.Forms.Label
        Me.lblmyT5 = New System.Windows.Forms.Label
        Me.lblmyT4 = New System.Windows.Forms.Label
        Me.lblmyT3 = New System.Windows.Forms.Label
        Me.lblmyT2 = New System.Windows.Forms.Label
        Me.lblmyT1 = New System.Windows.Forms.Label
        Me.lblmy12 = New System.Windows.Forms.Label
        Me.lblmy11 = New System.Windows.Forms.Label
        Me.lblmy10 = New System.Windows.Forms.Label
        Me.lblmy9 = New System.Windows.Forms.Label
        Me.lblmy8 = New System.Windows.Forms.Label
        Me.lblmy7 = New System.Windows.Forms.Label
        Me.lblmy6 = New System.Windows.Forms.Label
        Me.lblmy5 = New System.Windows.Forms.Label
        Me.lblmy4 = New System.Windows.Forms.Label
        Me.lblmy3 = New System.Windows.Forms.Label
        Me.lblmy2 = New System.Windows.Forms.Label
        Me.lblmy1 = New System.Windows.Forms.Label
        Me.lblN12 = New System.Windows.Forms.Label
        Me.lblN11 = New System.Windows.Forms.Label
        Me.lblN10 = New System.Windows.Forms.Label
        Me.lblN9 = New System.Windows.Forms.Label
        Me.lblN8 = New System.Windows.Forms.Label
        Me.lblN7 = New System.Windows.Forms.Label
        Me.lblN6 = New System.Windows.Forms.Label
        Me.lblN5 = New System.Windows.Forms.Label
        Me.lblN4 = New System.Windows.Forms.Label
        Me.lblN3 = New System.Windows.Forms.Label
        Me.lblN2 = New System.Windows.Forms.Label
        Me.lblN1 = New System.Windows.Forms.Label
        Me.lblT12 = New System.Windows.Forms.Label
        Me.lblT11 = New System.Windows.Forms.Label
        Me.lblT10 = New System.Windows.Forms.Label
        Me.lblT9 = New System.Windows.Forms.Label
        Me.lblT8 = New System.Windows.Forms.Label
        Me.lblT7 = New System.Windows.Forms.Label
        Me.lblT6 = New System.Windows.Forms.Label
        Me.lblT5 = New System.Windows.Forms.Label
        Me.lblT4 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblAy12 = New System.Windows.Forms.Label
        Me.lblAy11 = New System.Windows.Forms.Label
        Me.lblAy10 = New System.Windows.Forms.Label
        Me.lblAy9 = New System.Windows.Forms.Label
        Me.lblAy8 = New System.Windows.Forms.Label
        Me.lblAy7 = New System.Windows.Forms.Label
        Me.lblAy6 = New System.Windows.Forms.Label
        Me.lblAy5 = New System.Windows.Forms.Label
        Me.lblAy4 = New System.Windows.Forms.Label
        Me.lblAy3 = New System.Windows.Forms.Label
        Me.lblAy2 = New System.Windows.Forms.Label
        Me.lblAy1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnYazdir = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'l5
        '
        Me.l5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l5.Location = New System.Drawing.Point(589, 76)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(8, 16)
        Me.l5.TabIndex = 227
        Me.l5.Text = "y"
        '
        'l7
        '
        Me.l7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l7.Location = New System.Drawing.Point(576, 87)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(72, 12)
        Me.l7.TabIndex = 226
        Me.l7.Text = " (Kümülatif)"
        Me.l7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l6
        '
        Me.l6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l6.Location = New System.Drawing.Point(637, 71)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(8, 9)
        Me.l6.TabIndex = 225
        Me.l6.Text = "2"
        '
        'lblmyTII12
        '
        Me.lblmyTII12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII12.Location = New System.Drawing.Point(568, 367)
        Me.lblmyTII12.Name = "lblmyTII12"
        Me.lblmyTII12.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII12.TabIndex = 224
        Me.lblmyTII12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII11
        '
        Me.lblmyTII11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII11.Location = New System.Drawing.Point(568, 343)
        Me.lblmyTII11.Name = "lblmyTII11"
        Me.lblmyTII11.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII11.TabIndex = 223
        Me.lblmyTII11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII10
        '
        Me.lblmyTII10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII10.Location = New System.Drawing.Point(568, 319)
        Me.lblmyTII10.Name = "lblmyTII10"
        Me.lblmyTII10.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII10.TabIndex = 222
        Me.lblmyTII10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII9
        '
        Me.lblmyTII9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII9.Location = New System.Drawing.Point(568, 295)
        Me.lblmyTII9.Name = "lblmyTII9"
        Me.lblmyTII9.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII9.TabIndex = 221
        Me.lblmyTII9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII8
        '
        Me.lblmyTII8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII8.Location = New System.Drawing.Point(568, 271)
        Me.lblmyTII8.Name = "lblmyTII8"
        Me.lblmyTII8.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII8.TabIndex = 220
        Me.lblmyTII8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII7
        '
        Me.lblmyTII7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII7.Location = New System.Drawing.Point(568, 247)
        Me.lblmyTII7.Name = "lblmyTII7"
        Me.lblmyTII7.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII7.TabIndex = 219
        Me.lblmyTII7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII6
        '
        Me.lblmyTII6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII6.Location = New System.Drawing.Point(568, 223)
        Me.lblmyTII6.Name = "lblmyTII6"
        Me.lblmyTII6.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII6.TabIndex = 218
        Me.lblmyTII6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII5
        '
        Me.lblmyTII5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII5.Location = New System.Drawing.Point(568, 199)
        Me.lblmyTII5.Name = "lblmyTII5"
        Me.lblmyTII5.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII5.TabIndex = 217
        Me.lblmyTII5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII4
        '
        Me.lblmyTII4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII4.Location = New System.Drawing.Point(568, 175)
        Me.lblmyTII4.Name = "lblmyTII4"
        Me.lblmyTII4.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII4.TabIndex = 216
        Me.lblmyTII4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII3
        '
        Me.lblmyTII3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII3.Location = New System.Drawing.Point(568, 151)
        Me.lblmyTII3.Name = "lblmyTII3"
        Me.lblmyTII3.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII3.TabIndex = 215
        Me.lblmyTII3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII2
        '
        Me.lblmyTII2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII2.Location = New System.Drawing.Point(568, 127)
        Me.lblmyTII2.Name = "lblmyTII2"
        Me.lblmyTII2.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII2.TabIndex = 214
        Me.lblmyTII2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyTII1
        '
        Me.lblmyTII1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyTII1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyTII1.Location = New System.Drawing.Point(568, 103)
        Me.lblmyTII1.Name = "lblmyTII1"
        Me.lblmyTII1.Size = New System.Drawing.Size(88, 25)
        Me.lblmyTII1.TabIndex = 213
        Me.lblmyTII1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l2
        '
        Me.l2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l2.Location = New System.Drawing.Point(568, 55)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(88, 48)
        Me.l2.TabIndex = 212
        Me.l2.Text = "m     (kg/m   )"
        Me.l2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l4
        '
        Me.l4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l4.Location = New System.Drawing.Point(549, 71)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(8, 16)
        Me.l4.TabIndex = 211
        Me.l4.Text = "2"
        '
        'l3
        '
        Me.l3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l3.Location = New System.Drawing.Point(500, 78)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(8, 16)
        Me.l3.TabIndex = 210
        Me.l3.Text = "y"
        '
        'lblmyII12
        '
        Me.lblmyII12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII12.Location = New System.Drawing.Point(480, 367)
        Me.lblmyII12.Name = "lblmyII12"
        Me.lblmyII12.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII12.TabIndex = 209
        Me.lblmyII12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII11
        '
        Me.lblmyII11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII11.Location = New System.Drawing.Point(480, 343)
        Me.lblmyII11.Name = "lblmyII11"
        Me.lblmyII11.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII11.TabIndex = 208
        Me.lblmyII11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII10
        '
        Me.lblmyII10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII10.Location = New System.Drawing.Point(480, 319)
        Me.lblmyII10.Name = "lblmyII10"
        Me.lblmyII10.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII10.TabIndex = 207
        Me.lblmyII10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII9
        '
        Me.lblmyII9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII9.Location = New System.Drawing.Point(480, 295)
        Me.lblmyII9.Name = "lblmyII9"
        Me.lblmyII9.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII9.TabIndex = 206
        Me.lblmyII9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII8
        '
        Me.lblmyII8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII8.Location = New System.Drawing.Point(480, 271)
        Me.lblmyII8.Name = "lblmyII8"
        Me.lblmyII8.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII8.TabIndex = 205
        Me.lblmyII8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII7
        '
        Me.lblmyII7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII7.Location = New System.Drawing.Point(480, 247)
        Me.lblmyII7.Name = "lblmyII7"
        Me.lblmyII7.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII7.TabIndex = 204
        Me.lblmyII7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII6
        '
        Me.lblmyII6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII6.Location = New System.Drawing.Point(480, 223)
        Me.lblmyII6.Name = "lblmyII6"
        Me.lblmyII6.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII6.TabIndex = 203
        Me.lblmyII6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII5
        '
        Me.lblmyII5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII5.Location = New System.Drawing.Point(480, 199)
        Me.lblmyII5.Name = "lblmyII5"
        Me.lblmyII5.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII5.TabIndex = 202
        Me.lblmyII5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII4
        '
        Me.lblmyII4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII4.Location = New System.Drawing.Point(480, 175)
        Me.lblmyII4.Name = "lblmyII4"
        Me.lblmyII4.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII4.TabIndex = 201
        Me.lblmyII4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII3
        '
        Me.lblmyII3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII3.Location = New System.Drawing.Point(480, 151)
        Me.lblmyII3.Name = "lblmyII3"
        Me.lblmyII3.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII3.TabIndex = 200
        Me.lblmyII3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII2
        '
        Me.lblmyII2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII2.Location = New System.Drawing.Point(480, 127)
        Me.lblmyII2.Name = "lblmyII2"
        Me.lblmyII2.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII2.TabIndex = 199
        Me.lblmyII2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyII1
        '
        Me.lblmyII1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyII1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyII1.Location = New System.Drawing.Point(480, 103)
        Me.lblmyII1.Name = "lblmyII1"
        Me.lblmyII1.Size = New System.Drawing.Size(88, 25)
        Me.lblmyII1.TabIndex = 198
        Me.lblmyII1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l1
        '
        Me.l1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.l1.Location = New System.Drawing.Point(480, 55)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(88, 48)
        Me.l1.TabIndex = 197
        Me.l1.Text = "m     (kg/m   )"
        Me.l1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(168, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(408, 32)
        Me.Label21.TabIndex = 196
        Me.Label21.Text = "Yapı Bileşenindeki Yoğuşma ve Buharlaşma Miktarı"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl5.Location = New System.Drawing.Point(13, 551)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(647, 24)
        Me.lbl5.TabIndex = 195
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl4.Location = New System.Drawing.Point(13, 519)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(647, 24)
        Me.lbl4.TabIndex = 194
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl3.Location = New System.Drawing.Point(13, 487)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(647, 24)
        Me.lbl3.TabIndex = 193
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl2.Location = New System.Drawing.Point(12, 455)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(648, 24)
        Me.lbl2.TabIndex = 192
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl1.Location = New System.Drawing.Point(12, 423)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(656, 24)
        Me.lbl1.TabIndex = 191
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 407)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 16)
        Me.Label15.TabIndex = 190
        Me.Label15.Text = "SONUÇ :"
        '
        'lblmyT12
        '
        Me.lblmyT12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT12.Location = New System.Drawing.Point(368, 367)
        Me.lblmyT12.Name = "lblmyT12"
        Me.lblmyT12.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT12.TabIndex = 189
        Me.lblmyT12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT11
        '
        Me.lblmyT11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT11.Location = New System.Drawing.Point(368, 343)
        Me.lblmyT11.Name = "lblmyT11"
        Me.lblmyT11.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT11.TabIndex = 188
        Me.lblmyT11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT10
        '
        Me.lblmyT10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT10.Location = New System.Drawing.Point(368, 319)
        Me.lblmyT10.Name = "lblmyT10"
        Me.lblmyT10.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT10.TabIndex = 187
        Me.lblmyT10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT9
        '
        Me.lblmyT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT9.Location = New System.Drawing.Point(368, 295)
        Me.lblmyT9.Name = "lblmyT9"
        Me.lblmyT9.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT9.TabIndex = 186
        Me.lblmyT9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT8
        '
        Me.lblmyT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT8.Location = New System.Drawing.Point(368, 271)
        Me.lblmyT8.Name = "lblmyT8"
        Me.lblmyT8.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT8.TabIndex = 185
        Me.lblmyT8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT7
        '
        Me.lblmyT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT7.Location = New System.Drawing.Point(368, 247)
        Me.lblmyT7.Name = "lblmyT7"
        Me.lblmyT7.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT7.TabIndex = 184
        Me.lblmyT7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT6
        '
        Me.lblmyT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT6.Location = New System.Drawing.Point(368, 223)
        Me.lblmyT6.Name = "lblmyT6"
        Me.lblmyT6.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT6.TabIndex = 183
        Me.lblmyT6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT5
        '
        Me.lblmyT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT5.Location = New System.Drawing.Point(368, 199)
        Me.lblmyT5.Name = "lblmyT5"
        Me.lblmyT5.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT5.TabIndex = 182
        Me.lblmyT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT4
        '
        Me.lblmyT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT4.Location = New System.Drawing.Point(368, 175)
        Me.lblmyT4.Name = "lblmyT4"
        Me.lblmyT4.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT4.TabIndex = 181
        Me.lblmyT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT3
        '
        Me.lblmyT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT3.Location = New System.Drawing.Point(368, 151)
        Me.lblmyT3.Name = "lblmyT3"
        Me.lblmyT3.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT3.TabIndex = 180
        Me.lblmyT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT2
        '
        Me.lblmyT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT2.Location = New System.Drawing.Point(368, 127)
        Me.lblmyT2.Name = "lblmyT2"
        Me.lblmyT2.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT2.TabIndex = 179
        Me.lblmyT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmyT1
        '
        Me.lblmyT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmyT1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmyT1.Location = New System.Drawing.Point(368, 103)
        Me.lblmyT1.Name = "lblmyT1"
        Me.lblmyT1.Size = New System.Drawing.Size(112, 25)
        Me.lblmyT1.TabIndex = 178
        Me.lblmyT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy12
        '
        Me.lblmy12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy12.Location = New System.Drawing.Point(256, 367)
        Me.lblmy12.Name = "lblmy12"
        Me.lblmy12.Size = New System.Drawing.Size(112, 25)
        Me.lblmy12.TabIndex = 177
        Me.lblmy12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy11
        '
        Me.lblmy11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy11.Location = New System.Drawing.Point(256, 343)
        Me.lblmy11.Name = "lblmy11"
        Me.lblmy11.Size = New System.Drawing.Size(112, 25)
        Me.lblmy11.TabIndex = 176
        Me.lblmy11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy10
        '
        Me.lblmy10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy10.Location = New System.Drawing.Point(256, 319)
        Me.lblmy10.Name = "lblmy10"
        Me.lblmy10.Size = New System.Drawing.Size(112, 25)
        Me.lblmy10.TabIndex = 175
        Me.lblmy10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy9
        '
        Me.lblmy9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy9.Location = New System.Drawing.Point(256, 295)
        Me.lblmy9.Name = "lblmy9"
        Me.lblmy9.Size = New System.Drawing.Size(112, 25)
        Me.lblmy9.TabIndex = 174
        Me.lblmy9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy8
        '
        Me.lblmy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy8.Location = New System.Drawing.Point(256, 271)
        Me.lblmy8.Name = "lblmy8"
        Me.lblmy8.Size = New System.Drawing.Size(112, 25)
        Me.lblmy8.TabIndex = 173
        Me.lblmy8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy7
        '
        Me.lblmy7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy7.Location = New System.Drawing.Point(256, 247)
        Me.lblmy7.Name = "lblmy7"
        Me.lblmy7.Size = New System.Drawing.Size(112, 25)
        Me.lblmy7.TabIndex = 172
        Me.lblmy7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy6
        '
        Me.lblmy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy6.Location = New System.Drawing.Point(256, 223)
        Me.lblmy6.Name = "lblmy6"
        Me.lblmy6.Size = New System.Drawing.Size(112, 25)
        Me.lblmy6.TabIndex = 171
        Me.lblmy6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy5
        '
        Me.lblmy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy5.Location = New System.Drawing.Point(256, 199)
        Me.lblmy5.Name = "lblmy5"
        Me.lblmy5.Size = New System.Drawing.Size(112, 25)
        Me.lblmy5.TabIndex = 170
        Me.lblmy5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy4
        '
        Me.lblmy4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy4.Location = New System.Drawing.Point(256, 175)
        Me.lblmy4.Name = "lblmy4"
        Me.lblmy4.Size = New System.Drawing.Size(112, 25)
        Me.lblmy4.TabIndex = 169
        Me.lblmy4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy3
        '
        Me.lblmy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy3.Location = New System.Drawing.Point(256, 151)
        Me.lblmy3.Name = "lblmy3"
        Me.lblmy3.Size = New System.Drawing.Size(112, 25)
        Me.lblmy3.TabIndex = 168
        Me.lblmy3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy2
        '
        Me.lblmy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy2.Location = New System.Drawing.Point(256, 127)
        Me.lblmy2.Name = "lblmy2"
        Me.lblmy2.Size = New System.Drawing.Size(112, 25)
        Me.lblmy2.TabIndex = 167
        Me.lblmy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblmy1
        '
        Me.lblmy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmy1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy1.Location = New System.Drawing.Point(256, 103)
        Me.lblmy1.Name = "lblmy1"
        Me.lblmy1.Size = New System.Drawing.Size(112, 25)
        Me.lblmy1.TabIndex = 166
        Me.lblmy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN12
        '
        Me.lblN12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN12.Location = New System.Drawing.Point(176, 367)
        Me.lblN12.Name = "lblN12"
        Me.lblN12.Size = New System.Drawing.Size(80, 25)
        Me.lblN12.TabIndex = 165
        Me.lblN12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN11
        '
        Me.lblN11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN11.Location = New System.Drawing.Point(176, 343)
        Me.lblN11.Name = "lblN11"
        Me.lblN11.Size = New System.Drawing.Size(80, 25)
        Me.lblN11.TabIndex = 164
        Me.lblN11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN10
        '
        Me.lblN10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN10.Location = New System.Drawing.Point(176, 319)
        Me.lblN10.Name = "lblN10"
        Me.lblN10.Size = New System.Drawing.Size(80, 25)
        Me.lblN10.TabIndex = 163
        Me.lblN10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN9
        '
        Me.lblN9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN9.Location = New System.Drawing.Point(176, 295)
        Me.lblN9.Name = "lblN9"
        Me.lblN9.Size = New System.Drawing.Size(80, 25)
        Me.lblN9.TabIndex = 162
        Me.lblN9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN8
        '
        Me.lblN8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN8.Location = New System.Drawing.Point(176, 271)
        Me.lblN8.Name = "lblN8"
        Me.lblN8.Size = New System.Drawing.Size(80, 25)
        Me.lblN8.TabIndex = 161
        Me.lblN8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN7
        '
        Me.lblN7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN7.Location = New System.Drawing.Point(176, 247)
        Me.lblN7.Name = "lblN7"
        Me.lblN7.Size = New System.Drawing.Size(80, 25)
        Me.lblN7.TabIndex = 160
        Me.lblN7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN6
        '
        Me.lblN6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN6.Location = New System.Drawing.Point(176, 223)
        Me.lblN6.Name = "lblN6"
        Me.lblN6.Size = New System.Drawing.Size(80, 25)
        Me.lblN6.TabIndex = 159
        Me.lblN6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN5
        '
        Me.lblN5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN5.Location = New System.Drawing.Point(176, 199)
        Me.lblN5.Name = "lblN5"
        Me.lblN5.Size = New System.Drawing.Size(80, 25)
        Me.lblN5.TabIndex = 158
        Me.lblN5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN4
        '
        Me.lblN4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN4.Location = New System.Drawing.Point(176, 175)
        Me.lblN4.Name = "lblN4"
        Me.lblN4.Size = New System.Drawing.Size(80, 25)
        Me.lblN4.TabIndex = 157
        Me.lblN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN3
        '
        Me.lblN3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN3.Location = New System.Drawing.Point(176, 151)
        Me.lblN3.Name = "lblN3"
        Me.lblN3.Size = New System.Drawing.Size(80, 25)
        Me.lblN3.TabIndex = 156
        Me.lblN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN2
        '
        Me.lblN2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN2.Location = New System.Drawing.Point(176, 127)
        Me.lblN2.Name = "lblN2"
        Me.lblN2.Size = New System.Drawing.Size(80, 25)
        Me.lblN2.TabIndex = 155
        Me.lblN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN1
        '
        Me.lblN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblN1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblN1.Location = New System.Drawing.Point(176, 103)
        Me.lblN1.Name = "lblN1"
        Me.lblN1.Size = New System.Drawing.Size(80, 25)
        Me.lblN1.TabIndex = 154
        Me.lblN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT12
        '
        Me.lblT12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT12.Location = New System.Drawing.Point(112, 367)
        Me.lblT12.Name = "lblT12"
        Me.lblT12.Size = New System.Drawing.Size(64, 25)
        Me.lblT12.TabIndex = 153
        Me.lblT12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT11
        '
        Me.lblT11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT11.Location = New System.Drawing.Point(112, 343)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(64, 25)
        Me.lblT11.TabIndex = 152
        Me.lblT11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT10
        '
        Me.lblT10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT10.Location = New System.Drawing.Point(112, 319)
        Me.lblT10.Name = "lblT10"
        Me.lblT10.Size = New System.Drawing.Size(64, 25)
        Me.lblT10.TabIndex = 151
        Me.lblT10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT9
        '
        Me.lblT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT9.Location = New System.Drawing.Point(112, 295)
        Me.lblT9.Name = "lblT9"
        Me.lblT9.Size = New System.Drawing.Size(64, 25)
        Me.lblT9.TabIndex = 150
        Me.lblT9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT8
        '
        Me.lblT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT8.Location = New System.Drawing.Point(112, 271)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.Size = New System.Drawing.Size(64, 25)
        Me.lblT8.TabIndex = 149
        Me.lblT8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT7
        '
        Me.lblT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT7.Location = New System.Drawing.Point(112, 247)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(64, 25)
        Me.lblT7.TabIndex = 148
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT6
        '
        Me.lblT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT6.Location = New System.Drawing.Point(112, 223)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(64, 25)
        Me.lblT6.TabIndex = 147
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT5
        '
        Me.lblT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT5.Location = New System.Drawing.Point(112, 199)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(64, 25)
        Me.lblT5.TabIndex = 146
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT4
        '
        Me.lblT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT4.Location = New System.Drawing.Point(112, 175)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(64, 25)
        Me.lblT4.TabIndex = 145
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT3
        '
        Me.lblT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT3.Location = New System.Drawing.Point(112, 151)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(64, 25)
        Me.lblT3.TabIndex = 144
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT2
        '
        Me.lblT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT2.Location = New System.Drawing.Point(112, 127)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(64, 25)
        Me.lblT2.TabIndex = 143
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1
        '
        Me.lblT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblT1.Location = New System.Drawing.Point(112, 103)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(64, 25)
        Me.lblT1.TabIndex = 142
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy12
        '
        Me.lblAy12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy12.Location = New System.Drawing.Point(12, 367)
        Me.lblAy12.Name = "lblAy12"
        Me.lblAy12.Size = New System.Drawing.Size(108, 25)
        Me.lblAy12.TabIndex = 141
        Me.lblAy12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy11
        '
        Me.lblAy11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy11.Location = New System.Drawing.Point(12, 343)
        Me.lblAy11.Name = "lblAy11"
        Me.lblAy11.Size = New System.Drawing.Size(108, 25)
        Me.lblAy11.TabIndex = 140
        Me.lblAy11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy10
        '
        Me.lblAy10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy10.Location = New System.Drawing.Point(12, 319)
        Me.lblAy10.Name = "lblAy10"
        Me.lblAy10.Size = New System.Drawing.Size(108, 25)
        Me.lblAy10.TabIndex = 139
        Me.lblAy10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy9
        '
        Me.lblAy9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy9.Location = New System.Drawing.Point(12, 295)
        Me.lblAy9.Name = "lblAy9"
        Me.lblAy9.Size = New System.Drawing.Size(108, 25)
        Me.lblAy9.TabIndex = 138
        Me.lblAy9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy8
        '
        Me.lblAy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy8.Location = New System.Drawing.Point(12, 271)
        Me.lblAy8.Name = "lblAy8"
        Me.lblAy8.Size = New System.Drawing.Size(108, 25)
        Me.lblAy8.TabIndex = 137
        Me.lblAy8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy7
        '
        Me.lblAy7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy7.Location = New System.Drawing.Point(12, 247)
        Me.lblAy7.Name = "lblAy7"
        Me.lblAy7.Size = New System.Drawing.Size(108, 25)
        Me.lblAy7.TabIndex = 136
        Me.lblAy7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy6
        '
        Me.lblAy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy6.Location = New System.Drawing.Point(12, 223)
        Me.lblAy6.Name = "lblAy6"
        Me.lblAy6.Size = New System.Drawing.Size(108, 25)
        Me.lblAy6.TabIndex = 135
        Me.lblAy6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy5
        '
        Me.lblAy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy5.Location = New System.Drawing.Point(12, 199)
        Me.lblAy5.Name = "lblAy5"
        Me.lblAy5.Size = New System.Drawing.Size(108, 25)
        Me.lblAy5.TabIndex = 134
        Me.lblAy5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy4
        '
        Me.lblAy4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy4.Location = New System.Drawing.Point(12, 175)
        Me.lblAy4.Name = "lblAy4"
        Me.lblAy4.Size = New System.Drawing.Size(108, 25)
        Me.lblAy4.TabIndex = 133
        Me.lblAy4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy3
        '
        Me.lblAy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy3.Location = New System.Drawing.Point(12, 151)
        Me.lblAy3.Name = "lblAy3"
        Me.lblAy3.Size = New System.Drawing.Size(108, 25)
        Me.lblAy3.TabIndex = 132
        Me.lblAy3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy2
        '
        Me.lblAy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy2.Location = New System.Drawing.Point(12, 127)
        Me.lblAy2.Name = "lblAy2"
        Me.lblAy2.Size = New System.Drawing.Size(108, 25)
        Me.lblAy2.TabIndex = 131
        Me.lblAy2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAy1
        '
        Me.lblAy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAy1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAy1.Location = New System.Drawing.Point(12, 103)
        Me.lblAy1.Name = "lblAy1"
        Me.lblAy1.Size = New System.Drawing.Size(108, 25)
        Me.lblAy1.TabIndex = 130
        Me.lblAy1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(384, 87)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 12)
        Me.Label14.TabIndex = 129
        Me.Label14.Text = " (Kümülatif)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(398, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 16)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "y"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(448, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 9)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "2"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(336, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 16)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "2"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(288, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 16)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "y"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(207, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 16)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "d"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label8.Location = New System.Drawing.Point(193, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 20)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "j"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(145, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(7, 10)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "o"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(130, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 121
        Me.Label6.Text = "d"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(368, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 48)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "                                                           m      (kg/m    )     "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(256, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 48)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "m     (kg/m   )"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 48)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "    (%)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 48)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "T  (  C)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 48)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "Aylar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnYazdir
        '
        Me.btnYazdir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnYazdir.Location = New System.Drawing.Point(12, 15)
        Me.btnYazdir.Name = "btnYazdir"
        Me.btnYazdir.Size = New System.Drawing.Size(112, 24)
        Me.btnYazdir.TabIndex = 114
        Me.btnYazdir.Text = "Yazdır"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(256, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(225, 23)
        Me.Label16.TabIndex = 228
        Me.Label16.Text = "Arayüzey 1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(480, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 23)
        Me.Label17.TabIndex = 229
        Me.Label17.Text = "Arayüzey 2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl6.Location = New System.Drawing.Point(16, 584)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(647, 24)
        Me.lbl6.TabIndex = 230
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl7.Location = New System.Drawing.Point(16, 616)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(647, 24)
        Me.lbl7.TabIndex = 231
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl8.Location = New System.Drawing.Point(16, 648)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(647, 24)
        Me.lbl8.TabIndex = 232
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SonucCizelgesiCift
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(704, 684)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.l5)
        Me.Controls.Add(Me.l7)
        Me.Controls.Add(Me.l6)
        Me.Controls.Add(Me.lblmyTII12)
        Me.Controls.Add(Me.lblmyTII11)
        Me.Controls.Add(Me.lblmyTII10)
        Me.Controls.Add(Me.lblmyTII9)
        Me.Controls.Add(Me.lblmyTII8)
        Me.Controls.Add(Me.lblmyTII7)
        Me.Controls.Add(Me.lblmyTII6)
        Me.Controls.Add(Me.lblmyTII5)
        Me.Controls.Add(Me.lblmyTII4)
        Me.Controls.Add(Me.lblmyTII3)
        Me.Controls.Add(Me.lblmyTII2)
        Me.Controls.Add(Me.lblmyTII1)
        Me.Controls.Add(Me.l2)
        Me.Controls.Add(Me.l4)
        Me.Controls.Add(Me.l3)
        Me.Controls.Add(Me.lblmyII12)
        Me.Controls.Add(Me.lblmyII11)
        Me.Controls.Add(Me.lblmyII10)
        Me.Controls.Add(Me.lblmyII9)
        Me.Controls.Add(Me.lblmyII8)
        Me.Controls.Add(Me.lblmyII7)
        Me.Controls.Add(Me.lblmyII6)
        Me.Controls.Add(Me.lblmyII5)
        Me.Controls.Add(Me.lblmyII4)
        Me.Controls.Add(Me.lblmyII3)
        Me.Controls.Add(Me.lblmyII2)
        Me.Controls.Add(Me.lblmyII1)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblmyT12)
        Me.Controls.Add(Me.lblmyT11)
        Me.Controls.Add(Me.lblmyT10)
        Me.Controls.Add(Me.lblmyT9)
        Me.Controls.Add(Me.lblmyT8)
        Me.Controls.Add(Me.lblmyT7)
        Me.Controls.Add(Me.lblmyT6)
        Me.Controls.Add(Me.lblmyT5)
        Me.Controls.Add(Me.lblmyT4)
        Me.Controls.Add(Me.lblmyT3)
        Me.Controls.Add(Me.lblmyT2)
        Me.Controls.Add(Me.lblmyT1)
        Me.Controls.Add(Me.lblmy12)
        Me.Controls.Add(Me.lblmy11)
        Me.Controls.Add(Me.lblmy10)
        Me.Controls.Add(Me.lblmy9)
        Me.Controls.Add(Me.lblmy8)
        Me.Controls.Add(Me.lblmy7)
        Me.Controls.Add(Me.lblmy6)
        Me.Controls.Add(Me.lblmy5)
        Me.Controls.Add(Me.lblmy4)
        Me.Controls.Add(Me.lblmy3)
        Me.Controls.Add(Me.lblmy2)
        Me.Controls.Add(Me.lblmy1)
        Me.Controls.Add(Me.lblN12)
        Me.Controls.Add(Me.lblN11)
        Me.Controls.Add(Me.lblN10)
        Me.Controls.Add(Me.lblN9)
        Me.Controls.Add(Me.lblN8)
        Me.Controls.Add(Me.lblN7)
        Me.Controls.Add(Me.lblN6)
        Me.Controls.Add(Me.lblN5)
        Me.Controls.Add(Me.lblN4)
        Me.Controls.Add(Me.lblN3)
        Me.Controls.Add(Me.lblN2)
        Me.Controls.Add(Me.lblN1)
        Me.Controls.Add(Me.lblT12)
        Me.Controls.Add(Me.lblT11)
        Me.Controls.Add(Me.lblT10)
        Me.Controls.Add(Me.lblT9)
        Me.Controls.Add(Me.lblT8)
        Me.Controls.Add(Me.lblT7)
        Me.Controls.Add(Me.lblT6)
        Me.Controls.Add(Me.lblT5)
        Me.Controls.Add(Me.lblT4)
        Me.Controls.Add(Me.lblT3)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.lblAy12)
        Me.Controls.Add(Me.lblAy11)
        Me.Controls.Add(Me.lblAy10)
        Me.Controls.Add(Me.lblAy9)
        Me.Controls.Add(Me.lblAy8)
        Me.Controls.Add(Me.lblAy7)
        Me.Controls.Add(Me.lblAy6)
        Me.Controls.Add(Me.lblAy5)
        Me.Controls.Add(Me.lblAy4)
        Me.Controls.Add(Me.lblAy3)
        Me.Controls.Add(Me.lblAy2)
        Me.Controls.Add(Me.lblAy1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnYazdir)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SonucCizelgesiCift"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sonuç Çizelgesi Çift Nokta"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
