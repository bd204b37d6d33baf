Partial Class Cizelge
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
    Friend WithEvents ImgYatay As System.Windows.Forms.ImageList
    Friend WithEvents ImgDikey As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Cizelge))
        Me.ImgYatay = New System.Windows.Forms.ImageList(Me.components)
        Me.ImgDikey = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.SuspendLayout()
        '
        'ImgYatay
        '
        Me.ImgYatay.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImgYatay.ImageSize = New System.Drawing.Size(168, 30)
        Me.ImgYatay.ImageStream = CType(resources.GetObject("ImgYatay.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgYatay.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImgDikey
        '
        Me.ImgDikey.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImgDikey.ImageSize = New System.Drawing.Size(25, 152)
        Me.ImgDikey.ImageStream = CType(resources.GetObject("ImgDikey.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgDikey.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(842, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kesit Resimleri"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cizelge
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(842, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Cizelge"
        Me.ShowInTaskbar = False
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
