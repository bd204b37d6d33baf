Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI


Partial Public Class GunesEnerjisi : Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(GunesEnerjisi))
        Me.rdbGuneyBatiG085.Name = "rdbGuneyBatiG085"
        Me.rdbGuneyBatiG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyBatiG085.TabIndex = 13
        Me.rdbGuneyBatiG085.TabStop = True
        Me.rdbGuneyBatiG085.Text = "0,85"
        Me.grpKuzeyBati2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpKuzeyBati2.Controls.Add(Me.chkBoxGKuzeyBati)
        Me.grpKuzeyBati2.Controls.Add(Me.txtGKuzeyBati)
        Me.grpKuzeyBati2.Controls.Add(Me.rdbKuzeyBatiG050)
        Me.grpKuzeyBati2.Controls.Add(Me.rdbKuzeyBatiG075)
        Me.grpKuzeyBati2.Controls.Add(Me.Label158)
        Me.grpKuzeyBati2.Controls.Add(Me.Label159)
        Me.grpKuzeyBati2.Controls.Add(Me.rdbKuzeyBatiG085)
        Me.grpKuzeyBati2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzeyBati2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpKuzeyBati2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzeyBati2.Location = New System.Drawing.Point(8, 152)
        Me.grpKuzeyBati2.Name = "grpKuzeyBati2"
        Me.grpKuzeyBati2.Size = New System.Drawing.Size(336, 35)
        Me.grpKuzeyBati2.TabIndex = 8
        Me.grpKuzeyBati2.TabStop = False
        Me.grpKuzeyBati2.Text = "Kuzey-Batı"
        Me.chkBoxGKuzeyBati.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxGKuzeyBati.Location = New System.Drawing.Point(226, 12)
        Me.chkBoxGKuzeyBati.Name = "chkBoxGKuzeyBati"
        Me.chkBoxGKuzeyBati.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxGKuzeyBati.TabIndex = 25
        Me.chkBoxGKuzeyBati.Text = "Seç"
        Me.txtGKuzeyBati.BackColor = System.Drawing.SystemColors.Info
        Me.txtGKuzeyBati.Location = New System.Drawing.Point(281, 9)
        Me.txtGKuzeyBati.Name = "txtGKuzeyBati"
        Me.txtGKuzeyBati.ReadOnly = True
        Me.txtGKuzeyBati.Size = New System.Drawing.Size(50, 21)
        Me.txtGKuzeyBati.TabIndex = 24
        Me.txtGKuzeyBati.Text = ""
        Me.rdbKuzeyBatiG050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyBatiG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyBatiG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyBatiG050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKuzeyBatiG050.Location = New System.Drawing.Point(172, 13)
        Me.rdbKuzeyBatiG050.Name = "rdbKuzeyBatiG050"
        Me.rdbKuzeyBatiG050.Size = New System.Drawing.Size(65, 20)
        Me.rdbKuzeyBatiG050.TabIndex = 15
        Me.rdbKuzeyBatiG050.Text = "0,50"
        Me.rdbKuzeyBatiG075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyBatiG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyBatiG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyBatiG075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKuzeyBatiG075.Location = New System.Drawing.Point(111, 13)
        Me.rdbKuzeyBatiG075.Name = "rdbKuzeyBatiG075"
        Me.rdbKuzeyBatiG075.Size = New System.Drawing.Size(65, 20)
        Me.rdbKuzeyBatiG075.TabIndex = 14
        Me.rdbKuzeyBatiG075.Text = "0,75"
        Me.Label158.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label158.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Location = New System.Drawing.Point(9, 12)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(12, 16)
        Me.Label158.TabIndex = 15
        Me.Label158.Text = "g"
        Me.Label159.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label159.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(17, 18)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(30, 14)
        Me.Label159.TabIndex = 21
        Me.Label159.Text = "_|_"
        Me.rdbKuzeyBatiG085.Checked = True
        Me.rdbKuzeyBatiG085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyBatiG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyBatiG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyBatiG085.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKuzeyBatiG085.Location = New System.Drawing.Point(51, 13)
        Me.rdbKuzeyBatiG085.Name = "rdbKuzeyBatiG085"
        Me.rdbKuzeyBatiG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbKuzeyBatiG085.TabIndex = 13
        Me.rdbKuzeyBatiG085.TabStop = True
        Me.rdbKuzeyBatiG085.Text = "0,85"
        Me.grpGuneyDogu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpGuneyDogu2.Controls.Add(Me.chkBoxGGuneyDogu)
        Me.grpGuneyDogu2.Controls.Add(Me.txtGGuneyDogu)
        Me.grpGuneyDogu2.Controls.Add(Me.rdbGuneyDoguG050)
        Me.grpGuneyDogu2.Controls.Add(Me.rdbGuneyDoguG075)
        Me.grpGuneyDogu2.Controls.Add(Me.Label160)
        Me.grpGuneyDogu2.Controls.Add(Me.Label161)
        Me.grpGuneyDogu2.Controls.Add(Me.rdbGuneyDoguG085)
        Me.grpGuneyDogu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuneyDogu2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpGuneyDogu2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuneyDogu2.Location = New System.Drawing.Point(8, 254)
        Me.grpGuneyDogu2.Name = "grpGuneyDogu2"
        Me.grpGuneyDogu2.Size = New System.Drawing.Size(336, 35)
        Me.grpGuneyDogu2.TabIndex = 11
        Me.grpGuneyDogu2.TabStop = False
        Me.grpGuneyDogu2.Text = "Güney-Doğu"
        Me.chkBoxGGuneyDogu.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxGGuneyDogu.Location = New System.Drawing.Point(226, 12)
        Me.chkBoxGGuneyDogu.Name = "chkBoxGGuneyDogu"
        Me.chkBoxGGuneyDogu.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxGGuneyDogu.TabIndex = 29
        Me.chkBoxGGuneyDogu.Text = "Seç"
        Me.txtGGuneyDogu.BackColor = System.Drawing.SystemColors.Info
        Me.txtGGuneyDogu.Location = New System.Drawing.Point(281, 9)
        Me.txtGGuneyDogu.Name = "txtGGuneyDogu"
        Me.txtGGuneyDogu.ReadOnly = True
        Me.txtGGuneyDogu.Size = New System.Drawing.Size(50, 21)
        Me.txtGGuneyDogu.TabIndex = 28
        Me.txtGGuneyDogu.Text = ""
        Me.rdbGuneyDoguG050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyDoguG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyDoguG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyDoguG050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGuneyDoguG050.Location = New System.Drawing.Point(172, 13)
        Me.rdbGuneyDoguG050.Name = "rdbGuneyDoguG050"
        Me.rdbGuneyDoguG050.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyDoguG050.TabIndex = 15
        Me.rdbGuneyDoguG050.Text = "0,50"
        Me.rdbGuneyDoguG075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyDoguG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyDoguG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyDoguG075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGuneyDoguG075.Location = New System.Drawing.Point(111, 13)
        Me.rdbGuneyDoguG075.Name = "rdbGuneyDoguG075"
        Me.rdbGuneyDoguG075.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyDoguG075.TabIndex = 14
        Me.rdbGuneyDoguG075.Text = "0,75"
        Me.Label160.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label160.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label160.Location = New System.Drawing.Point(9, 12)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(12, 16)
        Me.Label160.TabIndex = 26
        Me.Label160.Text = "g"
        Me.Label161.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label161.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(17, 18)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(30, 14)
        Me.Label161.TabIndex = 27
        Me.Label161.Text = "_|_"
        Me.rdbGuneyDoguG085.Checked = True
        Me.rdbGuneyDoguG085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyDoguG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyDoguG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyDoguG085.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGuneyDoguG085.Location = New System.Drawing.Point(51, 13)
        Me.rdbGuneyDoguG085.Name = "rdbGuneyDoguG085"
        Me.rdbGuneyDoguG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyDoguG085.TabIndex = 13
        Me.rdbGuneyDoguG085.TabStop = True
        Me.rdbGuneyDoguG085.Text = "0,85"
        Me.grpBati2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpBati2.Controls.Add(Me.chkBoxGBati)
        Me.grpBati2.Controls.Add(Me.txtGBati)
        Me.grpBati2.Controls.Add(Me.rdbBatiG050)
        Me.grpBati2.Controls.Add(Me.rdbBatiG075)
        Me.grpBati2.Controls.Add(Me.Label20)
        Me.grpBati2.Controls.Add(Me.Label21)
        Me.grpBati2.Controls.Add(Me.rdbBatiG085)
        Me.grpBati2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpBati2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpBati2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpBati2.Location = New System.Drawing.Point(8, 50)
        Me.grpBati2.Name = "grpBati2"
        Me.grpBati2.Size = New System.Drawing.Size(336, 35)
        Me.grpBati2.TabIndex = 5
        Me.grpBati2.TabStop = False
        Me.grpBati2.Text = "Batı"
        Me.chkBoxGBati.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxGBati.Location = New System.Drawing.Point(226, 12)
        Me.chkBoxGBati.Name = "chkBoxGBati"
        Me.chkBoxGBati.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxGBati.TabIndex = 25
        Me.chkBoxGBati.Text = "Seç"
        Me.txtGBati.BackColor = System.Drawing.SystemColors.Info
        Me.txtGBati.Location = New System.Drawing.Point(281, 9)
        Me.txtGBati.Name = "txtGBati"
        Me.txtGBati.ReadOnly = True
        Me.txtGBati.Size = New System.Drawing.Size(50, 21)
        Me.txtGBati.TabIndex = 24
        Me.txtGBati.Text = ""
        Me.rdbBatiG050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbBatiG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbBatiG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbBatiG050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbBatiG050.Location = New System.Drawing.Point(172, 13)
        Me.rdbBatiG050.Name = "rdbBatiG050"
        Me.rdbBatiG050.Size = New System.Drawing.Size(65, 20)
        Me.rdbBatiG050.TabIndex = 15
        Me.rdbBatiG050.Text = "0,50"
        Me.rdbBatiG075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbBatiG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbBatiG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbBatiG075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbBatiG075.Location = New System.Drawing.Point(111, 13)
        Me.rdbBatiG075.Name = "rdbBatiG075"
        Me.rdbBatiG075.Size = New System.Drawing.Size(65, 20)
        Me.rdbBatiG075.TabIndex = 14
        Me.rdbBatiG075.Text = "0,75"
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(9, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 16)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "g"
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label21.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(17, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 14)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "_|_"
        Me.rdbBatiG085.Checked = True
        Me.rdbBatiG085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbBatiG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbBatiG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbBatiG085.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbBatiG085.Location = New System.Drawing.Point(51, 13)
        Me.rdbBatiG085.Name = "rdbBatiG085"
        Me.rdbBatiG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbBatiG085.TabIndex = 13
        Me.rdbBatiG085.TabStop = True
        Me.rdbBatiG085.Text = "0,85"
        Me.grpGuney2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpGuney2.Controls.Add(Me.chkBoxGGuney)
        Me.grpGuney2.Controls.Add(Me.txtGGuney)
        Me.grpGuney2.Controls.Add(Me.rdbGuneyG050)
        Me.grpGuney2.Controls.Add(Me.rdbGuneyG075)
        Me.grpGuney2.Controls.Add(Me.Label22)
        Me.grpGuney2.Controls.Add(Me.Label23)
        Me.grpGuney2.Controls.Add(Me.rdbGuneyG085)
        Me.grpGuney2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpGuney2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpGuney2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpGuney2.Location = New System.Drawing.Point(8, 84)
        Me.grpGuney2.Name = "grpGuney2"
        Me.grpGuney2.Size = New System.Drawing.Size(336, 35)
        Me.grpGuney2.TabIndex = 6
        Me.grpGuney2.TabStop = False
        Me.grpGuney2.Text = "Güney"
        Me.chkBoxGGuney.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxGGuney.Location = New System.Drawing.Point(226, 12)
        Me.chkBoxGGuney.Name = "chkBoxGGuney"
        Me.chkBoxGGuney.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxGGuney.TabIndex = 27
        Me.chkBoxGGuney.Text = "Seç"
        Me.txtGGuney.BackColor = System.Drawing.SystemColors.Info
        Me.txtGGuney.Location = New System.Drawing.Point(281, 9)
        Me.txtGGuney.Name = "txtGGuney"
        Me.txtGGuney.ReadOnly = True
        Me.txtGGuney.Size = New System.Drawing.Size(50, 21)
        Me.txtGGuney.TabIndex = 26
        Me.txtGGuney.Text = ""
        Me.rdbGuneyG050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyG050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGuneyG050.Location = New System.Drawing.Point(172, 13)
        Me.rdbGuneyG050.Name = "rdbGuneyG050"
        Me.rdbGuneyG050.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyG050.TabIndex = 15
        Me.rdbGuneyG050.Text = "0,50"
        Me.rdbGuneyG075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyG075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGuneyG075.Location = New System.Drawing.Point(111, 13)
        Me.rdbGuneyG075.Name = "rdbGuneyG075"
        Me.rdbGuneyG075.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyG075.TabIndex = 14
        Me.rdbGuneyG075.Text = "0,75"
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(9, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 16)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "g"
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label23.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(17, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 14)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "_|_"
        Me.rdbGuneyG085.Checked = True
        Me.rdbGuneyG085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbGuneyG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbGuneyG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbGuneyG085.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGuneyG085.Location = New System.Drawing.Point(51, 13)
        Me.rdbGuneyG085.Name = "rdbGuneyG085"
        Me.rdbGuneyG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbGuneyG085.TabIndex = 13
        Me.rdbGuneyG085.TabStop = True
        Me.rdbGuneyG085.Text = "0,85"
        Me.grpDogu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.grpDogu2.Controls.Add(Me.chkBoxGDogu)
        Me.grpDogu2.Controls.Add(Me.txtGDogu)
        Me.grpDogu2.Controls.Add(Me.rdbDoguG050)
        Me.grpDogu2.Controls.Add(Me.rdbDoguG075)
        Me.grpDogu2.Controls.Add(Me.Label18)
        Me.grpDogu2.Controls.Add(Me.Label19)
        Me.grpDogu2.Controls.Add(Me.rdbDoguG085)
        Me.grpDogu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpDogu2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpDogu2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpDogu2.Location = New System.Drawing.Point(8, 16)
        Me.grpDogu2.Name = "grpDogu2"
        Me.grpDogu2.Size = New System.Drawing.Size(336, 35)
        Me.grpDogu2.TabIndex = 4
        Me.grpDogu2.TabStop = False
        Me.grpDogu2.Text = "Doğu"
        Me.chkBoxGDogu.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxGDogu.Location = New System.Drawing.Point(226, 12)
        Me.chkBoxGDogu.Name = "chkBoxGDogu"
        Me.chkBoxGDogu.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxGDogu.TabIndex = 23
        Me.chkBoxGDogu.Text = "Seç"
        Me.txtGDogu.BackColor = System.Drawing.SystemColors.Info
        Me.txtGDogu.Location = New System.Drawing.Point(281, 9)
        Me.txtGDogu.Name = "txtGDogu"
        Me.txtGDogu.ReadOnly = True
        Me.txtGDogu.Size = New System.Drawing.Size(50, 21)
        Me.txtGDogu.TabIndex = 22
        Me.txtGDogu.Text = ""
        Me.rdbDoguG050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbDoguG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbDoguG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbDoguG050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbDoguG050.Location = New System.Drawing.Point(172, 13)
        Me.rdbDoguG050.Name = "rdbDoguG050"
        Me.rdbDoguG050.Size = New System.Drawing.Size(65, 20)
        Me.rdbDoguG050.TabIndex = 15
        Me.rdbDoguG050.Text = "0,50"
        Me.rdbDoguG075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbDoguG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbDoguG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbDoguG075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbDoguG075.Location = New System.Drawing.Point(111, 13)
        Me.rdbDoguG075.Name = "rdbDoguG075"
        Me.rdbDoguG075.Size = New System.Drawing.Size(65, 20)
        Me.rdbDoguG075.TabIndex = 14
        Me.rdbDoguG075.Text = "0,75"
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(9, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 16)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "g"
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label19.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(17, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 14)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "_|_"
        Me.rdbDoguG085.Checked = True
        Me.rdbDoguG085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbDoguG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbDoguG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbDoguG085.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbDoguG085.Location = New System.Drawing.Point(51, 13)
        Me.rdbDoguG085.Name = "rdbDoguG085"
        Me.rdbDoguG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbDoguG085.TabIndex = 13
        Me.rdbDoguG085.TabStop = True
        Me.rdbDoguG085.Text = "0,85"
        Me.grpKuzey2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.grpKuzey2.Controls.Add(Me.chkBoxGkuzey)
        Me.grpKuzey2.Controls.Add(Me.txtGKuzey)
        Me.grpKuzey2.Controls.Add(Me.rdbKuzeyG050)
        Me.grpKuzey2.Controls.Add(Me.rdbKuzeyG075)
        Me.grpKuzey2.Controls.Add(Me.Label24)
        Me.grpKuzey2.Controls.Add(Me.Label25)
        Me.grpKuzey2.Controls.Add(Me.rdbKuzeyG085)
        Me.grpKuzey2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpKuzey2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpKuzey2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpKuzey2.Location = New System.Drawing.Point(8, 118)
        Me.grpKuzey2.Name = "grpKuzey2"
        Me.grpKuzey2.Size = New System.Drawing.Size(336, 35)
        Me.grpKuzey2.TabIndex = 7
        Me.grpKuzey2.TabStop = False
        Me.grpKuzey2.Text = "Kuzey"
        Me.chkBoxGkuzey.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkBoxGkuzey.Location = New System.Drawing.Point(226, 12)
        Me.chkBoxGkuzey.Name = "chkBoxGkuzey"
        Me.chkBoxGkuzey.Size = New System.Drawing.Size(50, 21)
        Me.chkBoxGkuzey.TabIndex = 29
        Me.chkBoxGkuzey.Text = "Seç"
        Me.txtGKuzey.BackColor = System.Drawing.SystemColors.Info
        Me.txtGKuzey.Location = New System.Drawing.Point(281, 9)
        Me.txtGKuzey.Name = "txtGKuzey"
        Me.txtGKuzey.ReadOnly = True
        Me.txtGKuzey.Size = New System.Drawing.Size(50, 21)
        Me.txtGKuzey.TabIndex = 28
        Me.txtGKuzey.Text = ""
        Me.rdbKuzeyG050.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyG050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKuzeyG050.Location = New System.Drawing.Point(172, 13)
        Me.rdbKuzeyG050.Name = "rdbKuzeyG050"
        Me.rdbKuzeyG050.Size = New System.Drawing.Size(65, 20)
        Me.rdbKuzeyG050.TabIndex = 15
        Me.rdbKuzeyG050.Text = "0,50"
        Me.rdbKuzeyG075.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyG075.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKuzeyG075.Location = New System.Drawing.Point(111, 13)
        Me.rdbKuzeyG075.Name = "rdbKuzeyG075"
        Me.rdbKuzeyG075.Size = New System.Drawing.Size(65, 20)
        Me.rdbKuzeyG075.TabIndex = 14
        Me.rdbKuzeyG075.Text = "0,75"
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(9, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(12, 16)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "g"
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label25.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(17, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 14)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "_|_"
        Me.rdbKuzeyG085.Checked = True
        Me.rdbKuzeyG085.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rdbKuzeyG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKuzeyG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.rdbKuzeyG085.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKuzeyG085.Location = New System.Drawing.Point(51, 13)
        Me.rdbKuzeyG085.Name = "rdbKuzeyG085"
        Me.rdbKuzeyG085.Size = New System.Drawing.Size(65, 20)
        Me.rdbKuzeyG085.TabIndex = 13
        Me.rdbKuzeyG085.TabStop = True
        Me.rdbKuzeyG085.Text = "0,85"
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(706, 580)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbCtrlGunes)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GunesEnerjisi"
        Me.ShowInTaskbar = False
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tbCtrlGunes.ResumeLayout(False)
        Me.tbCtrl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grpRAnaMenu.ResumeLayout(False)
        Me.grpYatay1.ResumeLayout(False)
        Me.grpGuneyDogu1.ResumeLayout(False)
        Me.grpGuneyBati1.ResumeLayout(False)
        Me.grpKuzeyDogu1.ResumeLayout(False)
        Me.grpKuzeyBati1.ResumeLayout(False)
        Me.grpKuzey1.ResumeLayout(False)
        Me.grpBati1.ResumeLayout(False)
        Me.grpGuney1.ResumeLayout(False)
        Me.grpDogu1.ResumeLayout(False)
        Me.grpBox03.ResumeLayout(False)
        Me.grpKuzeyBati3.ResumeLayout(False)
        Me.grpKuzeyDogu3.ResumeLayout(False)
        Me.grpGuneyBati3.ResumeLayout(False)
        Me.grpGuneyDogu3.ResumeLayout(False)
        Me.grpDogu3.ResumeLayout(False)
        Me.grpBati3.ResumeLayout(False)
        Me.grpGuney3.ResumeLayout(False)
        Me.grpKuzey3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grpyatay3.ResumeLayout(False)
        Me.grpGAnaMenu.ResumeLayout(False)
        Me.grpYatay2.ResumeLayout(False)
        Me.grpKuzeyDogu2.ResumeLayout(False)
        Me.grpGuneyBati2.ResumeLayout(False)
        Me.grpKuzeyBati2.ResumeLayout(False)
        Me.grpGuneyDogu2.ResumeLayout(False)
        Me.grpBati2.ResumeLayout(False)
        Me.grpGuney2.ResumeLayout(False)
        Me.grpDogu2.ResumeLayout(False)
        Me.grpKuzey2.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
End Class
