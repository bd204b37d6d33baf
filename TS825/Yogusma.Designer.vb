#Region "Imports"

Imports CrystalDecisions.CrystalReports.Engine

#End Region

Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Yogusma))
        Me.tbYogusma = New System.Windows.Forms.TabControl
        Me.tbpYapiSec = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblNem11 = New System.Windows.Forms.Label
        Me.lblNem12 = New System.Windows.Forms.Label
        Me.lblNem9 = New System.Windows.Forms.Label
        Me.lblNem10 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblNem7 = New System.Windows.Forms.Label
        Me.lblNem8 = New System.Windows.Forms.Label
        Me.lblNem5 = New System.Windows.Forms.Label
        Me.lblNem6 = New System.Windows.Forms.Label
        Me.lblNem3 = New System.Windows.Forms.Label
        Me.lblNem4 = New System.Windows.Forms.Label
        Me.lblNem1 = New System.Windows.Forms.Label
        Me.lblNem2 = New System.Windows.Forms.Label
        Me.lblBolgeNe = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl10 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblBaslik = New System.Windows.Forms.Label
        Me.lblNemYic = New System.Windows.Forms.Label
        Me.lblDSBYic = New System.Windows.Forms.Label
        Me.lblSBKBYic = New System.Windows.Forms.Label
        Me.lblTYic = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkSelect = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.trvYapiBilesenleri = New System.Windows.Forms.TreeView
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.tbpCizelge = New System.Windows.Forms.TabPage
        Me.CryRptCizelge1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.tbpCizelge3 = New System.Windows.Forms.TabPage
        Me.CryRptCizelge3 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.tbpGrafik = New System.Windows.Forms.TabPage
        Me.btnGraphicReport = New System.Windows.Forms.Button
        Me.tbpSonuc = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnTamam = New System.Windows.Forms.Button
        Me.tbYogusma.SuspendLayout()
        Me.tbpYapiSec.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tbpCizelge.SuspendLayout()
        Me.tbpCizelge3.SuspendLayout()
        Me.tbpGrafik.SuspendLayout()
        Me.tbpSonuc.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbYogusma
        '
        Me.tbYogusma.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbYogusma.Controls.Add(Me.tbpYapiSec)
        Me.tbYogusma.Controls.Add(Me.tbpCizelge)
        Me.tbYogusma.Controls.Add(Me.tbpCizelge3)
        Me.tbYogusma.Controls.Add(Me.tbpGrafik)
        Me.tbYogusma.Controls.Add(Me.tbpSonuc)
        Me.tbYogusma.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.tbYogusma.HotTrack = True
        Me.tbYogusma.Location = New System.Drawing.Point(0, 0)
        Me.tbYogusma.Name = "tbYogusma"
        Me.tbYogusma.SelectedIndex = 0
        Me.tbYogusma.Size = New System.Drawing.Size(734, 474)
        Me.tbYogusma.TabIndex = 0
        '
        'tbpYapiSec
        '
        Me.tbpYapiSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbpYapiSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbpYapiSec.Controls.Add(Me.Panel2)
        Me.tbpYapiSec.Controls.Add(Me.Panel1)
        Me.tbpYapiSec.Location = New System.Drawing.Point(4, 22)
        Me.tbpYapiSec.Name = "tbpYapiSec"
        Me.tbpYapiSec.Size = New System.Drawing.Size(726, 448)
        Me.tbpYapiSec.TabIndex = 0
        Me.tbpYapiSec.Text = "Yapı Bileşeni Sekmesi"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.lblNem11)
        Me.Panel2.Controls.Add(Me.lblNem12)
        Me.Panel2.Controls.Add(Me.lblNem9)
        Me.Panel2.Controls.Add(Me.lblNem10)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.lblNem7)
        Me.Panel2.Controls.Add(Me.lblNem8)
        Me.Panel2.Controls.Add(Me.lblNem5)
        Me.Panel2.Controls.Add(Me.lblNem6)
        Me.Panel2.Controls.Add(Me.lblNem3)
        Me.Panel2.Controls.Add(Me.lblNem4)
        Me.Panel2.Controls.Add(Me.lblNem1)
        Me.Panel2.Controls.Add(Me.lblNem2)
        Me.Panel2.Controls.Add(Me.lblBolgeNe)
        Me.Panel2.Controls.Add(Me.lbl11)
        Me.Panel2.Controls.Add(Me.lbl12)
        Me.Panel2.Controls.Add(Me.lbl9)
        Me.Panel2.Controls.Add(Me.lbl10)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.lbl7)
        Me.Panel2.Controls.Add(Me.lbl8)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.lbl5)
        Me.Panel2.Controls.Add(Me.lbl6)
        Me.Panel2.Controls.Add(Me.lbl3)
        Me.Panel2.Controls.Add(Me.lbl4)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.lbl1)
        Me.Panel2.Controls.Add(Me.lbl2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lblBaslik)
        Me.Panel2.Controls.Add(Me.lblNemYic)
        Me.Panel2.Controls.Add(Me.lblDSBYic)
        Me.Panel2.Controls.Add(Me.lblSBKBYic)
        Me.Panel2.Controls.Add(Me.lblTYic)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Location = New System.Drawing.Point(272, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(448, 432)
        Me.Panel2.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Info
        Me.Label25.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label25.Location = New System.Drawing.Point(301, 207)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(9, 14)
        Me.Label25.TabIndex = 134
        Me.Label25.Text = "q"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Info
        Me.Label24.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label24.Location = New System.Drawing.Point(108, 205)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(9, 14)
        Me.Label24.TabIndex = 133
        Me.Label24.Text = "q"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Info
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(179, 204)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 18)
        Me.Label22.TabIndex = 132
        Me.Label22.Text = "(%)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Info
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label23.Location = New System.Drawing.Point(160, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 32)
        Me.Label23.TabIndex = 131
        Me.Label23.Text = " j    "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Info
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(371, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 18)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "(%)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Info
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(311, 212)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 8)
        Me.Label10.TabIndex = 129
        Me.Label10.Text = "d"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Info
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(118, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 8)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "d"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem11
        '
        Me.lblNem11.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem11.ForeColor = System.Drawing.Color.Red
        Me.lblNem11.Location = New System.Drawing.Point(352, 328)
        Me.lblNem11.Name = "lblNem11"
        Me.lblNem11.Size = New System.Drawing.Size(56, 20)
        Me.lblNem11.TabIndex = 126
        Me.lblNem11.Text = "-"
        Me.lblNem11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem12
        '
        Me.lblNem12.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem12.ForeColor = System.Drawing.Color.Red
        Me.lblNem12.Location = New System.Drawing.Point(352, 352)
        Me.lblNem12.Name = "lblNem12"
        Me.lblNem12.Size = New System.Drawing.Size(56, 20)
        Me.lblNem12.TabIndex = 125
        Me.lblNem12.Text = "-"
        Me.lblNem12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem9
        '
        Me.lblNem9.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem9.ForeColor = System.Drawing.Color.Red
        Me.lblNem9.Location = New System.Drawing.Point(352, 280)
        Me.lblNem9.Name = "lblNem9"
        Me.lblNem9.Size = New System.Drawing.Size(56, 20)
        Me.lblNem9.TabIndex = 124
        Me.lblNem9.Text = "-"
        Me.lblNem9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem10
        '
        Me.lblNem10.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem10.ForeColor = System.Drawing.Color.Red
        Me.lblNem10.Location = New System.Drawing.Point(352, 304)
        Me.lblNem10.Name = "lblNem10"
        Me.lblNem10.Size = New System.Drawing.Size(56, 20)
        Me.lblNem10.TabIndex = 123
        Me.lblNem10.Text = "-"
        Me.lblNem10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Info
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label35.Location = New System.Drawing.Point(352, 196)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 32)
        Me.Label35.TabIndex = 122
        Me.Label35.Text = " j    "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNem7
        '
        Me.lblNem7.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem7.ForeColor = System.Drawing.Color.Red
        Me.lblNem7.Location = New System.Drawing.Point(352, 232)
        Me.lblNem7.Name = "lblNem7"
        Me.lblNem7.Size = New System.Drawing.Size(56, 20)
        Me.lblNem7.TabIndex = 121
        Me.lblNem7.Text = "-"
        Me.lblNem7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem8
        '
        Me.lblNem8.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem8.ForeColor = System.Drawing.Color.Red
        Me.lblNem8.Location = New System.Drawing.Point(352, 256)
        Me.lblNem8.Name = "lblNem8"
        Me.lblNem8.Size = New System.Drawing.Size(56, 20)
        Me.lblNem8.TabIndex = 120
        Me.lblNem8.Text = "-"
        Me.lblNem8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem5
        '
        Me.lblNem5.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem5.ForeColor = System.Drawing.Color.Red
        Me.lblNem5.Location = New System.Drawing.Point(160, 328)
        Me.lblNem5.Name = "lblNem5"
        Me.lblNem5.Size = New System.Drawing.Size(56, 20)
        Me.lblNem5.TabIndex = 119
        Me.lblNem5.Text = "-"
        Me.lblNem5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem6
        '
        Me.lblNem6.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem6.ForeColor = System.Drawing.Color.Red
        Me.lblNem6.Location = New System.Drawing.Point(160, 352)
        Me.lblNem6.Name = "lblNem6"
        Me.lblNem6.Size = New System.Drawing.Size(56, 20)
        Me.lblNem6.TabIndex = 118
        Me.lblNem6.Text = "-"
        Me.lblNem6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem3
        '
        Me.lblNem3.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem3.ForeColor = System.Drawing.Color.Red
        Me.lblNem3.Location = New System.Drawing.Point(160, 280)
        Me.lblNem3.Name = "lblNem3"
        Me.lblNem3.Size = New System.Drawing.Size(56, 20)
        Me.lblNem3.TabIndex = 117
        Me.lblNem3.Text = "-"
        Me.lblNem3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem4
        '
        Me.lblNem4.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem4.ForeColor = System.Drawing.Color.Red
        Me.lblNem4.Location = New System.Drawing.Point(160, 304)
        Me.lblNem4.Name = "lblNem4"
        Me.lblNem4.Size = New System.Drawing.Size(56, 20)
        Me.lblNem4.TabIndex = 116
        Me.lblNem4.Text = "-"
        Me.lblNem4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem1
        '
        Me.lblNem1.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem1.ForeColor = System.Drawing.Color.Red
        Me.lblNem1.Location = New System.Drawing.Point(160, 232)
        Me.lblNem1.Name = "lblNem1"
        Me.lblNem1.Size = New System.Drawing.Size(56, 20)
        Me.lblNem1.TabIndex = 114
        Me.lblNem1.Text = "-"
        Me.lblNem1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNem2
        '
        Me.lblNem2.BackColor = System.Drawing.SystemColors.Info
        Me.lblNem2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNem2.ForeColor = System.Drawing.Color.Red
        Me.lblNem2.Location = New System.Drawing.Point(160, 256)
        Me.lblNem2.Name = "lblNem2"
        Me.lblNem2.Size = New System.Drawing.Size(56, 20)
        Me.lblNem2.TabIndex = 113
        Me.lblNem2.Text = "-"
        Me.lblNem2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBolgeNe
        '
        Me.lblBolgeNe.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.lblBolgeNe.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Underline)
        Me.lblBolgeNe.ForeColor = System.Drawing.Color.Red
        Me.lblBolgeNe.Location = New System.Drawing.Point(24, 136)
        Me.lblBolgeNe.Name = "lblBolgeNe"
        Me.lblBolgeNe.Size = New System.Drawing.Size(78, 16)
        Me.lblBolgeNe.TabIndex = 112
        Me.lblBolgeNe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.SystemColors.Info
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl11.ForeColor = System.Drawing.Color.Red
        Me.lbl11.Location = New System.Drawing.Point(296, 328)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(56, 20)
        Me.lbl11.TabIndex = 111
        Me.lbl11.Text = "-"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.SystemColors.Info
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl12.ForeColor = System.Drawing.Color.Red
        Me.lbl12.Location = New System.Drawing.Point(296, 352)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(56, 20)
        Me.lbl12.TabIndex = 110
        Me.lbl12.Text = "-"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.SystemColors.Info
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.ForeColor = System.Drawing.Color.Red
        Me.lbl9.Location = New System.Drawing.Point(296, 280)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(56, 20)
        Me.lbl9.TabIndex = 109
        Me.lbl9.Text = "-"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.SystemColors.Info
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl10.ForeColor = System.Drawing.Color.Red
        Me.lbl10.Location = New System.Drawing.Point(296, 304)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(56, 20)
        Me.lbl10.TabIndex = 108
        Me.lbl10.Text = "-"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Info
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(232, 280)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 20)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "Eylül"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Info
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(232, 304)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 20)
        Me.Label31.TabIndex = 106
        Me.Label31.Text = "Ekim"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Info
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(232, 328)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 20)
        Me.Label32.TabIndex = 105
        Me.Label32.Text = "Kasım"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Info
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(232, 352)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 20)
        Me.Label33.TabIndex = 104
        Me.Label33.Text = "Aralık"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Info
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(296, 196)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 32)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "     (°C)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.SystemColors.Info
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7.ForeColor = System.Drawing.Color.Red
        Me.lbl7.Location = New System.Drawing.Point(296, 232)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(56, 20)
        Me.lbl7.TabIndex = 102
        Me.lbl7.Text = "-"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.SystemColors.Info
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8.ForeColor = System.Drawing.Color.Red
        Me.lbl8.Location = New System.Drawing.Point(296, 256)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(56, 20)
        Me.lbl8.TabIndex = 101
        Me.lbl8.Text = "-"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Info
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(232, 256)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 20)
        Me.Label37.TabIndex = 100
        Me.Label37.Text = "Ağustos"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Info
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(232, 232)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 20)
        Me.Label38.TabIndex = 99
        Me.Label38.Text = "Temmuz"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Info
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.Location = New System.Drawing.Point(232, 196)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 32)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "Aylar"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.SystemColors.Info
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5.ForeColor = System.Drawing.Color.Red
        Me.lbl5.Location = New System.Drawing.Point(104, 328)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(56, 20)
        Me.lbl5.TabIndex = 97
        Me.lbl5.Text = "-"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.SystemColors.Info
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6.ForeColor = System.Drawing.Color.Red
        Me.lbl6.Location = New System.Drawing.Point(104, 352)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(56, 20)
        Me.lbl6.TabIndex = 96
        Me.lbl6.Text = "-"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.SystemColors.Info
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3.ForeColor = System.Drawing.Color.Red
        Me.lbl3.Location = New System.Drawing.Point(104, 280)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(56, 20)
        Me.lbl3.TabIndex = 95
        Me.lbl3.Text = "-"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.SystemColors.Info
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4.ForeColor = System.Drawing.Color.Red
        Me.lbl4.Location = New System.Drawing.Point(104, 304)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(56, 20)
        Me.lbl4.TabIndex = 94
        Me.lbl4.Text = "-"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Info
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(40, 280)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 20)
        Me.Label21.TabIndex = 93
        Me.Label21.Text = "Mart"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Info
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(40, 304)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 20)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Nisan"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Info
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(40, 328)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 20)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "Mayıs"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Info
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(40, 352)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "Haziran"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Info
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(104, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 32)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "     (°C)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.SystemColors.Info
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.ForeColor = System.Drawing.Color.Red
        Me.lbl1.Location = New System.Drawing.Point(104, 232)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(56, 20)
        Me.lbl1.TabIndex = 88
        Me.lbl1.Text = "-"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.SystemColors.Info
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2.ForeColor = System.Drawing.Color.Red
        Me.lbl2.Location = New System.Drawing.Point(104, 256)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(56, 20)
        Me.lbl2.TabIndex = 87
        Me.lbl2.Text = "-"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Info
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(40, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Şubat"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Info
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(40, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Ocak"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Info
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(40, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 32)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Aylar"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(24, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 192)
        Me.Label3.TabIndex = 79
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBaslik
        '
        Me.lblBaslik.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblBaslik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBaslik.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblBaslik.Location = New System.Drawing.Point(24, 152)
        Me.lblBaslik.Name = "lblBaslik"
        Me.lblBaslik.Size = New System.Drawing.Size(400, 32)
        Me.lblBaslik.TabIndex = 78
        Me.lblBaslik.Text = "Aylık Dış Sıcaklık ve Bağıl Nem Değerleri"
        Me.lblBaslik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNemYic
        '
        Me.lblNemYic.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNemYic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNemYic.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNemYic.ForeColor = System.Drawing.Color.Red
        Me.lblNemYic.Location = New System.Drawing.Point(304, 56)
        Me.lblNemYic.Name = "lblNemYic"
        Me.lblNemYic.Size = New System.Drawing.Size(120, 20)
        Me.lblNemYic.TabIndex = 75
        Me.lblNemYic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDSBYic
        '
        Me.lblDSBYic.AccessibleDescription = ""
        Me.lblDSBYic.BackColor = System.Drawing.SystemColors.Info
        Me.lblDSBYic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDSBYic.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDSBYic.ForeColor = System.Drawing.Color.Red
        Me.lblDSBYic.Location = New System.Drawing.Point(304, 80)
        Me.lblDSBYic.Name = "lblDSBYic"
        Me.lblDSBYic.Size = New System.Drawing.Size(120, 20)
        Me.lblDSBYic.TabIndex = 73
        Me.lblDSBYic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSBKBYic
        '
        Me.lblSBKBYic.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSBKBYic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSBKBYic.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSBKBYic.ForeColor = System.Drawing.Color.Red
        Me.lblSBKBYic.Location = New System.Drawing.Point(304, 104)
        Me.lblSBKBYic.Name = "lblSBKBYic"
        Me.lblSBKBYic.Size = New System.Drawing.Size(120, 20)
        Me.lblSBKBYic.TabIndex = 71
        Me.lblSBKBYic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTYic
        '
        Me.lblTYic.BackColor = System.Drawing.SystemColors.Info
        Me.lblTYic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTYic.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTYic.ForeColor = System.Drawing.Color.Red
        Me.lblTYic.Location = New System.Drawing.Point(304, 32)
        Me.lblTYic.Name = "lblTYic"
        Me.lblTYic.Size = New System.Drawing.Size(120, 20)
        Me.lblTYic.TabIndex = 55
        Me.lblTYic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(24, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 20)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Yoğuşma Bilgileri"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(24, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(280, 20)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Bağıl Nem                                  (%)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Info
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(24, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(280, 20)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Doymuş Su Buharı Basıncı           (Pa)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(24, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(280, 20)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Su Buharı Kısmı Basıncı               (Pa)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Info
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(24, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 20)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Hava Sıcaklığı                             (°C)   "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Brown
        Me.Label17.Location = New System.Drawing.Point(24, 392)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(440, 32)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "(*) Doymuş Su Buharı  ve Kısmi Su Buharı Basınç değerleri hesaplama anında bulunac" & _
            "aktır."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.chkSelect)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.trvYapiBilesenleri)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(264, 432)
        Me.Panel1.TabIndex = 0
        '
        'chkSelect
        '
        Me.chkSelect.Location = New System.Drawing.Point(8, 384)
        Me.chkSelect.Name = "chkSelect"
        Me.chkSelect.Size = New System.Drawing.Size(232, 40)
        Me.chkSelect.TabIndex = 3
        Me.chkSelect.Text = "Dış cephede havalandırmalı hava tabakası ve dış cephe kaplaması var."
        Me.chkSelect.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(242, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Yapı Bileşenleri"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trvYapiBilesenleri
        '
        Me.trvYapiBilesenleri.ImageList = Me.imgList
        Me.trvYapiBilesenleri.Location = New System.Drawing.Point(6, 40)
        Me.trvYapiBilesenleri.Name = "trvYapiBilesenleri"
        Me.trvYapiBilesenleri.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Duvar (Dış Havaya Açık)"), New System.Windows.Forms.TreeNode("Duvar (Toprağa Temas Eden)"), New System.Windows.Forms.TreeNode("Tavan (Teras Çatı)"), New System.Windows.Forms.TreeNode("Tavan (Çatı Arası Kullanılan)"), New System.Windows.Forms.TreeNode("Tavan (Çatı Arası Kullanılmayan)"), New System.Windows.Forms.TreeNode("Taban Toprağa Temas Eden"), New System.Windows.Forms.TreeNode("Taban Isıt. İç Ortama Bitişik"), New System.Windows.Forms.TreeNode("Taban Açık Geçit Üzeri")})
        Me.trvYapiBilesenleri.Size = New System.Drawing.Size(242, 336)
        Me.trvYapiBilesenleri.TabIndex = 1
        '
        'imgList
        '
        Me.imgList.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        '
        'tbpCizelge
        '
        Me.tbpCizelge.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tbpCizelge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbpCizelge.Controls.Add(Me.CryRptCizelge1)
        Me.tbpCizelge.Location = New System.Drawing.Point(4, 22)
        Me.tbpCizelge.Name = "tbpCizelge"
        Me.tbpCizelge.Size = New System.Drawing.Size(726, 448)
        Me.tbpCizelge.TabIndex = 1
        Me.tbpCizelge.Text = "Çizelge - 1"
        '
        'CryRptCizelge1
        '
        Me.CryRptCizelge1.ActiveViewIndex = -1
        Me.CryRptCizelge1.DisplayGroupTree = False
        Me.CryRptCizelge1.DisplayToolbar = True
        Me.CryRptCizelge1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CryRptCizelge1.Location = New System.Drawing.Point(0, 0)
        Me.CryRptCizelge1.Name = "CryRptCizelge1"
        Me.CryRptCizelge1.ReportSource = Nothing
        Me.CryRptCizelge1.ShowCloseButton = False
        Me.CryRptCizelge1.ShowGotoPageButton = False
        Me.CryRptCizelge1.ShowGroupTreeButton = False
        Me.CryRptCizelge1.ShowPageNavigateButtons = False
        Me.CryRptCizelge1.ShowTextSearchButton = False
        Me.CryRptCizelge1.Size = New System.Drawing.Size(722, 444)
        Me.CryRptCizelge1.TabIndex = 0
        '
        'tbpCizelge3
        '
        Me.tbpCizelge3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbpCizelge3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbpCizelge3.Controls.Add(Me.CryRptCizelge3)
        Me.tbpCizelge3.Location = New System.Drawing.Point(4, 22)
        Me.tbpCizelge3.Name = "tbpCizelge3"
        Me.tbpCizelge3.Size = New System.Drawing.Size(726, 448)
        Me.tbpCizelge3.TabIndex = 4
        Me.tbpCizelge3.Text = "Çizelge - 2"
        '
        'CryRptCizelge3
        '
        Me.CryRptCizelge3.ActiveViewIndex = -1
        Me.CryRptCizelge3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CryRptCizelge3.DisplayGroupTree = False
        Me.CryRptCizelge3.DisplayToolbar = True
        Me.CryRptCizelge3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CryRptCizelge3.Location = New System.Drawing.Point(0, 0)
        Me.CryRptCizelge3.Name = "CryRptCizelge3"
        Me.CryRptCizelge3.ReportSource = Nothing
        Me.CryRptCizelge3.ShowCloseButton = False
        Me.CryRptCizelge3.ShowGotoPageButton = False
        Me.CryRptCizelge3.ShowGroupTreeButton = False
        Me.CryRptCizelge3.ShowPageNavigateButtons = False
        Me.CryRptCizelge3.ShowTextSearchButton = False
        Me.CryRptCizelge3.Size = New System.Drawing.Size(722, 444)
        Me.CryRptCizelge3.TabIndex = 0
        '
        'tbpGrafik
        '
        Me.tbpGrafik.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tbpGrafik.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbpGrafik.Controls.Add(Me.btnGraphicReport)
        Me.tbpGrafik.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.tbpGrafik.Location = New System.Drawing.Point(4, 22)
        Me.tbpGrafik.Name = "tbpGrafik"
        Me.tbpGrafik.Size = New System.Drawing.Size(726, 448)
        Me.tbpGrafik.TabIndex = 2
        Me.tbpGrafik.Text = "Yoğuşma Grafikleri"
        '
        'btnGraphicReport
        '
        Me.btnGraphicReport.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnGraphicReport.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnGraphicReport.Location = New System.Drawing.Point(224, 176)
        Me.btnGraphicReport.Name = "btnGraphicReport"
        Me.btnGraphicReport.Size = New System.Drawing.Size(240, 23)
        Me.btnGraphicReport.TabIndex = 0
        Me.btnGraphicReport.Text = "Yoğuşma Grafikleri"
        '
        'tbpSonuc
        '
        Me.tbpSonuc.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbpSonuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbpSonuc.Controls.Add(Me.Panel4)
        Me.tbpSonuc.Location = New System.Drawing.Point(4, 22)
        Me.tbpSonuc.Name = "tbpSonuc"
        Me.tbpSonuc.Size = New System.Drawing.Size(726, 448)
        Me.tbpSonuc.TabIndex = 3
        Me.tbpSonuc.Text = "Bilgi Girişi"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.btnTamam)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(722, 444)
        Me.Panel4.TabIndex = 1
        '
        'btnTamam
        '
        Me.btnTamam.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTamam.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnTamam.Location = New System.Drawing.Point(224, 176)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(240, 23)
        Me.btnTamam.TabIndex = 22
        Me.btnTamam.Text = "Kullanıcı Bilgi Girişi ve Raporlama"
        '
        'Yogusma
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(734, 472)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbYogusma)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Yogusma"
        Me.ShowInTaskbar = False
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tbYogusma.ResumeLayout(False)
        Me.tbpYapiSec.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.tbpCizelge.ResumeLayout(False)
        Me.tbpCizelge3.ResumeLayout(False)
        Me.tbpGrafik.ResumeLayout(False)
        Me.tbpSonuc.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
