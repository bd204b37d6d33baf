<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Load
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

    Friend WithEvents dgYukle As System.Windows.Forms.DataGrid
    Friend WithEvents btnYukle As System.Windows.Forms.Button
    Friend WithEvents btnCikis As System.Windows.Forms.Button
    Friend WithEvents lblKayit As System.Windows.Forms.Label
    Friend WithEvents cmbKayitlar As System.Windows.Forms.ComboBox
    Friend WithEvents dgStyleGrid As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents dgTxtDM As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgTxtBilesen As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgTxtLamda As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgTxtU As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents gbYukle As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Load))
        Me.dgYukle = New System.Windows.Forms.DataGrid
        Me.dgStyleGrid = New System.Windows.Forms.DataGridTableStyle
        Me.dgTxtDM = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgTxtBilesen = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgTxtLamda = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgTxtU = New System.Windows.Forms.DataGridTextBoxColumn
        Me.btnYukle = New System.Windows.Forms.Button
        Me.btnCikis = New System.Windows.Forms.Button
        Me.lblKayit = New System.Windows.Forms.Label
        Me.cmbKayitlar = New System.Windows.Forms.ComboBox
        Me.gbYukle = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.dgYukle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgYukle
        '
        Me.dgYukle.AllowSorting = False
        Me.dgYukle.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.dgYukle.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.dgYukle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgYukle.CaptionVisible = False
        Me.dgYukle.DataMember = ""
        Me.dgYukle.GridLineColor = System.Drawing.SystemColors.ControlText
        Me.dgYukle.HeaderBackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.dgYukle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgYukle.Location = New System.Drawing.Point(24, 64)
        Me.dgYukle.Name = "dgYukle"
        Me.dgYukle.ParentRowsBackColor = System.Drawing.SystemColors.Info
        Me.dgYukle.Size = New System.Drawing.Size(576, 186)
        Me.dgYukle.TabIndex = 0
        Me.dgYukle.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.dgStyleGrid})
        '
        'dgStyleGrid
        '
        Me.dgStyleGrid.AllowSorting = False
        Me.dgStyleGrid.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgStyleGrid.DataGrid = Me.dgYukle
        Me.dgStyleGrid.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.dgTxtDM, Me.dgTxtBilesen, Me.dgTxtLamda, Me.dgTxtU})
        Me.dgStyleGrid.GridLineColor = System.Drawing.SystemColors.ControlText
        Me.dgStyleGrid.HeaderBackColor = System.Drawing.SystemColors.Info
        Me.dgStyleGrid.HeaderFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dgStyleGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgStyleGrid.MappingName = "KayitTable"
        Me.dgStyleGrid.ReadOnly = True
        Me.dgStyleGrid.RowHeadersVisible = False
        '
        'dgTxtDM
        '
        Me.dgTxtDM.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dgTxtDM.Format = ""
        Me.dgTxtDM.FormatInfo = Nothing
        Me.dgTxtDM.HeaderText = "d(m)"
        Me.dgTxtDM.MappingName = "DM"
        Me.dgTxtDM.ReadOnly = True
        Me.dgTxtDM.Width = 55
        '
        'dgTxtBilesen
        '
        Me.dgTxtBilesen.Format = ""
        Me.dgTxtBilesen.FormatInfo = Nothing
        Me.dgTxtBilesen.HeaderText = "Malzeme Adı"
        Me.dgTxtBilesen.MappingName = "Bilesen"
        Me.dgTxtBilesen.ReadOnly = True
        Me.dgTxtBilesen.Width = 360
        '
        'dgTxtLamda
        '
        Me.dgTxtLamda.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dgTxtLamda.Format = ""
        Me.dgTxtLamda.FormatInfo = Nothing
        Me.dgTxtLamda.HeaderText = "Lamda(W/mK)"
        Me.dgTxtLamda.MappingName = "Lamda"
        Me.dgTxtLamda.ReadOnly = True
        Me.dgTxtLamda.Width = 110
        '
        'dgTxtU
        '
        Me.dgTxtU.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.dgTxtU.Format = ""
        Me.dgTxtU.FormatInfo = Nothing
        Me.dgTxtU.HeaderText = "µ"
        Me.dgTxtU.MappingName = "U"
        Me.dgTxtU.ReadOnly = True
        Me.dgTxtU.Width = 55
        '
        'btnYukle
        '
        Me.btnYukle.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.btnYukle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnYukle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnYukle.ForeColor = System.Drawing.SystemColors.InfoText
        Me.btnYukle.Location = New System.Drawing.Point(472, 272)
        Me.btnYukle.Name = "btnYukle"
        Me.btnYukle.Size = New System.Drawing.Size(64, 23)
        Me.btnYukle.TabIndex = 1
        Me.btnYukle.Text = "Yükle"
        '
        'btnCikis
        '
        Me.btnCikis.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.btnCikis.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCikis.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnCikis.ForeColor = System.Drawing.SystemColors.InfoText
        Me.btnCikis.Location = New System.Drawing.Point(544, 272)
        Me.btnCikis.Name = "btnCikis"
        Me.btnCikis.Size = New System.Drawing.Size(64, 23)
        Me.btnCikis.TabIndex = 3
        Me.btnCikis.Text = "Çıkış"
        '
        'lblKayit
        '
        Me.lblKayit.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblKayit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblKayit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblKayit.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lblKayit.Location = New System.Drawing.Point(16, 18)
        Me.lblKayit.Name = "lblKayit"
        Me.lblKayit.Size = New System.Drawing.Size(58, 16)
        Me.lblKayit.TabIndex = 6
        Me.lblKayit.Text = "Kayıtlar :"
        '
        'cmbKayitlar
        '
        Me.cmbKayitlar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKayitlar.Location = New System.Drawing.Point(80, 16)
        Me.cmbKayitlar.Name = "cmbKayitlar"
        Me.cmbKayitlar.Size = New System.Drawing.Size(192, 21)
        Me.cmbKayitlar.TabIndex = 7
        '
        'gbYukle
        '
        Me.gbYukle.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.gbYukle.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gbYukle.Location = New System.Drawing.Point(16, 48)
        Me.gbYukle.Name = "gbYukle"
        Me.gbYukle.Size = New System.Drawing.Size(594, 216)
        Me.gbYukle.TabIndex = 8
        Me.gbYukle.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(610, 308)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'Load
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(626, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbKayitlar)
        Me.Controls.Add(Me.lblKayit)
        Me.Controls.Add(Me.btnCikis)
        Me.Controls.Add(Me.btnYukle)
        Me.Controls.Add(Me.dgYukle)
        Me.Controls.Add(Me.gbYukle)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Load"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bileşen Yükle"
        CType(Me.dgYukle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
