Partial Class CizelgeTumunuYazdir
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ImgYatay As System.Windows.Forms.ImageList
    Friend WithEvents ImgDikey As System.Windows.Forms.ImageList
    Friend WithEvents Button1 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CizelgeTumunuYazdir))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.ImgYatay = New System.Windows.Forms.ImageList(Me.components)
        Me.ImgDikey = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ImgYatay
        '
        Me.ImgYatay.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImgYatay.ImageSize = New System.Drawing.Size(168, 15)
        Me.ImgYatay.ImageStream = CType(resources.GetObject("ImgYatay.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgYatay.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImgDikey
        '
        Me.ImgDikey.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImgDikey.ImageSize = New System.Drawing.Size(9, 152)
        Me.ImgDikey.ImageStream = CType(resources.GetObject("ImgDikey.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgDikey.TransparentColor = System.Drawing.Color.Transparent
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(183, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(280, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Kesit resimleri için tıklayınız >>"
        '
        'CizelgeTumunuYazdir
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.ClientSize = New System.Drawing.Size(634, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CizelgeTumunuYazdir"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "."
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
