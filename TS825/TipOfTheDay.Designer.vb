Option Strict Off
Option Explicit On 
Partial Class TipOfTheDay
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblTip As System.Windows.Forms.Label

    Friend WithEvents picBaslik As System.Windows.Forms.PictureBox

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTarih As System.Windows.Forms.Label
    Friend WithEvents btnNextTip As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnGeri As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TipOfTheDay))
        Me.lblTip = New System.Windows.Forms.Label
        Me.picBaslik = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTarih = New System.Windows.Forms.Label
        Me.btnNextTip = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.btnGeri = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.BackColor = System.Drawing.Color.White
        Me.lblTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTip.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblTip.Location = New System.Drawing.Point(8, 80)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(392, 216)
        Me.lblTip.TabIndex = 1
        Me.lblTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picBaslik
        '
        Me.picBaslik.BackColor = System.Drawing.SystemColors.Info
        Me.picBaslik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBaslik.Dock = System.Windows.Forms.DockStyle.Top
        Me.picBaslik.Location = New System.Drawing.Point(0, 0)
        Me.picBaslik.Name = "picBaslik"
        Me.picBaslik.Size = New System.Drawing.Size(408, 48)
        Me.picBaslik.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBaslik.TabIndex = 4
        Me.picBaslik.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Info
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(48, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Ixteno (Günün İpucu)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTarih
        '
        Me.lblTarih.BackColor = System.Drawing.Color.Transparent
        Me.lblTarih.Location = New System.Drawing.Point(272, 56)
        Me.lblTarih.Name = "lblTarih"
        Me.lblTarih.Size = New System.Drawing.Size(120, 16)
        Me.lblTarih.TabIndex = 4
        Me.lblTarih.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNextTip
        '
        Me.btnNextTip.BackColor = System.Drawing.Color.Transparent
        Me.btnNextTip.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNextTip.Location = New System.Drawing.Point(240, 312)
        Me.btnNextTip.Name = "btnNextTip"
        Me.btnNextTip.TabIndex = 2
        Me.btnNextTip.Text = "İleri"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClose.Location = New System.Drawing.Point(320, 312)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Kapat"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Linen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.btnGeri)
        Me.Panel1.Controls.Add(Me.lblTarih)
        Me.Panel1.Controls.Add(Me.btnNextTip)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(408, 344)
        Me.Panel1.TabIndex = 6
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 312)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(144, 24)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Bir Daha Gösterme"
        '
        'btnGeri
        '
        Me.btnGeri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnGeri.Location = New System.Drawing.Point(160, 312)
        Me.btnGeri.Name = "btnGeri"
        Me.btnGeri.TabIndex = 5
        Me.btnGeri.Text = "Geri"
        '
        'TipOfTheDay
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 344)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.picBaslik)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TipOfTheDay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "İpucu Ekranı"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
