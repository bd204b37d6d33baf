Partial Class AmortismanParametreleri
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEnflasyonOrani As System.Windows.Forms.TextBox
    Friend WithEvents txtBirimFiyati As System.Windows.Forms.TextBox
    Friend WithEvents txtAltIsilDegeri As System.Windows.Forms.TextBox
    Friend WithEvents txtKazanVerimi As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblY1 As System.Windows.Forms.Label
    Friend WithEvents lblY2 As System.Windows.Forms.Label
    Friend WithEvents lblY3 As System.Windows.Forms.Label
    Friend WithEvents lblY4 As System.Windows.Forms.Label
    Friend WithEvents lblY5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblA5 As System.Windows.Forms.Label
    Friend WithEvents lblA4 As System.Windows.Forms.Label
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lby5b As System.Windows.Forms.Label
    Friend WithEvents lby4b As System.Windows.Forms.Label
    Friend WithEvents lby3b As System.Windows.Forms.Label
    Friend WithEvents lby2b As System.Windows.Forms.Label
    Friend WithEvents lby1b As System.Windows.Forms.Label
    Friend WithEvents lblA5B As System.Windows.Forms.Label
    Friend WithEvents lblA4B As System.Windows.Forms.Label
    Friend WithEvents lblA3B As System.Windows.Forms.Label
    Friend WithEvents lblA2B As System.Windows.Forms.Label
    Friend WithEvents lblA1B As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbYakitTuru As System.Windows.Forms.ComboBox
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AmortismanParametreleri))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtEnflasyonOrani = New System.Windows.Forms.TextBox
        Me.txtBirimFiyati = New System.Windows.Forms.TextBox
        Me.txtAltIsilDegeri = New System.Windows.Forms.TextBox
        Me.txtKazanVerimi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblA5 = New System.Windows.Forms.Label
        Me.lblA4 = New System.Windows.Forms.Label
        Me.lblA3 = New System.Windows.Forms.Label
        Me.lblA2 = New System.Windows.Forms.Label
        Me.lblA1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblY5 = New System.Windows.Forms.Label
        Me.lblY4 = New System.Windows.Forms.Label
        Me.lblY3 = New System.Windows.Forms.Label
        Me.lblY2 = New System.Windows.Forms.Label
        Me.lblY1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblA5B = New System.Windows.Forms.Label
        Me.lblA4B = New System.Windows.Forms.Label
        Me.lblA3B = New System.Windows.Forms.Label
        Me.lblA2B = New System.Windows.Forms.Label
        Me.lblA1B = New System.Windows.Forms.Label
        Me.lby5b = New System.Windows.Forms.Label
        Me.lby4b = New System.Windows.Forms.Label
        Me.lby3b = New System.Windows.Forms.Label
        Me.lby2b = New System.Windows.Forms.Label
        Me.lby1b = New System.Windows.Forms.Label
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbYakitTuru = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbYakitTuru)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtEnflasyonOrani)
        Me.GroupBox1.Controls.Add(Me.txtBirimFiyati)
        Me.GroupBox1.Controls.Add(Me.txtAltIsilDegeri)
        Me.GroupBox1.Controls.Add(Me.txtKazanVerimi)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 176)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Genel Değerler"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(240, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 16)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = ":"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(240, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 16)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = ":"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(240, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 16)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = ":"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(240, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 16)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = ":"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(464, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "YTL"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEnflasyonOrani
        '
        Me.txtEnflasyonOrani.Location = New System.Drawing.Point(320, 128)
        Me.txtEnflasyonOrani.Name = "txtEnflasyonOrani"
        Me.txtEnflasyonOrani.Size = New System.Drawing.Size(200, 20)
        Me.txtEnflasyonOrani.TabIndex = 7
        Me.txtEnflasyonOrani.Text = "12"
        '
        'txtBirimFiyati
        '
        Me.txtBirimFiyati.Location = New System.Drawing.Point(320, 104)
        Me.txtBirimFiyati.Name = "txtBirimFiyati"
        Me.txtBirimFiyati.Size = New System.Drawing.Size(136, 20)
        Me.txtBirimFiyati.TabIndex = 6
        Me.txtBirimFiyati.Text = "0,27"
        '
        'txtAltIsilDegeri
        '
        Me.txtAltIsilDegeri.Location = New System.Drawing.Point(320, 80)
        Me.txtAltIsilDegeri.Name = "txtAltIsilDegeri"
        Me.txtAltIsilDegeri.Size = New System.Drawing.Size(200, 20)
        Me.txtAltIsilDegeri.TabIndex = 5
        Me.txtAltIsilDegeri.Text = "9,595"
        '
        'txtKazanVerimi
        '
        Me.txtKazanVerimi.Location = New System.Drawing.Point(320, 56)
        Me.txtKazanVerimi.Name = "txtKazanVerimi"
        Me.txtKazanVerimi.Size = New System.Drawing.Size(200, 20)
        Me.txtKazanVerimi.TabIndex = 4
        Me.txtKazanVerimi.Text = "0,85"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Efektif Faiz Oranı"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Yakıt Birim Fiyatı"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Yakıtın Alt Isıl Değeri"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kazan Verimi "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(248, 144)
        Me.Label6.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(312, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(248, 144)
        Me.Label7.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(8, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 156)
        Me.Panel1.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.RichTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.RichTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.RichTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.RichTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 304)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Açıklama"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblA5)
        Me.Panel2.Controls.Add(Me.lblA4)
        Me.Panel2.Controls.Add(Me.lblA3)
        Me.Panel2.Controls.Add(Me.lblA2)
        Me.Panel2.Controls.Add(Me.lblA1)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.lblY5)
        Me.Panel2.Controls.Add(Me.lblY4)
        Me.Panel2.Controls.Add(Me.lblY3)
        Me.Panel2.Controls.Add(Me.lblY2)
        Me.Panel2.Controls.Add(Me.lblY1)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.lblA5B)
        Me.Panel2.Controls.Add(Me.lblA4B)
        Me.Panel2.Controls.Add(Me.lblA3B)
        Me.Panel2.Controls.Add(Me.lblA2B)
        Me.Panel2.Controls.Add(Me.lblA1B)
        Me.Panel2.Controls.Add(Me.lby5b)
        Me.Panel2.Controls.Add(Me.lby4b)
        Me.Panel2.Controls.Add(Me.lby3b)
        Me.Panel2.Controls.Add(Me.lby2b)
        Me.Panel2.Controls.Add(Me.lby1b)
        Me.Panel2.Location = New System.Drawing.Point(8, 152)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(584, 136)
        Me.Panel2.TabIndex = 32
        '
        'lblA5
        '
        Me.lblA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA5.Location = New System.Drawing.Point(456, 112)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(120, 16)
        Me.lblA5.TabIndex = 12
        '
        'lblA4
        '
        Me.lblA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4.Location = New System.Drawing.Point(456, 96)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(120, 16)
        Me.lblA4.TabIndex = 11
        '
        'lblA3
        '
        Me.lblA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA3.Location = New System.Drawing.Point(456, 80)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(120, 16)
        Me.lblA3.TabIndex = 10
        '
        'lblA2
        '
        Me.lblA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA2.Location = New System.Drawing.Point(456, 64)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(120, 16)
        Me.lblA2.TabIndex = 9
        '
        'lblA1
        '
        Me.lblA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA1.Location = New System.Drawing.Point(456, 48)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(120, 16)
        Me.lblA1.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(288, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(288, 40)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Bazı yakıt türlerinin alt ısıl değerleri"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY5
        '
        Me.lblY5.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblY5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblY5.Location = New System.Drawing.Point(176, 112)
        Me.lblY5.Name = "lblY5"
        Me.lblY5.Size = New System.Drawing.Size(96, 16)
        Me.lblY5.TabIndex = 6
        '
        'lblY4
        '
        Me.lblY4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblY4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblY4.Location = New System.Drawing.Point(176, 96)
        Me.lblY4.Name = "lblY4"
        Me.lblY4.Size = New System.Drawing.Size(96, 16)
        Me.lblY4.TabIndex = 5
        '
        'lblY3
        '
        Me.lblY3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblY3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblY3.Location = New System.Drawing.Point(176, 80)
        Me.lblY3.Name = "lblY3"
        Me.lblY3.Size = New System.Drawing.Size(96, 16)
        Me.lblY3.TabIndex = 4
        '
        'lblY2
        '
        Me.lblY2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblY2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblY2.Location = New System.Drawing.Point(176, 64)
        Me.lblY2.Name = "lblY2"
        Me.lblY2.Size = New System.Drawing.Size(96, 16)
        Me.lblY2.TabIndex = 3
        '
        'lblY1
        '
        Me.lblY1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblY1.Location = New System.Drawing.Point(176, 48)
        Me.lblY1.Name = "lblY1"
        Me.lblY1.Size = New System.Drawing.Size(96, 16)
        Me.lblY1.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(256, 40)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Kullanılan yakıt türüne göre kazan verimleri"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA5B
        '
        Me.lblA5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA5B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA5B.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblA5B.Location = New System.Drawing.Point(288, 112)
        Me.lblA5B.Name = "lblA5B"
        Me.lblA5B.Size = New System.Drawing.Size(168, 16)
        Me.lblA5B.TabIndex = 31
        '
        'lblA4B
        '
        Me.lblA4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA4B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4B.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblA4B.Location = New System.Drawing.Point(288, 96)
        Me.lblA4B.Name = "lblA4B"
        Me.lblA4B.Size = New System.Drawing.Size(168, 16)
        Me.lblA4B.TabIndex = 30
        '
        'lblA3B
        '
        Me.lblA3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA3B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA3B.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblA3B.Location = New System.Drawing.Point(288, 80)
        Me.lblA3B.Name = "lblA3B"
        Me.lblA3B.Size = New System.Drawing.Size(168, 16)
        Me.lblA3B.TabIndex = 29
        '
        'lblA2B
        '
        Me.lblA2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA2B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA2B.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblA2B.Location = New System.Drawing.Point(288, 64)
        Me.lblA2B.Name = "lblA2B"
        Me.lblA2B.Size = New System.Drawing.Size(168, 16)
        Me.lblA2B.TabIndex = 28
        '
        'lblA1B
        '
        Me.lblA1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblA1B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA1B.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblA1B.Location = New System.Drawing.Point(288, 48)
        Me.lblA1B.Name = "lblA1B"
        Me.lblA1B.Size = New System.Drawing.Size(168, 16)
        Me.lblA1B.TabIndex = 27
        '
        'lby5b
        '
        Me.lby5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lby5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lby5b.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lby5b.Location = New System.Drawing.Point(16, 112)
        Me.lby5b.Name = "lby5b"
        Me.lby5b.Size = New System.Drawing.Size(160, 16)
        Me.lby5b.TabIndex = 26
        '
        'lby4b
        '
        Me.lby4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lby4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lby4b.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lby4b.Location = New System.Drawing.Point(16, 96)
        Me.lby4b.Name = "lby4b"
        Me.lby4b.Size = New System.Drawing.Size(160, 16)
        Me.lby4b.TabIndex = 25
        '
        'lby3b
        '
        Me.lby3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lby3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lby3b.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lby3b.Location = New System.Drawing.Point(16, 80)
        Me.lby3b.Name = "lby3b"
        Me.lby3b.Size = New System.Drawing.Size(160, 16)
        Me.lby3b.TabIndex = 24
        '
        'lby2b
        '
        Me.lby2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lby2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lby2b.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lby2b.Location = New System.Drawing.Point(16, 64)
        Me.lby2b.Name = "lby2b"
        Me.lby2b.Size = New System.Drawing.Size(160, 16)
        Me.lby2b.TabIndex = 23
        '
        'lby1b
        '
        Me.lby1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lby1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lby1b.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lby1b.Location = New System.Drawing.Point(16, 48)
        Me.lby1b.Name = "lby1b"
        Me.lby1b.Size = New System.Drawing.Size(160, 16)
        Me.lby1b.TabIndex = 22
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(136, 112)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.Size = New System.Drawing.Size(456, 32)
        Me.RichTextBox4.TabIndex = 21
        Me.RichTextBox4.Text = "Yıllık enflasyon oranını % işareti kullanılmadan girilmelidir."
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(8, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 32)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Efektif Faiz Oranı"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(136, 80)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox3.Size = New System.Drawing.Size(456, 32)
        Me.RichTextBox3.TabIndex = 19
        Me.RichTextBox3.Text = "Kullanılan yakıtın birim fiyatı YTL olarak girilmelidir."
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 32)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Yakıt Birim Fiyatı  "
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(136, 48)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(456, 32)
        Me.RichTextBox2.TabIndex = 17
        Me.RichTextBox2.Text = "Kullanılan yakıtın alt ısıl değeri eğer bilinmiyorsa; aşağıda verilern tablodan y" & _
            "akıtın alt ısıl değerleri alınabilir."
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 32)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Yakıtın Alt Isıl Değeri"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(136, 16)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(456, 32)
        Me.RichTextBox1.TabIndex = 15
        Me.RichTextBox1.Text = "Kazanın üreticisi tarafından beyan edilen ya da ölçülen verim değeri veya yakıt t" & _
            "ürüne göre aşağıda verilen genel tablodan seçilen değerler kullanılmalıdır."
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 32)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Kazan Verimi "
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(24, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(224, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Yakıt Türü"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(240, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 16)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = ":"
        '
        'cmbYakitTuru
        '
        Me.cmbYakitTuru.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYakitTuru.Location = New System.Drawing.Point(320, 31)
        Me.cmbYakitTuru.Name = "cmbYakitTuru"
        Me.cmbYakitTuru.Size = New System.Drawing.Size(200, 22)
        Me.cmbYakitTuru.TabIndex = 18
        '
        'AmortismanParametreleri
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(616, 501)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AmortismanParametreleri"
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
