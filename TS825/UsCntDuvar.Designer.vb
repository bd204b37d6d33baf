Partial Class UsCntDuvar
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Img9 As System.Windows.Forms.PictureBox
    Friend WithEvents Img8 As System.Windows.Forms.PictureBox
    Friend WithEvents Img7 As System.Windows.Forms.PictureBox
    Friend WithEvents Img6 As System.Windows.Forms.PictureBox
    Friend WithEvents Img5 As System.Windows.Forms.PictureBox
    Friend WithEvents Img4 As System.Windows.Forms.PictureBox
    Friend WithEvents Img3 As System.Windows.Forms.PictureBox
    Friend WithEvents Img2 As System.Windows.Forms.PictureBox
    Friend WithEvents Img1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAd As System.Windows.Forms.Label
    Friend WithEvents lblTur As System.Windows.Forms.Label
    Friend WithEvents lblTip As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Img9
        '
        Me.Img9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img9.Location = New System.Drawing.Point(208, 208)
        Me.Img9.Name = "Img9"
        Me.Img9.Size = New System.Drawing.Size(25, 184)
        Me.Img9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img9.TabIndex = 35
        Me.Img9.TabStop = False
        '
        'Img8
        '
        Me.Img8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img8.Location = New System.Drawing.Point(184, 208)
        Me.Img8.Name = "Img8"
        Me.Img8.Size = New System.Drawing.Size(25, 184)
        Me.Img8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img8.TabIndex = 34
        Me.Img8.TabStop = False
        '
        'Img7
        '
        Me.Img7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img7.Location = New System.Drawing.Point(160, 208)
        Me.Img7.Name = "Img7"
        Me.Img7.Size = New System.Drawing.Size(25, 184)
        Me.Img7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img7.TabIndex = 33
        Me.Img7.TabStop = False
        '
        'Img6
        '
        Me.Img6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img6.Location = New System.Drawing.Point(136, 208)
        Me.Img6.Name = "Img6"
        Me.Img6.Size = New System.Drawing.Size(25, 184)
        Me.Img6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img6.TabIndex = 32
        Me.Img6.TabStop = False
        '
        'Img5
        '
        Me.Img5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img5.Location = New System.Drawing.Point(112, 208)
        Me.Img5.Name = "Img5"
        Me.Img5.Size = New System.Drawing.Size(25, 184)
        Me.Img5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img5.TabIndex = 31
        Me.Img5.TabStop = False
        '
        'Img4
        '
        Me.Img4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img4.Location = New System.Drawing.Point(88, 208)
        Me.Img4.Name = "Img4"
        Me.Img4.Size = New System.Drawing.Size(25, 184)
        Me.Img4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img4.TabIndex = 30
        Me.Img4.TabStop = False
        '
        'Img3
        '
        Me.Img3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img3.Location = New System.Drawing.Point(64, 208)
        Me.Img3.Name = "Img3"
        Me.Img3.Size = New System.Drawing.Size(25, 184)
        Me.Img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img3.TabIndex = 29
        Me.Img3.TabStop = False
        '
        'Img2
        '
        Me.Img2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img2.Location = New System.Drawing.Point(40, 208)
        Me.Img2.Name = "Img2"
        Me.Img2.Size = New System.Drawing.Size(25, 184)
        Me.Img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img2.TabIndex = 28
        Me.Img2.TabStop = False
        '
        'Img1
        '
        Me.Img1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img1.Location = New System.Drawing.Point(16, 208)
        Me.Img1.Name = "Img1"
        Me.Img1.Size = New System.Drawing.Size(25, 184)
        Me.Img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img1.TabIndex = 27
        Me.Img1.TabStop = False
        '
        'lblAd
        '
        Me.lblAd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAd.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblAd.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblAd.Location = New System.Drawing.Point(16, 56)
        Me.lblAd.Name = "lblAd"
        Me.lblAd.Size = New System.Drawing.Size(144, 24)
        Me.lblAd.TabIndex = 26
        Me.lblAd.Text = "Label3"
        Me.lblAd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTur
        '
        Me.lblTur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTur.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblTur.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTur.Location = New System.Drawing.Point(16, 32)
        Me.lblTur.Name = "lblTur"
        Me.lblTur.Size = New System.Drawing.Size(144, 24)
        Me.lblTur.TabIndex = 25
        Me.lblTur.Text = "Label2"
        Me.lblTur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTip
        '
        Me.lblTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTip.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTip.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lblTip.Location = New System.Drawing.Point(16, 8)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(144, 24)
        Me.lblTip.TabIndex = 24
        Me.lblTip.Text = "Label1"
        Me.lblTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lbl9)
        Me.Panel1.Controls.Add(Me.lbl8)
        Me.Panel1.Controls.Add(Me.lbl7)
        Me.Panel1.Controls.Add(Me.lbl6)
        Me.Panel1.Controls.Add(Me.lbl5)
        Me.Panel1.Controls.Add(Me.lbl4)
        Me.Panel1.Controls.Add(Me.lbl3)
        Me.Panel1.Controls.Add(Me.lbl2)
        Me.Panel1.Controls.Add(Me.lbl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(616, 400)
        Me.Panel1.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(168, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(440, 32)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "- Malzeme Yapı Bileşenleri -"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9
        '
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl9.Location = New System.Drawing.Point(168, 168)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(440, 18)
        Me.lbl9.TabIndex = 8
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl8
        '
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl8.Location = New System.Drawing.Point(168, 152)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(440, 18)
        Me.lbl8.TabIndex = 7
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl7
        '
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl7.Location = New System.Drawing.Point(168, 136)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(440, 18)
        Me.lbl7.TabIndex = 6
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl6
        '
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl6.Location = New System.Drawing.Point(168, 120)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(440, 18)
        Me.lbl6.TabIndex = 5
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl5
        '
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl5.Location = New System.Drawing.Point(168, 104)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(440, 18)
        Me.lbl5.TabIndex = 4
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4
        '
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl4.Location = New System.Drawing.Point(168, 88)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(440, 18)
        Me.lbl4.TabIndex = 3
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3
        '
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl3.Location = New System.Drawing.Point(168, 72)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(440, 18)
        Me.lbl3.TabIndex = 2
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2
        '
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl2.Location = New System.Drawing.Point(168, 56)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(440, 18)
        Me.lbl2.TabIndex = 1
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1
        '
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl1.Location = New System.Drawing.Point(168, 40)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(440, 18)
        Me.lbl1.TabIndex = 0
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsCntDuvar
        '
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Controls.Add(Me.Img9)
        Me.Controls.Add(Me.Img8)
        Me.Controls.Add(Me.Img7)
        Me.Controls.Add(Me.Img6)
        Me.Controls.Add(Me.Img5)
        Me.Controls.Add(Me.Img4)
        Me.Controls.Add(Me.Img3)
        Me.Controls.Add(Me.Img2)
        Me.Controls.Add(Me.Img1)
        Me.Controls.Add(Me.lblAd)
        Me.Controls.Add(Me.lblTur)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UsCntDuvar"
        Me.Size = New System.Drawing.Size(616, 400)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
