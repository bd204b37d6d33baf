<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Amortisman
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbParametre As System.Windows.Forms.TabPage
    Friend WithEvents lblBirim As System.Windows.Forms.Label
    Friend WithEvents lblQYalitimli As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents lblQYalitimsiz As System.Windows.Forms.Label
    Friend WithEvents txtQyalitimsiz As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents txtDQ As System.Windows.Forms.TextBox
    Friend WithEvents txtQyalitimli As System.Windows.Forms.TextBox
    Friend WithEvents grpDeltaQ As System.Windows.Forms.GroupBox
    Friend WithEvents txtmy As System.Windows.Forms.TextBox
    Friend WithEvents lblmy As System.Windows.Forms.Label
    Friend WithEvents lblToplamFiyat As System.Windows.Forms.Label
    Friend WithEvents txtToplamFiyat As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblYalitim As System.Windows.Forms.Label
    Friend WithEvents txtMYalitim As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CryRpViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnRaporla As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblNot As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Amortisman))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tbParametre = New System.Windows.Forms.TabPage()
        Me.CryRpViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.grpDeltaQ = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNot = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnRaporla = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblYalitim = New System.Windows.Forms.Label()
        Me.txtMYalitim = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblToplamFiyat = New System.Windows.Forms.Label()
        Me.txtToplamFiyat = New System.Windows.Forms.TextBox()
        Me.txtmy = New System.Windows.Forms.TextBox()
        Me.lblmy = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBirim = New System.Windows.Forms.Label()
        Me.lblQYalitimsiz = New System.Windows.Forms.Label()
        Me.txtDQ = New System.Windows.Forms.TextBox()
        Me.txtQyalitimli = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQyalitimsiz = New System.Windows.Forms.TextBox()
        Me.lblQYalitimli = New System.Windows.Forms.Label()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.toolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tbParametre.SuspendLayout()
        Me.grpDeltaQ.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbParametre)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(824, 670)
        Me.TabControl1.TabIndex = 0
        '
        'tbParametre
        '
        Me.tbParametre.AutoScroll = True
        Me.tbParametre.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tbParametre.Controls.Add(Me.CryRpViewer)
        Me.tbParametre.Controls.Add(Me.grpDeltaQ)
        Me.tbParametre.Location = New System.Drawing.Point(4, 22)
        Me.tbParametre.Name = "tbParametre"
        Me.tbParametre.Size = New System.Drawing.Size(816, 644)
        Me.tbParametre.TabIndex = 0
        Me.tbParametre.Tag = "."
        Me.tbParametre.Text = "Amortisman Verileri ve Raporlaması"
        '
        'CryRpViewer
        '
        Me.CryRpViewer.ActiveViewIndex = -1
        Me.CryRpViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CryRpViewer.DisplayGroupTree = False
        Me.CryRpViewer.Location = New System.Drawing.Point(8, 208)
        Me.CryRpViewer.Name = "CryRpViewer"
        Me.CryRpViewer.ReportSource = Nothing
        Me.CryRpViewer.ShowCloseButton = False
        Me.CryRpViewer.ShowGotoPageButton = False
        Me.CryRpViewer.ShowGroupTreeButton = False
        Me.CryRpViewer.ShowPageNavigateButtons = False
        Me.CryRpViewer.ShowTextSearchButton = False
        Me.CryRpViewer.Size = New System.Drawing.Size(800, 432)
        Me.CryRpViewer.TabIndex = 74
        '
        'grpDeltaQ
        '
        Me.grpDeltaQ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDeltaQ.Controls.Add(Me.Panel1)
        Me.grpDeltaQ.Controls.Add(Me.Label10)
        Me.grpDeltaQ.Controls.Add(Me.Label9)
        Me.grpDeltaQ.Controls.Add(Me.Label8)
        Me.grpDeltaQ.Controls.Add(Me.Label7)
        Me.grpDeltaQ.Controls.Add(Me.Label6)
        Me.grpDeltaQ.Controls.Add(Me.Label5)
        Me.grpDeltaQ.Controls.Add(Me.btnRaporla)
        Me.grpDeltaQ.Controls.Add(Me.Label4)
        Me.grpDeltaQ.Controls.Add(Me.lblYalitim)
        Me.grpDeltaQ.Controls.Add(Me.txtMYalitim)
        Me.grpDeltaQ.Controls.Add(Me.Label3)
        Me.grpDeltaQ.Controls.Add(Me.lblToplamFiyat)
        Me.grpDeltaQ.Controls.Add(Me.txtToplamFiyat)
        Me.grpDeltaQ.Controls.Add(Me.txtmy)
        Me.grpDeltaQ.Controls.Add(Me.lblmy)
        Me.grpDeltaQ.Controls.Add(Me.Label2)
        Me.grpDeltaQ.Controls.Add(Me.lblBirim)
        Me.grpDeltaQ.Controls.Add(Me.lblQYalitimsiz)
        Me.grpDeltaQ.Controls.Add(Me.txtDQ)
        Me.grpDeltaQ.Controls.Add(Me.txtQyalitimli)
        Me.grpDeltaQ.Controls.Add(Me.Label1)
        Me.grpDeltaQ.Controls.Add(Me.txtQyalitimsiz)
        Me.grpDeltaQ.Controls.Add(Me.lblQYalitimli)
        Me.grpDeltaQ.Controls.Add(Me.lblQ)
        Me.grpDeltaQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpDeltaQ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.grpDeltaQ.Location = New System.Drawing.Point(8, 0)
        Me.grpDeltaQ.Name = "grpDeltaQ"
        Me.grpDeltaQ.Size = New System.Drawing.Size(800, 200)
        Me.grpDeltaQ.TabIndex = 69
        Me.grpDeltaQ.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblNot)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Location = New System.Drawing.Point(488, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(304, 144)
        Me.Panel1.TabIndex = 81
        '
        'lblNot
        '
        Me.lblNot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblNot.Location = New System.Drawing.Point(16, 32)
        Me.lblNot.Name = "lblNot"
        Me.lblNot.Size = New System.Drawing.Size(264, 96)
        Me.lblNot.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(232, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "NOT :"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.IndianRed
        Me.Label10.Location = New System.Drawing.Point(328, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 20)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = ":"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.IndianRed
        Me.Label9.Location = New System.Drawing.Point(328, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 20)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = ":"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.IndianRed
        Me.Label8.Location = New System.Drawing.Point(328, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 20)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = ":"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.IndianRed
        Me.Label7.Location = New System.Drawing.Point(328, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 20)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = ":"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(328, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 20)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = ":"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(328, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 20)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = ":"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRaporla
        '
        Me.btnRaporla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRaporla.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnRaporla.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnRaporla.Location = New System.Drawing.Point(688, 172)
        Me.btnRaporla.Name = "btnRaporla"
        Me.btnRaporla.Size = New System.Drawing.Size(104, 23)
        Me.btnRaporla.TabIndex = 74
        Me.btnRaporla.Text = "Raporla"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(440, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "YTL"
        '
        'lblYalitim
        '
        Me.lblYalitim.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblYalitim.ForeColor = System.Drawing.Color.IndianRed
        Me.lblYalitim.Location = New System.Drawing.Point(8, 144)
        Me.lblYalitim.Name = "lblYalitim"
        Me.lblYalitim.Size = New System.Drawing.Size(200, 20)
        Me.lblYalitim.TabIndex = 71
        Me.lblYalitim.Text = "Yalıtım Maliyeti"
        Me.lblYalitim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMYalitim
        '
        Me.txtMYalitim.ForeColor = System.Drawing.Color.IndianRed
        Me.txtMYalitim.Location = New System.Drawing.Point(344, 144)
        Me.txtMYalitim.Name = "txtMYalitim"
        Me.txtMYalitim.Size = New System.Drawing.Size(88, 21)
        Me.txtMYalitim.TabIndex = 70
        Me.txtMYalitim.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(440, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "YTL"
        '
        'lblToplamFiyat
        '
        Me.lblToplamFiyat.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblToplamFiyat.ForeColor = System.Drawing.Color.IndianRed
        Me.lblToplamFiyat.Location = New System.Drawing.Point(8, 120)
        Me.lblToplamFiyat.Name = "lblToplamFiyat"
        Me.lblToplamFiyat.Size = New System.Drawing.Size(312, 20)
        Me.lblToplamFiyat.TabIndex = 68
        Me.lblToplamFiyat.Text = "Tasarruf Edilen Yakıt Miktarının Bedeli"
        Me.lblToplamFiyat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtToplamFiyat
        '
        Me.txtToplamFiyat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtToplamFiyat.Enabled = False
        Me.txtToplamFiyat.ForeColor = System.Drawing.Color.IndianRed
        Me.txtToplamFiyat.Location = New System.Drawing.Point(344, 120)
        Me.txtToplamFiyat.Name = "txtToplamFiyat"
        Me.txtToplamFiyat.ReadOnly = True
        Me.txtToplamFiyat.Size = New System.Drawing.Size(88, 21)
        Me.txtToplamFiyat.TabIndex = 67
        Me.txtToplamFiyat.Text = ""
        '
        'txtmy
        '
        Me.txtmy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtmy.ForeColor = System.Drawing.Color.IndianRed
        Me.txtmy.Location = New System.Drawing.Point(344, 96)
        Me.txtmy.Name = "txtmy"
        Me.txtmy.ReadOnly = True
        Me.txtmy.Size = New System.Drawing.Size(88, 21)
        Me.txtmy.TabIndex = 59
        Me.txtmy.Text = ""
        '
        'lblmy
        '
        Me.lblmy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblmy.ForeColor = System.Drawing.Color.IndianRed
        Me.lblmy.Location = New System.Drawing.Point(8, 96)
        Me.lblmy.Name = "lblmy"
        Me.lblmy.Size = New System.Drawing.Size(200, 20)
        Me.lblmy.TabIndex = 58
        Me.lblmy.Text = "Tasarruf Edilen Yakıt Miktarı"
        Me.lblmy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(440, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "kWh"
        '
        'lblBirim
        '
        Me.lblBirim.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblBirim.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBirim.Location = New System.Drawing.Point(440, 24)
        Me.lblBirim.Name = "lblBirim"
        Me.lblBirim.Size = New System.Drawing.Size(40, 20)
        Me.lblBirim.TabIndex = 46
        Me.lblBirim.Text = "kWh"
        '
        'lblQYalitimsiz
        '
        Me.lblQYalitimsiz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblQYalitimsiz.Location = New System.Drawing.Point(8, 24)
        Me.lblQYalitimsiz.Name = "lblQYalitimsiz"
        Me.lblQYalitimsiz.Size = New System.Drawing.Size(320, 20)
        Me.lblQYalitimsiz.TabIndex = 30
        Me.lblQYalitimsiz.Text = "Yalıtımsız durumdaki net ısıtma enerjisi ihtiyacı"
        Me.lblQYalitimsiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDQ
        '
        Me.txtDQ.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDQ.ForeColor = System.Drawing.Color.IndianRed
        Me.txtDQ.Location = New System.Drawing.Point(344, 72)
        Me.txtDQ.Name = "txtDQ"
        Me.txtDQ.ReadOnly = True
        Me.txtDQ.Size = New System.Drawing.Size(88, 21)
        Me.txtDQ.TabIndex = 54
        Me.txtDQ.Text = ""
        '
        'txtQyalitimli
        '
        Me.txtQyalitimli.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtQyalitimli.Location = New System.Drawing.Point(344, 48)
        Me.txtQyalitimli.Name = "txtQyalitimli"
        Me.txtQyalitimli.ReadOnly = True
        Me.txtQyalitimli.Size = New System.Drawing.Size(88, 21)
        Me.txtQyalitimli.TabIndex = 53
        Me.txtQyalitimli.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(440, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "kWh"
        '
        'txtQyalitimsiz
        '
        Me.txtQyalitimsiz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtQyalitimsiz.Location = New System.Drawing.Point(344, 24)
        Me.txtQyalitimsiz.Name = "txtQyalitimsiz"
        Me.txtQyalitimsiz.ReadOnly = True
        Me.txtQyalitimsiz.Size = New System.Drawing.Size(88, 21)
        Me.txtQyalitimsiz.TabIndex = 51
        Me.txtQyalitimsiz.Text = ""
        '
        'lblQYalitimli
        '
        Me.lblQYalitimli.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblQYalitimli.Location = New System.Drawing.Point(8, 48)
        Me.lblQYalitimli.Name = "lblQYalitimli"
        Me.lblQYalitimli.Size = New System.Drawing.Size(320, 20)
        Me.lblQYalitimli.TabIndex = 43
        Me.lblQYalitimli.Text = "Yalıtımlı durumdaki net ısıtma enerjisi ihtiyacı"
        Me.lblQYalitimli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQ
        '
        Me.lblQ.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblQ.ForeColor = System.Drawing.Color.IndianRed
        Me.lblQ.Location = New System.Drawing.Point(8, 72)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(200, 20)
        Me.lblQ.TabIndex = 34
        Me.lblQ.Text = "Tasarruf Edilen Enerji Miktarı  "
        Me.lblQ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'toolTip
        '
        Me.toolTip.AutomaticDelay = 750
        '
        'Amortisman
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(824, 670)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Amortisman"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.tbParametre.ResumeLayout(False)
        Me.grpDeltaQ.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
