Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.grpKuzeyBati1.Controls.Add(Me.Label135)
        Me.grpKuzeyBati1.Controls.Add(Me.rdbKuzeyBatiRAy050)
        Me.grpKuzeyBati1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzeyBati1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpKuzeyBati1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzeyBati1.Location = New System.Drawing.Point(9, 152)
        Me.grpKuzeyBati1.Name = "grpKuzeyBati1"
        Me.grpKuzeyBati1.Size = New System.Drawing.Size(310, 35)
        Me.grpKuzeyBati1.TabIndex = 4
        Me.grpKuzeyBati1.TabStop = False
        Me.grpKuzeyBati1.Text = "Kuzey-Batı"
        Me.chkBoxRKuzeyBati.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRKuzeyBati.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRKuzeyBati.Name = "chkBoxRKuzeyBati"
        Me.chkBoxRKuzeyBati.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRKuzeyBati.TabIndex = 23
        Me.chkBoxRKuzeyBati.Text = "Seç"
        Me.txtRKuzeyBati.BackColor = System.Drawing.SystemColors.Info
        Me.txtRKuzeyBati.Location = New System.Drawing.Point(255, 9)
        Me.txtRKuzeyBati.Name = "txtRKuzeyBati"
        Me.txtRKuzeyBati.ReadOnly = True
        Me.txtRKuzeyBati.Size = New System.Drawing.Size(50, 21)
        Me.txtRKuzeyBati.TabIndex = 22
        Me.txtRKuzeyBati.Text = ""
        Me.Label95.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label95.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(9, 12)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(8, 16)
        Me.Label95.TabIndex = 17
        Me.Label95.Text = "r"
        Me.rdbKuzeyBatiRAy080.Checked = True
        Me.rdbKuzeyBatiRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyBatiRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyBatiRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyBatiRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyBatiRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbKuzeyBatiRAy080.Name = "rdbKuzeyBatiRAy080"
        Me.rdbKuzeyBatiRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyBatiRAy080.TabIndex = 13
        Me.rdbKuzeyBatiRAy080.TabStop = True
        Me.rdbKuzeyBatiRAy080.Text = "0,80"
        Me.rdbKuzeyBatiRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyBatiRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyBatiRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyBatiRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyBatiRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbKuzeyBatiRAy060.Name = "rdbKuzeyBatiRAy060"
        Me.rdbKuzeyBatiRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyBatiRAy060.TabIndex = 14
        Me.rdbKuzeyBatiRAy060.Text = "0,60"
        Me.Label135.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label135.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(17, 19)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(30, 14)
        Me.Label135.TabIndex = 18
        Me.Label135.Text = "i, ay"
        Me.rdbKuzeyBatiRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyBatiRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyBatiRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyBatiRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyBatiRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbKuzeyBatiRAy050.Name = "rdbKuzeyBatiRAy050"
        Me.rdbKuzeyBatiRAy050.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyBatiRAy050.TabIndex = 15
        Me.rdbKuzeyBatiRAy050.Text = "0,50"
        Me.grpKuzey1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpKuzey1.Controls.Add(Me.chkBoxRKuzey)
        Me.grpKuzey1.Controls.Add(Me.txtRKuzey)
        Me.grpKuzey1.Controls.Add(Me.Label8)
        Me.grpKuzey1.Controls.Add(Me.rdbKuzeyRAy080)
        Me.grpKuzey1.Controls.Add(Me.rdbKuzeyRAy060)
        Me.grpKuzey1.Controls.Add(Me.Label7)
        Me.grpKuzey1.Controls.Add(Me.rdbKuzeyRAy050)
        Me.grpKuzey1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzey1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpKuzey1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzey1.Location = New System.Drawing.Point(8, 118)
        Me.grpKuzey1.Name = "grpKuzey1"
        Me.grpKuzey1.Size = New System.Drawing.Size(310, 35)
        Me.grpKuzey1.TabIndex = 3
        Me.grpKuzey1.TabStop = False
        Me.grpKuzey1.Text = "Kuzey"
        Me.chkBoxRKuzey.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRKuzey.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRKuzey.Name = "chkBoxRKuzey"
        Me.chkBoxRKuzey.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRKuzey.TabIndex = 23
        Me.chkBoxRKuzey.Text = "Seç"
        Me.txtRKuzey.BackColor = System.Drawing.SystemColors.Info
        Me.txtRKuzey.Location = New System.Drawing.Point(255, 9)
        Me.txtRKuzey.Name = "txtRKuzey"
        Me.txtRKuzey.ReadOnly = True
        Me.txtRKuzey.Size = New System.Drawing.Size(50, 21)
        Me.txtRKuzey.TabIndex = 22
        Me.txtRKuzey.Text = ""
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(9, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 16)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "r"
        Me.rdbKuzeyRAy080.Checked = True
        Me.rdbKuzeyRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbKuzeyRAy080.Name = "rdbKuzeyRAy080"
        Me.rdbKuzeyRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyRAy080.TabIndex = 13
        Me.rdbKuzeyRAy080.TabStop = True
        Me.rdbKuzeyRAy080.Text = "0,80"
        Me.rdbKuzeyRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbKuzeyRAy060.Name = "rdbKuzeyRAy060"
        Me.rdbKuzeyRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyRAy060.TabIndex = 14
        Me.rdbKuzeyRAy060.Text = "0,60"
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(17, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 14)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "i, ay"
        Me.rdbKuzeyRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbKuzeyRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbKuzeyRAy050.Name = "rdbKuzeyRAy050"
        Me.rdbKuzeyRAy050.Size = New System.Drawing.Size(50, 20)
        Me.rdbKuzeyRAy050.TabIndex = 15
        Me.rdbKuzeyRAy050.Text = "0,50"
        Me.grpBati1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpBati1.Controls.Add(Me.chkBoxRBati)
        Me.grpBati1.Controls.Add(Me.txtRBati)
        Me.grpBati1.Controls.Add(Me.Label3)
        Me.grpBati1.Controls.Add(Me.Label4)
        Me.grpBati1.Controls.Add(Me.rdbBatiRAy080)
        Me.grpBati1.Controls.Add(Me.rdbBatiRAy060)
        Me.grpBati1.Controls.Add(Me.rdbBatiRAy050)
        Me.grpBati1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpBati1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpBati1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpBati1.Location = New System.Drawing.Point(8, 50)
        Me.grpBati1.Name = "grpBati1"
        Me.grpBati1.Size = New System.Drawing.Size(310, 35)
        Me.grpBati1.TabIndex = 1
        Me.grpBati1.TabStop = False
        Me.grpBati1.Text = "Batı"
        Me.chkBoxRBati.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRBati.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRBati.Name = "chkBoxRBati"
        Me.chkBoxRBati.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRBati.TabIndex = 20
        Me.chkBoxRBati.Text = "Seç"
        Me.txtRBati.BackColor = System.Drawing.SystemColors.Info
        Me.txtRBati.Location = New System.Drawing.Point(255, 9)
        Me.txtRBati.Name = "txtRBati"
        Me.txtRBati.ReadOnly = True
        Me.txtRBati.Size = New System.Drawing.Size(50, 21)
        Me.txtRBati.TabIndex = 19
        Me.txtRBati.Text = ""
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(17, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 14)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "i, ay"
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "r"
        Me.rdbBatiRAy080.Checked = True
        Me.rdbBatiRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbBatiRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbBatiRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbBatiRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbBatiRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbBatiRAy080.Name = "rdbBatiRAy080"
        Me.rdbBatiRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbBatiRAy080.TabIndex = 13
        Me.rdbBatiRAy080.TabStop = True
        Me.rdbBatiRAy080.Text = "0,80"
        Me.rdbBatiRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbBatiRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbBatiRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbBatiRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbBatiRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbBatiRAy060.Name = "rdbBatiRAy060"
        Me.rdbBatiRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbBatiRAy060.TabIndex = 14
        Me.rdbBatiRAy060.Text = "0,60"
        Me.rdbBatiRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbBatiRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbBatiRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbBatiRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbBatiRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbBatiRAy050.Name = "rdbBatiRAy050"
        Me.rdbBatiRAy050.Size = New System.Drawing.Size(50, 20)
        Me.rdbBatiRAy050.TabIndex = 15
        Me.rdbBatiRAy050.Text = "0,50"
        Me.grpGuney1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpGuney1.Controls.Add(Me.chkBoxRGuney)
        Me.grpGuney1.Controls.Add(Me.txtRGuney)
        Me.grpGuney1.Controls.Add(Me.Label9)
        Me.grpGuney1.Controls.Add(Me.Label6)
        Me.grpGuney1.Controls.Add(Me.rdbGuneyRAy080)
        Me.grpGuney1.Controls.Add(Me.rdbGuneyRAy060)
        Me.grpGuney1.Controls.Add(Me.rdbGuneyRAy050)
        Me.grpGuney1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuney1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpGuney1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuney1.Location = New System.Drawing.Point(8, 84)
        Me.grpGuney1.Name = "grpGuney1"
        Me.grpGuney1.Size = New System.Drawing.Size(310, 35)
        Me.grpGuney1.TabIndex = 2
        Me.grpGuney1.TabStop = False
        Me.grpGuney1.Text = "Güney"
        Me.chkBoxRGuney.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRGuney.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRGuney.Name = "chkBoxRGuney"
        Me.chkBoxRGuney.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRGuney.TabIndex = 22
        Me.chkBoxRGuney.Text = "Seç"
        Me.txtRGuney.BackColor = System.Drawing.SystemColors.Info
        Me.txtRGuney.Location = New System.Drawing.Point(255, 9)
        Me.txtRGuney.Name = "txtRGuney"
        Me.txtRGuney.ReadOnly = True
        Me.txtRGuney.Size = New System.Drawing.Size(50, 21)
        Me.txtRGuney.TabIndex = 21
        Me.txtRGuney.Text = ""
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(17, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 14)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "i, ay"
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(9, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "r"
        Me.rdbGuneyRAy080.Checked = True
        Me.rdbGuneyRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbGuneyRAy080.Name = "rdbGuneyRAy080"
        Me.rdbGuneyRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbGuneyRAy080.TabIndex = 13
        Me.rdbGuneyRAy080.TabStop = True
        Me.rdbGuneyRAy080.Text = "0,80"
        Me.rdbGuneyRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbGuneyRAy060.Name = "rdbGuneyRAy060"
        Me.rdbGuneyRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbGuneyRAy060.TabIndex = 14
        Me.rdbGuneyRAy060.Text = "0,60"
        Me.rdbGuneyRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbGuneyRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbGuneyRAy050.Name = "rdbGuneyRAy050"
        Me.rdbGuneyRAy050.Size = New System.Drawing.Size(85, 20)
        Me.rdbGuneyRAy050.TabIndex = 15
        Me.rdbGuneyRAy050.Text = "0,50"
        Me.grpDogu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpDogu1.Controls.Add(Me.chkBoxRDogu)
        Me.grpDogu1.Controls.Add(Me.txtRDogu)
        Me.grpDogu1.Controls.Add(Me.rdbDoguRAy080)
        Me.grpDogu1.Controls.Add(Me.Label1)
        Me.grpDogu1.Controls.Add(Me.Label2)
        Me.grpDogu1.Controls.Add(Me.rdbDoguRAy060)
        Me.grpDogu1.Controls.Add(Me.rdbDoguRAy050)
        Me.grpDogu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpDogu1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpDogu1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpDogu1.Location = New System.Drawing.Point(8, 16)
        Me.grpDogu1.Name = "grpDogu1"
        Me.grpDogu1.Size = New System.Drawing.Size(310, 35)
        Me.grpDogu1.TabIndex = 0
        Me.grpDogu1.TabStop = False
        Me.grpDogu1.Text = "Doğu"
        Me.chkBoxRDogu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxRDogu.Location = New System.Drawing.Point(199, 12)
        Me.chkBoxRDogu.Name = "chkBoxRDogu"
        Me.chkBoxRDogu.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxRDogu.TabIndex = 16
        Me.chkBoxRDogu.Text = "Seç"
        Me.txtRDogu.BackColor = System.Drawing.SystemColors.Info
        Me.txtRDogu.Location = New System.Drawing.Point(255, 9)
        Me.txtRDogu.Name = "txtRDogu"
        Me.txtRDogu.ReadOnly = True
        Me.txtRDogu.Size = New System.Drawing.Size(50, 21)
        Me.txtRDogu.TabIndex = 15
        Me.txtRDogu.Text = ""
        Me.rdbDoguRAy080.Checked = True
        Me.rdbDoguRAy080.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbDoguRAy080.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbDoguRAy080.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbDoguRAy080.ForeColor = System.Drawing.Color.Black
        Me.rdbDoguRAy080.Location = New System.Drawing.Point(47, 13)
        Me.rdbDoguRAy080.Name = "rdbDoguRAy080"
        Me.rdbDoguRAy080.Size = New System.Drawing.Size(50, 20)
        Me.rdbDoguRAy080.TabIndex = 0
        Me.rdbDoguRAy080.TabStop = True
        Me.rdbDoguRAy080.Text = "0,80"
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "r"
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 14)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "i, ay"
        Me.rdbDoguRAy060.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbDoguRAy060.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbDoguRAy060.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbDoguRAy060.ForeColor = System.Drawing.Color.Black
        Me.rdbDoguRAy060.Location = New System.Drawing.Point(97, 13)
        Me.rdbDoguRAy060.Name = "rdbDoguRAy060"
        Me.rdbDoguRAy060.Size = New System.Drawing.Size(50, 20)
        Me.rdbDoguRAy060.TabIndex = 1
        Me.rdbDoguRAy060.Text = "0,60"
        Me.rdbDoguRAy050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbDoguRAy050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbDoguRAy050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbDoguRAy050.ForeColor = System.Drawing.Color.Black
        Me.rdbDoguRAy050.Location = New System.Drawing.Point(147, 13)
        Me.rdbDoguRAy050.Name = "rdbDoguRAy050"
        Me.rdbDoguRAy050.Size = New System.Drawing.Size(50, 20)
        Me.rdbDoguRAy050.TabIndex = 2
        Me.rdbDoguRAy050.Text = "0,50"
        Me.grpBox03.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpBox03.Controls.Add(Me.grpKuzeyBati3)
        Me.grpBox03.Controls.Add(Me.grpKuzeyDogu3)
        Me.grpBox03.Controls.Add(Me.grpGuneyBati3)
        Me.grpBox03.Controls.Add(Me.grpGuneyDogu3)
        Me.grpBox03.Controls.Add(Me.grpDogu3)
        Me.grpBox03.Controls.Add(Me.grpBati3)
        Me.grpBox03.Controls.Add(Me.grpGuney3)
        Me.grpBox03.Controls.Add(Me.txtToplam)
        Me.grpBox03.Controls.Add(Me.grpKuzey3)
        Me.grpBox03.Controls.Add(Me.lblToplam)
        Me.grpBox03.Controls.Add(Me.GroupBox1)
        Me.grpBox03.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpBox03.Location = New System.Drawing.Point(4, 64)
        Me.grpBox03.Name = "grpBox03"
        Me.grpBox03.Size = New System.Drawing.Size(692, 160)
        Me.grpBox03.TabIndex = 59
        Me.grpBox03.TabStop = False
        Me.grpKuzeyBati3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpKuzeyBati3.Controls.Add(Me.Label142)
        Me.grpKuzeyBati3.Controls.Add(Me.Label143)
        Me.grpKuzeyBati3.Controls.Add(Me.Label144)
        Me.grpKuzeyBati3.Controls.Add(Me.txtKuzeyBatiAp)
        Me.grpKuzeyBati3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzeyBati3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.grpKuzeyBati3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzeyBati3.Location = New System.Drawing.Point(192, 72)
        Me.grpKuzeyBati3.Name = "grpKuzeyBati3"
        Me.grpKuzeyBati3.Size = New System.Drawing.Size(144, 35)
        Me.grpKuzeyBati3.TabIndex = 48
        Me.grpKuzeyBati3.TabStop = False
        Me.grpKuzeyBati3.Text = "Kuzey-Batı"
        Me.Label142.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(17, 16)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(12, 16)
        Me.Label142.TabIndex = 20
        Me.Label142.Text = "p"
        Me.Label143.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label143.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(28, 13)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(45, 16)
        Me.Label143.TabIndex = 26
        Me.Label143.Text = "( m² )"
        Me.Label144.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(9, 12)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(8, 13)
        Me.Label144.TabIndex = 19
        Me.Label144.Text = "A "
        Me.txtKuzeyBatiAp.BackColor = System.Drawing.SystemColors.Info
        Me.txtKuzeyBatiAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtKuzeyBatiAp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtKuzeyBatiAp.Location = New System.Drawing.Point(80, 9)
        Me.txtKuzeyBatiAp.Name = "txtKuzeyBatiAp"
        Me.txtKuzeyBatiAp.Size = New System.Drawing.Size(56, 20)
        Me.txtKuzeyBatiAp.TabIndex = 18
        Me.txtKuzeyBatiAp.Text = "0"
        Me.grpKuzeyDogu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpKuzeyDogu3.Controls.Add(Me.Label145)
        Me.grpKuzeyDogu3.Controls.Add(Me.Label146)
        Me.grpKuzeyDogu3.Controls.Add(Me.Label147)
        Me.grpKuzeyDogu3.Controls.Add(Me.txtKuzeyDoguAp)
        Me.grpKuzeyDogu3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzeyDogu3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.grpKuzeyDogu3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzeyDogu3.Location = New System.Drawing.Point(40, 72)
        Me.grpKuzeyDogu3.Name = "grpKuzeyDogu3"
        Me.grpKuzeyDogu3.Size = New System.Drawing.Size(144, 35)
        Me.grpKuzeyDogu3.TabIndex = 49
        Me.grpKuzeyDogu3.TabStop = False
        Me.grpKuzeyDogu3.Text = "Kuzey-Doğu"
        Me.Label145.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label145.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(28, 13)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(45, 16)
        Me.Label145.TabIndex = 27
        Me.Label145.Text = "( m² )"
        Me.Label146.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(16, 16)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(12, 16)
        Me.Label146.TabIndex = 21
        Me.Label146.Text = "p"
        Me.Label147.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label147.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(9, 12)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 18)
        Me.Label147.TabIndex = 20
        Me.Label147.Text = "A "
        Me.txtKuzeyDoguAp.BackColor = System.Drawing.SystemColors.Info
        Me.txtKuzeyDoguAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtKuzeyDoguAp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtKuzeyDoguAp.Location = New System.Drawing.Point(80, 9)
        Me.txtKuzeyDoguAp.Name = "txtKuzeyDoguAp"
        Me.txtKuzeyDoguAp.Size = New System.Drawing.Size(56, 20)
        Me.txtKuzeyDoguAp.TabIndex = 19
        Me.txtKuzeyDoguAp.Text = "0"
        Me.grpGuneyBati3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpGuneyBati3.Controls.Add(Me.Label148)
        Me.grpGuneyBati3.Controls.Add(Me.Label149)
        Me.grpGuneyBati3.Controls.Add(Me.Label150)
        Me.grpGuneyBati3.Controls.Add(Me.txtGuneyBatiAp)
        Me.grpGuneyBati3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuneyBati3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.grpGuneyBati3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuneyBati3.Location = New System.Drawing.Point(496, 72)
        Me.grpGuneyBati3.Name = "grpGuneyBati3"
        Me.grpGuneyBati3.Size = New System.Drawing.Size(144, 35)
        Me.grpGuneyBati3.TabIndex = 50
        Me.grpGuneyBati3.TabStop = False
        Me.grpGuneyBati3.Text = "Güney-Batı"
        Me.Label148.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label148.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(28, 13)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(45, 16)
        Me.Label148.TabIndex = 27
        Me.Label148.Text = "( m² )"
        Me.Label149.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(16, 16)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(12, 16)
        Me.Label149.TabIndex = 21
        Me.Label149.Text = "p"
        Me.Label150.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label150.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(9, 12)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 18)
        Me.Label150.TabIndex = 20
        Me.Label150.Text = "A "
        Me.txtGuneyBatiAp.BackColor = System.Drawing.SystemColors.Info
        Me.txtGuneyBatiAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGuneyBatiAp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtGuneyBatiAp.Location = New System.Drawing.Point(80, 9)
        Me.txtGuneyBatiAp.Name = "txtGuneyBatiAp"
        Me.txtGuneyBatiAp.Size = New System.Drawing.Size(56, 20)
        Me.txtGuneyBatiAp.TabIndex = 19
        Me.txtGuneyBatiAp.Text = "0"
        Me.grpGuneyDogu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpGuneyDogu3.Controls.Add(Me.Label151)
        Me.grpGuneyDogu3.Controls.Add(Me.Label152)
        Me.grpGuneyDogu3.Controls.Add(Me.Label153)
        Me.grpGuneyDogu3.Controls.Add(Me.txtGuneyDoguAp)
        Me.grpGuneyDogu3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuneyDogu3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.grpGuneyDogu3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuneyDogu3.Location = New System.Drawing.Point(344, 72)
        Me.grpGuneyDogu3.Name = "grpGuneyDogu3"
        Me.grpGuneyDogu3.Size = New System.Drawing.Size(144, 35)
        Me.grpGuneyDogu3.TabIndex = 51
        Me.grpGuneyDogu3.TabStop = False
        Me.grpGuneyDogu3.Text = "Güney-Doğu"
        Me.Label151.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label151.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(28, 13)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(45, 16)
        Me.Label151.TabIndex = 27
    End Sub
End Class
