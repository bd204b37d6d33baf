Partial Class Asmolen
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

    Friend WithEvents lblL1 As System.Windows.Forms.Label
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents lblL2 As System.Windows.Forms.Label
    Friend WithEvents txtL2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAlan As System.Windows.Forms.Label
    Friend WithEvents txtAlan As System.Windows.Forms.TextBox
    Friend WithEvents lblAdim1 As System.Windows.Forms.Label
    Friend WithEvents dgAdim1 As System.Windows.Forms.DataGrid
    Friend WithEvents lblAdim2 As System.Windows.Forms.Label
    Friend WithEvents dgAdim2 As System.Windows.Forms.DataGrid
    Friend WithEvents lblAdim3 As System.Windows.Forms.Label
    Friend WithEvents dgAdim3 As System.Windows.Forms.DataGrid
    Friend WithEvents btnTamam As System.Windows.Forms.Button
    Friend WithEvents btnIptal As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblL1 = New System.Windows.Forms.Label
        Me.txtL1 = New System.Windows.Forms.TextBox
        Me.lblL2 = New System.Windows.Forms.Label
        Me.txtL2 = New System.Windows.Forms.TextBox
        Me.lblAlan = New System.Windows.Forms.Label
        Me.txtAlan = New System.Windows.Forms.TextBox
        Me.lblAdim1 = New System.Windows.Forms.Label
        Me.dgAdim1 = New System.Windows.Forms.DataGrid
        Me.lblAdim2 = New System.Windows.Forms.Label
        Me.dgAdim2 = New System.Windows.Forms.DataGrid
        Me.lblAdim3 = New System.Windows.Forms.Label
        Me.dgAdim3 = New System.Windows.Forms.DataGrid
        Me.btnTamam = New System.Windows.Forms.Button
        Me.btnIptal = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblL1
        '
        Me.lblL1.Location = New System.Drawing.Point(10, 14)
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Size = New System.Drawing.Size(220, 20)
        Me.lblL1.Text = "L1 - dolgu bloğu genişliği (m)"
        '
        'txtL1
        '
        Me.txtL1.Location = New System.Drawing.Point(240, 12)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.Size = New System.Drawing.Size(80, 20)
        Me.txtL1.Text = ""
        '
        'lblL2
        '
        Me.lblL2.Location = New System.Drawing.Point(10, 40)
        Me.lblL2.Name = "lblL2"
        Me.lblL2.Size = New System.Drawing.Size(220, 20)
        Me.lblL2.Text = "L2 - nervür genişliği (m)"
        '
        'txtL2
        '
        Me.txtL2.Location = New System.Drawing.Point(240, 38)
        Me.txtL2.Name = "txtL2"
        Me.txtL2.Size = New System.Drawing.Size(80, 20)
        Me.txtL2.Text = ""
        '
        'lblAlan
        '
        Me.lblAlan.Location = New System.Drawing.Point(10, 66)
        Me.lblAlan.Name = "lblAlan"
        Me.lblAlan.Size = New System.Drawing.Size(220, 20)
        Me.lblAlan.Text = "Alan (m²)"
        '
        'txtAlan
        '
        Me.txtAlan.Location = New System.Drawing.Point(240, 64)
        Me.txtAlan.Name = "txtAlan"
        Me.txtAlan.Size = New System.Drawing.Size(80, 20)
        Me.txtAlan.Text = ""
        '
        'lblAdim1
        '
        Me.lblAdim1.Location = New System.Drawing.Point(10, 96)
        Me.lblAdim1.Name = "lblAdim1"
        Me.lblAdim1.Size = New System.Drawing.Size(680, 20)
        Me.lblAdim1.Text = "1. Adım: asmolen bölgesinden önceki katmanlar"
        '
        'dgAdim1
        '
        Me.dgAdim1.Location = New System.Drawing.Point(10, 116)
        Me.dgAdim1.Name = "dgAdim1"
        Me.dgAdim1.Size = New System.Drawing.Size(680, 110)
        Me.dgAdim1.DataMember = ""
        Me.dgAdim1.CaptionVisible = False
        '
        'lblAdim2
        '
        Me.lblAdim2.Location = New System.Drawing.Point(10, 232)
        Me.lblAdim2.Name = "lblAdim2"
        Me.lblAdim2.Size = New System.Drawing.Size(680, 20)
        Me.lblAdim2.Text = "2. Adım: asmolen bölgesi (1. satır dolgu bloğu, 2. satır nervür)"
        '
        'dgAdim2
        '
        Me.dgAdim2.Location = New System.Drawing.Point(10, 252)
        Me.dgAdim2.Name = "dgAdim2"
        Me.dgAdim2.Size = New System.Drawing.Size(680, 80)
        Me.dgAdim2.DataMember = ""
        Me.dgAdim2.CaptionVisible = False
        '
        'lblAdim3
        '
        Me.lblAdim3.Location = New System.Drawing.Point(10, 338)
        Me.lblAdim3.Name = "lblAdim3"
        Me.lblAdim3.Size = New System.Drawing.Size(680, 20)
        Me.lblAdim3.Text = "3. Adım: asmolen bölgesinden sonraki katmanlar"
        '
        'dgAdim3
        '
        Me.dgAdim3.Location = New System.Drawing.Point(10, 358)
        Me.dgAdim3.Name = "dgAdim3"
        Me.dgAdim3.Size = New System.Drawing.Size(680, 110)
        Me.dgAdim3.DataMember = ""
        Me.dgAdim3.CaptionVisible = False
        '
        'btnTamam
        '
        Me.btnTamam.Location = New System.Drawing.Point(500, 478)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(90, 24)
        Me.btnTamam.Text = "Tamam"
        '
        'btnIptal
        '
        Me.btnIptal.Location = New System.Drawing.Point(600, 478)
        Me.btnIptal.Name = "btnIptal"
        Me.btnIptal.Size = New System.Drawing.Size(90, 24)
        Me.btnIptal.Text = "İptal"
        '
        'Asmolen
        '
        Me.ClientSize = New System.Drawing.Size(700, 512)
        Me.Controls.Add(Me.lblL1)
        Me.Controls.Add(Me.txtL1)
        Me.Controls.Add(Me.lblL2)
        Me.Controls.Add(Me.txtL2)
        Me.Controls.Add(Me.lblAlan)
        Me.Controls.Add(Me.txtAlan)
        Me.Controls.Add(Me.lblAdim1)
        Me.Controls.Add(Me.dgAdim1)
        Me.Controls.Add(Me.lblAdim2)
        Me.Controls.Add(Me.dgAdim2)
        Me.Controls.Add(Me.lblAdim3)
        Me.Controls.Add(Me.dgAdim3)
        Me.Controls.Add(Me.btnTamam)
        Me.Controls.Add(Me.btnIptal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CancelButton = Me.btnIptal
        Me.Name = "Asmolen"
        Me.Text = "Asmolen"
        Me.ResumeLayout(False)

    End Sub

End Class
