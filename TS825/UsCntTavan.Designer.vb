Partial Class UsCntTavan
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Img1 As System.Windows.Forms.PictureBox
    Friend WithEvents Img2 As System.Windows.Forms.PictureBox
    Friend WithEvents Img3 As System.Windows.Forms.PictureBox
    Friend WithEvents Img4 As System.Windows.Forms.PictureBox
    Friend WithEvents Img5 As System.Windows.Forms.PictureBox
    Friend WithEvents Img6 As System.Windows.Forms.PictureBox
    Friend WithEvents Img7 As System.Windows.Forms.PictureBox
    Friend WithEvents Img8 As System.Windows.Forms.PictureBox
    Friend WithEvents Img9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTip As System.Windows.Forms.Label
    Friend WithEvents lblTur As System.Windows.Forms.Label
    Friend WithEvents lblAd As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblT4 As System.Windows.Forms.Label
    Friend WithEvents lblT5 As System.Windows.Forms.Label
    Friend WithEvents lblT6 As System.Windows.Forms.Label
    Friend WithEvents lblT7 As System.Windows.Forms.Label
    Friend WithEvents lblT8 As System.Windows.Forms.Label
    Friend WithEvents lblT9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblT9 = New System.Windows.Forms.Label
        Me.lblT8 = New System.Windows.Forms.Label
        Me.lblT7 = New System.Windows.Forms.Label
        Me.lblT6 = New System.Windows.Forms.Label
        Me.lblT5 = New System.Windows.Forms.Label
        Me.lblT4 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.Img9 = New System.Windows.Forms.PictureBox
        Me.Img8 = New System.Windows.Forms.PictureBox
        Me.Img7 = New System.Windows.Forms.PictureBox
        Me.Img6 = New System.Windows.Forms.PictureBox
        Me.Img5 = New System.Windows.Forms.PictureBox
        Me.Img4 = New System.Windows.Forms.PictureBox
        Me.Img3 = New System.Windows.Forms.PictureBox
        Me.Img2 = New System.Windows.Forms.PictureBox
        Me.Img1 = New System.Windows.Forms.PictureBox
        Me.lblAd = New System.Windows.Forms.Label
        Me.lblTur = New System.Windows.Forms.Label
        Me.lblTip = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblT9)
        Me.Panel1.Controls.Add(Me.lblT8)
        Me.Panel1.Controls.Add(Me.lblT7)
        Me.Panel1.Controls.Add(Me.lblT6)
        Me.Panel1.Controls.Add(Me.lblT5)
        Me.Panel1.Controls.Add(Me.lblT4)
        Me.Panel1.Controls.Add(Me.lblT3)
        Me.Panel1.Controls.Add(Me.lblT2)
        Me.Panel1.Controls.Add(Me.lblT1)
        Me.Panel1.Controls.Add(Me.Img9)
        Me.Panel1.Controls.Add(Me.Img8)
        Me.Panel1.Controls.Add(Me.Img7)
        Me.Panel1.Controls.Add(Me.Img6)
        Me.Panel1.Controls.Add(Me.Img5)
        Me.Panel1.Controls.Add(Me.Img4)
        Me.Panel1.Controls.Add(Me.Img3)
        Me.Panel1.Controls.Add(Me.Img2)
        Me.Panel1.Controls.Add(Me.Img1)
        Me.Panel1.Controls.Add(Me.lblAd)
        Me.Panel1.Controls.Add(Me.lblTur)
        Me.Panel1.Controls.Add(Me.lblTip)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(616, 530)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(160, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(440, 40)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "- Malzeme Yapı Bileşenleri -"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT9
        '
        Me.lblT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT9.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT9.Location = New System.Drawing.Point(160, 184)
        Me.lblT9.Name = "lblT9"
        Me.lblT9.Size = New System.Drawing.Size(440, 18)
        Me.lblT9.TabIndex = 20
        Me.lblT9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT8
        '
        Me.lblT8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT8.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT8.Location = New System.Drawing.Point(160, 168)
        Me.lblT8.Name = "lblT8"
        Me.lblT8.Size = New System.Drawing.Size(440, 18)
        Me.lblT8.TabIndex = 19
        Me.lblT8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT7
        '
        Me.lblT7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT7.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT7.Location = New System.Drawing.Point(160, 152)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(440, 18)
        Me.lblT7.TabIndex = 18
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT6
        '
        Me.lblT6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT6.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT6.Location = New System.Drawing.Point(160, 136)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(440, 18)
        Me.lblT6.TabIndex = 17
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT5
        '
        Me.lblT5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT5.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT5.Location = New System.Drawing.Point(160, 120)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(440, 18)
        Me.lblT5.TabIndex = 16
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT4
        '
        Me.lblT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT4.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT4.Location = New System.Drawing.Point(160, 104)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(440, 18)
        Me.lblT4.TabIndex = 15
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT3
        '
        Me.lblT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT3.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT3.Location = New System.Drawing.Point(160, 88)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(440, 18)
        Me.lblT3.TabIndex = 14
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT2
        '
        Me.lblT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT2.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT2.Location = New System.Drawing.Point(160, 72)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(440, 18)
        Me.lblT2.TabIndex = 13
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblT1
        '
        Me.lblT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT1.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.lblT1.Location = New System.Drawing.Point(160, 56)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(440, 18)
        Me.lblT1.TabIndex = 12
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Img9
        '
        Me.Img9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img9.Location = New System.Drawing.Point(20, 454)
        Me.Img9.Name = "Img9"
        Me.Img9.Size = New System.Drawing.Size(316, 30)
        Me.Img9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img9.TabIndex = 11
        Me.Img9.TabStop = False
        '
        'Img8
        '
        Me.Img8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img8.Location = New System.Drawing.Point(20, 426)
        Me.Img8.Name = "Img8"
        Me.Img8.Size = New System.Drawing.Size(316, 30)
        Me.Img8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img8.TabIndex = 10
        Me.Img8.TabStop = False
        '
        'Img7
        '
        Me.Img7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img7.Location = New System.Drawing.Point(20, 398)
        Me.Img7.Name = "Img7"
        Me.Img7.Size = New System.Drawing.Size(316, 30)
        Me.Img7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img7.TabIndex = 9
        Me.Img7.TabStop = False
        '
        'Img6
        '
        Me.Img6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img6.Location = New System.Drawing.Point(20, 370)
        Me.Img6.Name = "Img6"
        Me.Img6.Size = New System.Drawing.Size(316, 30)
        Me.Img6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img6.TabIndex = 8
        Me.Img6.TabStop = False
        '
        'Img5
        '
        Me.Img5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img5.Location = New System.Drawing.Point(20, 342)
        Me.Img5.Name = "Img5"
        Me.Img5.Size = New System.Drawing.Size(316, 30)
        Me.Img5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img5.TabIndex = 7
        Me.Img5.TabStop = False
        '
        'Img4
        '
        Me.Img4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img4.Location = New System.Drawing.Point(20, 314)
        Me.Img4.Name = "Img4"
        Me.Img4.Size = New System.Drawing.Size(316, 30)
        Me.Img4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img4.TabIndex = 6
        Me.Img4.TabStop = False
        '
        'Img3
        '
        Me.Img3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img3.Location = New System.Drawing.Point(20, 286)
        Me.Img3.Name = "Img3"
        Me.Img3.Size = New System.Drawing.Size(316, 30)
        Me.Img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img3.TabIndex = 5
        Me.Img3.TabStop = False
        '
        'Img2
        '
        Me.Img2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img2.Location = New System.Drawing.Point(20, 259)
        Me.Img2.Name = "Img2"
        Me.Img2.Size = New System.Drawing.Size(316, 30)
        Me.Img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img2.TabIndex = 4
        Me.Img2.TabStop = False
        '
        'Img1
        '
        Me.Img1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img1.Location = New System.Drawing.Point(20, 230)
        Me.Img1.Name = "Img1"
        Me.Img1.Size = New System.Drawing.Size(316, 30)
        Me.Img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img1.TabIndex = 3
        Me.Img1.TabStop = False
        '
        'lblAd
        '
        Me.lblAd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAd.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblAd.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblAd.Location = New System.Drawing.Point(8, 64)
        Me.lblAd.Name = "lblAd"
        Me.lblAd.Size = New System.Drawing.Size(144, 24)
        Me.lblAd.TabIndex = 2
        Me.lblAd.Text = "Label3"
        Me.lblAd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTur
        '
        Me.lblTur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTur.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTur.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTur.Location = New System.Drawing.Point(8, 40)
        Me.lblTur.Name = "lblTur"
        Me.lblTur.Size = New System.Drawing.Size(144, 24)
        Me.lblTur.TabIndex = 1
        Me.lblTur.Text = "Label2"
        Me.lblTur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTip
        '
        Me.lblTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTip.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTip.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lblTip.Location = New System.Drawing.Point(8, 16)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(144, 24)
        Me.lblTip.TabIndex = 0
        Me.lblTip.Text = "Label1"
        Me.lblTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UsCntTavan
        '
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UsCntTavan"
        Me.Size = New System.Drawing.Size(616, 530)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
