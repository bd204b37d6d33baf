Imports System.Data.OleDb
Imports System.Windows.Forms.MessageBox
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports CrystalDecisions.CrystalReports

Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Label151.Text = "( m² )"
        Label152.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label152.ForeColor = System.Drawing.SystemColors.ControlText
        Label152.Location = New System.Drawing.Point(16, 16)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(12, 16)
        Label152.TabIndex = 21
        Label152.Text = "p"
        Label153.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label153.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Label153.Location = New System.Drawing.Point(9, 12)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(16, 18)
        Label153.TabIndex = 20
        Label153.Text = "A "
        txtGuneyDoguAp.BackColor = System.Drawing.SystemColors.Info
        txtGuneyDoguAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        txtGuneyDoguAp.ForeColor = System.Drawing.SystemColors.ControlText
        txtGuneyDoguAp.Location = New System.Drawing.Point(80, 9)
        txtGuneyDoguAp.Name = "txtGuneyDoguAp"
        txtGuneyDoguAp.Size = New System.Drawing.Size(56, 20)
        txtGuneyDoguAp.TabIndex = 19
        txtGuneyDoguAp.Text = "0"
        grpDogu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        grpDogu3.Controls.Add(Label39)
        grpDogu3.Controls.Add(Label43)
        grpDogu3.Controls.Add(Label35)
        grpDogu3.Controls.Add(txtDoguAp)
        grpDogu3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpDogu3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        grpDogu3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpDogu3.Location = New System.Drawing.Point(40, 32)
        grpDogu3.Name = "grpDogu3"
        grpDogu3.Size = New System.Drawing.Size(143, 35)
        grpDogu3.TabIndex = 8
        grpDogu3.TabStop = False
        grpDogu3.Text = "Doğu"
        Label39.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Label39.Location = New System.Drawing.Point(17, 16)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(12, 16)
        Label39.TabIndex = 20
        Label39.Text = "p"
        Label43.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label43.ForeColor = System.Drawing.Color.Black
        Label43.Location = New System.Drawing.Point(28, 13)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(45, 16)
        Label43.TabIndex = 26
        Label43.Text = "( m² )"
        Label35.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Label35.Location = New System.Drawing.Point(9, 12)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(8, 13)
        Label35.TabIndex = 19
        Label35.Text = "A "
        txtDoguAp.BackColor = System.Drawing.SystemColors.Info
        txtDoguAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        txtDoguAp.ForeColor = System.Drawing.SystemColors.ControlText
        txtDoguAp.Location = New System.Drawing.Point(80, 9)
        txtDoguAp.Name = "txtDoguAp"
        txtDoguAp.Size = New System.Drawing.Size(56, 20)
        txtDoguAp.TabIndex = 18
        txtDoguAp.Text = "0"
        grpBati3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        grpBati3.Controls.Add(Label44)
        grpBati3.Controls.Add(Label40)
        grpBati3.Controls.Add(Label36)
        grpBati3.Controls.Add(txtBatiAp)
        grpBati3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpBati3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        grpBati3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpBati3.Location = New System.Drawing.Point(192, 32)
        grpBati3.Name = "grpBati3"
        grpBati3.Size = New System.Drawing.Size(143, 35)
        grpBati3.TabIndex = 9
        grpBati3.TabStop = False
        grpBati3.Text = "Batı"
        Label44.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label44.ForeColor = System.Drawing.Color.Black
        Label44.Location = New System.Drawing.Point(28, 13)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(45, 16)
        Label44.TabIndex = 27
        Label44.Text = "( m² )"
        Label40.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Label40.Location = New System.Drawing.Point(16, 16)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(12, 16)
        Label40.TabIndex = 21
        Label40.Text = "p"
        Label36.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Label36.Location = New System.Drawing.Point(9, 12)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(16, 18)
        Label36.TabIndex = 20
        Label36.Text = "A "
        txtBatiAp.BackColor = System.Drawing.SystemColors.Info
        txtBatiAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        txtBatiAp.ForeColor = System.Drawing.SystemColors.ControlText
        txtBatiAp.Location = New System.Drawing.Point(80, 9)
        txtBatiAp.Name = "txtBatiAp"
        txtBatiAp.Size = New System.Drawing.Size(56, 20)
        txtBatiAp.TabIndex = 19
        txtBatiAp.Text = "0"
        grpGuney3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        grpGuney3.Controls.Add(Label45)
        grpGuney3.Controls.Add(Label41)
        grpGuney3.Controls.Add(Label37)
        grpGuney3.Controls.Add(txtGuneyAp)
        grpGuney3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpGuney3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        grpGuney3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpGuney3.Location = New System.Drawing.Point(344, 32)
        grpGuney3.Name = "grpGuney3"
        grpGuney3.Size = New System.Drawing.Size(143, 35)
        grpGuney3.TabIndex = 10
        grpGuney3.TabStop = False
        grpGuney3.Text = "Güney"
        Label45.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label45.ForeColor = System.Drawing.Color.Black
        Label45.Location = New System.Drawing.Point(28, 13)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(45, 16)
        Label45.TabIndex = 27
        Label45.Text = "( m² )"
        Label41.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Label41.Location = New System.Drawing.Point(16, 16)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(12, 16)
        Label41.TabIndex = 21
        Label41.Text = "p"
        Label37.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Label37.Location = New System.Drawing.Point(9, 12)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(16, 18)
        Label37.TabIndex = 20
        Label37.Text = "A "
        txtGuneyAp.BackColor = System.Drawing.SystemColors.Info
        txtGuneyAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        txtGuneyAp.ForeColor = System.Drawing.SystemColors.ControlText
        txtGuneyAp.Location = New System.Drawing.Point(80, 9)
        txtGuneyAp.Name = "txtGuneyAp"
        txtGuneyAp.Size = New System.Drawing.Size(56, 20)
        txtGuneyAp.TabIndex = 19
        txtGuneyAp.Text = "0"
        grpKuzey3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        grpKuzey3.Controls.Add(Label46)
        grpKuzey3.Controls.Add(Label42)
        grpKuzey3.Controls.Add(Label38)
        grpKuzey3.Controls.Add(txtKuzeyAp)
        grpKuzey3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpKuzey3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        grpKuzey3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpKuzey3.Location = New System.Drawing.Point(496, 32)
        grpKuzey3.Name = "grpKuzey3"
        grpKuzey3.Size = New System.Drawing.Size(143, 35)
        grpKuzey3.TabIndex = 11
        grpKuzey3.TabStop = False
        grpKuzey3.Text = "Kuzey"
        Label46.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label46.ForeColor = System.Drawing.Color.Black
        Label46.Location = New System.Drawing.Point(28, 13)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(45, 16)
        Label46.TabIndex = 27
        Label46.Text = "( m² )"
        Label42.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Label42.Location = New System.Drawing.Point(16, 16)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(12, 16)
        Label42.TabIndex = 21
        Label42.Text = "p"
        Label38.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Label38.Location = New System.Drawing.Point(9, 12)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(16, 18)
        Label38.TabIndex = 20
        Label38.Text = "A "
        txtKuzeyAp.BackColor = System.Drawing.SystemColors.Info
        txtKuzeyAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        txtKuzeyAp.ForeColor = System.Drawing.SystemColors.ControlText
        txtKuzeyAp.Location = New System.Drawing.Point(80, 9)
        txtKuzeyAp.Name = "txtKuzeyAp"
        txtKuzeyAp.Size = New System.Drawing.Size(56, 20)
        txtKuzeyAp.TabIndex = 19
        txtKuzeyAp.Text = "0"
        GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        GroupBox1.Controls.Add(Label53)
        GroupBox1.Controls.Add(lblEnterA)
        GroupBox1.Controls.Add(lblToplamA)
        GroupBox1.Controls.Add(Label51)
        GroupBox1.Controls.Add(Label50)
        GroupBox1.Controls.Add(grpyatay3)
        GroupBox1.Controls.Add(GroupBox3)
        GroupBox1.Location = New System.Drawing.Point(8, 16)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(674, 136)
        GroupBox1.TabIndex = 52
        GroupBox1.TabStop = False
        Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label53.Location = New System.Drawing.Point(464, 112)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(8, 16)
        Label53.TabIndex = 57
        Label53.Text = "/"
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblEnterA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lblEnterA.ForeColor = System.Drawing.Color.Red
        lblEnterA.Location = New System.Drawing.Point(480, 112)
        lblEnterA.Name = "lblEnterA"
        lblEnterA.Size = New System.Drawing.Size(136, 16)
        lblEnterA.TabIndex = 56
        lblEnterA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblToplamA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        lblToplamA.ForeColor = System.Drawing.Color.Red
        lblToplamA.Location = New System.Drawing.Point(328, 112)
        lblToplamA.Name = "lblToplamA"
        lblToplamA.Size = New System.Drawing.Size(136, 16)
        lblToplamA.TabIndex = 55
        lblToplamA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label51.Location = New System.Drawing.Point(480, 96)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(136, 16)
        Label51.TabIndex = 54
        Label51.Text = "Girilmiş Pencere Alanı"
        Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label50.Location = New System.Drawing.Point(336, 96)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(136, 16)
        Label50.TabIndex = 53
        Label50.Text = "Toplam Pencere Alanı"
        grpyatay3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        grpyatay3.Controls.Add(Label162)
        grpyatay3.Controls.Add(Label163)
        grpyatay3.Controls.Add(Label164)
        grpyatay3.Controls.Add(txtYatayAp)
        grpyatay3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpyatay3.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        grpyatay3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpyatay3.Location = New System.Drawing.Point(32, 96)
        grpyatay3.Name = "grpyatay3"
        grpyatay3.Size = New System.Drawing.Size(144, 35)
        grpyatay3.TabIndex = 52
        grpyatay3.TabStop = False
        grpyatay3.Text = "Yatay"
        Label162.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label162.ForeColor = System.Drawing.Color.Black
        Label162.Location = New System.Drawing.Point(28, 13)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(45, 16)
        Label162.TabIndex = 27
        Label162.Text = "( m² )"
        Label163.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label163.ForeColor = System.Drawing.SystemColors.ControlText
        Label163.Location = New System.Drawing.Point(16, 16)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(12, 16)
        Label163.TabIndex = 21
        Label163.Text = "p"
        Label164.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label164.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Label164.Location = New System.Drawing.Point(9, 12)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(16, 18)
        Label164.TabIndex = 20
        Label164.Text = "A "
        txtYatayAp.BackColor = System.Drawing.SystemColors.Info
        txtYatayAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        txtYatayAp.ForeColor = System.Drawing.SystemColors.ControlText
        txtYatayAp.Location = New System.Drawing.Point(80, 9)
        txtYatayAp.Name = "txtYatayAp"
        txtYatayAp.Size = New System.Drawing.Size(56, 20)
        txtYatayAp.TabIndex = 19
        txtYatayAp.Text = "0"
        GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        GroupBox3.Location = New System.Drawing.Point(184, 96)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(144, 35)
        GroupBox3.TabIndex = 0
        GroupBox3.TabStop = False
        grpGAnaMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        grpGAnaMenu.Controls.Add(grpYatay2)
        grpGAnaMenu.Controls.Add(grpKuzeyDogu2)
        grpGAnaMenu.Controls.Add(grpGuneyBati2)
        grpGAnaMenu.Controls.Add(grpKuzeyBati2)
        grpGAnaMenu.Controls.Add(grpGuneyDogu2)
        grpGAnaMenu.Controls.Add(grpBati2)
        grpGAnaMenu.Controls.Add(grpGuney2)
        grpGAnaMenu.Controls.Add(grpDogu2)
        grpGAnaMenu.Controls.Add(grpKuzey2)
        grpGAnaMenu.FlatStyle = System.Windows.Forms.FlatStyle.System
        grpGAnaMenu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        grpGAnaMenu.ForeColor = System.Drawing.Color.Black
        grpGAnaMenu.Location = New System.Drawing.Point(344, 224)
        grpGAnaMenu.Name = "grpGAnaMenu"
        grpGAnaMenu.Size = New System.Drawing.Size(352, 332)
        grpGAnaMenu.TabIndex = 58
        grpGAnaMenu.TabStop = False
        grpYatay2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        grpYatay2.Controls.Add(chkBoxGYatay)
        grpYatay2.Controls.Add(txtGYatay)
        grpYatay2.Controls.Add(rdbYatayG050)
        grpYatay2.Controls.Add(rdbYatayG075)
        grpYatay2.Controls.Add(Label167)
        grpYatay2.Controls.Add(Label168)
        grpYatay2.Controls.Add(rdbYatayG085)
        grpYatay2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpYatay2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        grpYatay2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpYatay2.Location = New System.Drawing.Point(8, 292)
        grpYatay2.Name = "grpYatay2"
        grpYatay2.Size = New System.Drawing.Size(336, 35)
        grpYatay2.TabIndex = 12
        grpYatay2.TabStop = False
        grpYatay2.Text = "Yatay"
        chkBoxGYatay.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        chkBoxGYatay.Location = New System.Drawing.Point(226, 12)
        chkBoxGYatay.Name = "chkBoxGYatay"
        chkBoxGYatay.Size = New System.Drawing.Size(50, 21)
        chkBoxGYatay.TabIndex = 27
        chkBoxGYatay.Text = "Seç"
        txtGYatay.BackColor = System.Drawing.SystemColors.Info
        txtGYatay.Location = New System.Drawing.Point(281, 9)
        txtGYatay.Name = "txtGYatay"
        txtGYatay.ReadOnly = True
        txtGYatay.Size = New System.Drawing.Size(50, 21)
        txtGYatay.TabIndex = 26
        txtGYatay.Text = ""
        rdbYatayG050.Cursor = System.Windows.Forms.Cursors.Hand
        rdbYatayG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbYatayG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbYatayG050.ForeColor = System.Drawing.SystemColors.ControlText
        rdbYatayG050.Location = New System.Drawing.Point(172, 13)
        rdbYatayG050.Name = "rdbYatayG050"
        rdbYatayG050.Size = New System.Drawing.Size(65, 20)
        rdbYatayG050.TabIndex = 15
        rdbYatayG050.Text = "0,50"
        rdbYatayG075.Cursor = System.Windows.Forms.Cursors.Hand
        rdbYatayG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbYatayG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbYatayG075.ForeColor = System.Drawing.SystemColors.ControlText
        rdbYatayG075.Location = New System.Drawing.Point(111, 13)
        rdbYatayG075.Name = "rdbYatayG075"
        rdbYatayG075.Size = New System.Drawing.Size(65, 20)
        rdbYatayG075.TabIndex = 14
        rdbYatayG075.Text = "0,75"
        Label167.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label167.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Label167.Location = New System.Drawing.Point(9, 12)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(12, 16)
        Label167.TabIndex = 24
        Label167.Text = "g"
        Label168.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label168.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Label168.ForeColor = System.Drawing.Color.Black
        Label168.Location = New System.Drawing.Point(17, 18)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(30, 14)
        Label168.TabIndex = 25
        Label168.Text = "_|_"
        rdbYatayG085.Checked = True
        rdbYatayG085.Cursor = System.Windows.Forms.Cursors.Hand
        rdbYatayG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbYatayG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbYatayG085.ForeColor = System.Drawing.SystemColors.ControlText
        rdbYatayG085.Location = New System.Drawing.Point(51, 13)
        rdbYatayG085.Name = "rdbYatayG085"
        rdbYatayG085.Size = New System.Drawing.Size(65, 20)
        rdbYatayG085.TabIndex = 13
        rdbYatayG085.TabStop = True
        rdbYatayG085.Text = "0,85"
        grpKuzeyDogu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        grpKuzeyDogu2.Controls.Add(chkBoxGKuzeyDogu)
        grpKuzeyDogu2.Controls.Add(txtGKuzeyDogu)
        grpKuzeyDogu2.Controls.Add(rdbKuzeyDoguG050)
        grpKuzeyDogu2.Controls.Add(rdbKuzeyDoguG075)
        grpKuzeyDogu2.Controls.Add(Label154)
        grpKuzeyDogu2.Controls.Add(Label155)
        grpKuzeyDogu2.Controls.Add(rdbKuzeyDoguG085)
        grpKuzeyDogu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpKuzeyDogu2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        grpKuzeyDogu2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpKuzeyDogu2.Location = New System.Drawing.Point(8, 186)
        grpKuzeyDogu2.Name = "grpKuzeyDogu2"
        grpKuzeyDogu2.Size = New System.Drawing.Size(336, 35)
        grpKuzeyDogu2.TabIndex = 9
        grpKuzeyDogu2.TabStop = False
        grpKuzeyDogu2.Text = "Kuzey-Doğu"
        chkBoxGKuzeyDogu.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        chkBoxGKuzeyDogu.Location = New System.Drawing.Point(226, 12)
        chkBoxGKuzeyDogu.Name = "chkBoxGKuzeyDogu"
        chkBoxGKuzeyDogu.Size = New System.Drawing.Size(50, 21)
        chkBoxGKuzeyDogu.TabIndex = 25
        chkBoxGKuzeyDogu.Text = "Seç"
        txtGKuzeyDogu.BackColor = System.Drawing.SystemColors.Info
        txtGKuzeyDogu.Location = New System.Drawing.Point(281, 9)
        txtGKuzeyDogu.Name = "txtGKuzeyDogu"
        txtGKuzeyDogu.ReadOnly = True
        txtGKuzeyDogu.Size = New System.Drawing.Size(50, 21)
        txtGKuzeyDogu.TabIndex = 24
        txtGKuzeyDogu.Text = ""
        rdbKuzeyDoguG050.Cursor = System.Windows.Forms.Cursors.Hand
        rdbKuzeyDoguG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbKuzeyDoguG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbKuzeyDoguG050.ForeColor = System.Drawing.SystemColors.ControlText
        rdbKuzeyDoguG050.Location = New System.Drawing.Point(172, 13)
        rdbKuzeyDoguG050.Name = "rdbKuzeyDoguG050"
        rdbKuzeyDoguG050.Size = New System.Drawing.Size(65, 20)
        rdbKuzeyDoguG050.TabIndex = 15
        rdbKuzeyDoguG050.Text = "0,50"
        rdbKuzeyDoguG075.Cursor = System.Windows.Forms.Cursors.Hand
        rdbKuzeyDoguG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbKuzeyDoguG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbKuzeyDoguG075.ForeColor = System.Drawing.SystemColors.ControlText
        rdbKuzeyDoguG075.Location = New System.Drawing.Point(111, 13)
        rdbKuzeyDoguG075.Name = "rdbKuzeyDoguG075"
        rdbKuzeyDoguG075.Size = New System.Drawing.Size(65, 20)
        rdbKuzeyDoguG075.TabIndex = 14
        rdbKuzeyDoguG075.Text = "0,75"
        Label154.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label154.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Label154.Location = New System.Drawing.Point(9, 12)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(12, 16)
        Label154.TabIndex = 22
        Label154.Text = "g"
        Label155.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label155.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Label155.ForeColor = System.Drawing.Color.Black
        Label155.Location = New System.Drawing.Point(17, 18)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(30, 14)
        Label155.TabIndex = 23
        Label155.Text = "_|_"
        rdbKuzeyDoguG085.Checked = True
        rdbKuzeyDoguG085.Cursor = System.Windows.Forms.Cursors.Hand
        rdbKuzeyDoguG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbKuzeyDoguG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbKuzeyDoguG085.ForeColor = System.Drawing.SystemColors.ControlText
        rdbKuzeyDoguG085.Location = New System.Drawing.Point(51, 13)
        rdbKuzeyDoguG085.Name = "rdbKuzeyDoguG085"
        rdbKuzeyDoguG085.Size = New System.Drawing.Size(65, 20)
        rdbKuzeyDoguG085.TabIndex = 13
        rdbKuzeyDoguG085.TabStop = True
        rdbKuzeyDoguG085.Text = "0,85"
        grpGuneyBati2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        grpGuneyBati2.Controls.Add(chkBoxGGuneyBati)
        grpGuneyBati2.Controls.Add(txtGGuneyBati)
        grpGuneyBati2.Controls.Add(rdbGuneyBatiG050)
        grpGuneyBati2.Controls.Add(rdbGuneyBatiG075)
        grpGuneyBati2.Controls.Add(Label156)
        grpGuneyBati2.Controls.Add(Label157)
        grpGuneyBati2.Controls.Add(rdbGuneyBatiG085)
        grpGuneyBati2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        grpGuneyBati2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        grpGuneyBati2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        grpGuneyBati2.Location = New System.Drawing.Point(8, 220)
        grpGuneyBati2.Name = "grpGuneyBati2"
        grpGuneyBati2.Size = New System.Drawing.Size(336, 35)
        grpGuneyBati2.TabIndex = 10
        grpGuneyBati2.TabStop = False
        grpGuneyBati2.Text = "Güney-Batı"
        chkBoxGGuneyBati.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        chkBoxGGuneyBati.Location = New System.Drawing.Point(226, 12)
        chkBoxGGuneyBati.Name = "chkBoxGGuneyBati"
        chkBoxGGuneyBati.Size = New System.Drawing.Size(50, 21)
        chkBoxGGuneyBati.TabIndex = 27
        chkBoxGGuneyBati.Text = "Seç"
        txtGGuneyBati.BackColor = System.Drawing.SystemColors.Info
        txtGGuneyBati.Location = New System.Drawing.Point(281, 9)
        txtGGuneyBati.Name = "txtGGuneyBati"
        txtGGuneyBati.ReadOnly = True
        txtGGuneyBati.Size = New System.Drawing.Size(50, 21)
        txtGGuneyBati.TabIndex = 26
        txtGGuneyBati.Text = ""
        rdbGuneyBatiG050.Cursor = System.Windows.Forms.Cursors.Hand
        rdbGuneyBatiG050.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbGuneyBatiG050.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbGuneyBatiG050.ForeColor = System.Drawing.SystemColors.ControlText
        rdbGuneyBatiG050.Location = New System.Drawing.Point(172, 13)
        rdbGuneyBatiG050.Name = "rdbGuneyBatiG050"
        rdbGuneyBatiG050.Size = New System.Drawing.Size(65, 20)
        rdbGuneyBatiG050.TabIndex = 15
        rdbGuneyBatiG050.Text = "0,50"
        rdbGuneyBatiG075.Cursor = System.Windows.Forms.Cursors.Hand
        rdbGuneyBatiG075.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbGuneyBatiG075.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbGuneyBatiG075.ForeColor = System.Drawing.SystemColors.ControlText
        rdbGuneyBatiG075.Location = New System.Drawing.Point(111, 13)
        rdbGuneyBatiG075.Name = "rdbGuneyBatiG075"
        rdbGuneyBatiG075.Size = New System.Drawing.Size(65, 20)
        rdbGuneyBatiG075.TabIndex = 14
        rdbGuneyBatiG075.Text = "0,75"
        Label156.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label156.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Label156.Location = New System.Drawing.Point(9, 12)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(12, 16)
        Label156.TabIndex = 24
        Label156.Text = "g"
        Label157.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label157.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Label157.ForeColor = System.Drawing.Color.Black
        Label157.Location = New System.Drawing.Point(17, 18)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(30, 14)
        Label157.TabIndex = 25
        Label157.Text = "_|_"
        rdbGuneyBatiG085.Checked = True
        rdbGuneyBatiG085.Cursor = System.Windows.Forms.Cursors.Hand
        rdbGuneyBatiG085.FlatStyle = System.Windows.Forms.FlatStyle.System
        rdbGuneyBatiG085.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        rdbGuneyBatiG085.ForeColor = System.Drawing.SystemColors.ControlText
        rdbGuneyBatiG085.Location = New System.Drawing.Point(51, 13)
    End Sub

#End Region

End Class
