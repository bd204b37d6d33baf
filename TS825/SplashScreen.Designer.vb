Namespace SplashScreen
    Partial Class SplashScreen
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

        Friend WithEvents lblBaslik As System.Windows.Forms.Label
        Friend WithEvents lblStatus As System.Windows.Forms.Label

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.lblBaslik = New System.Windows.Forms.Label
            Me.lblStatus = New System.Windows.Forms.Label
            Me.SuspendLayout()
            '
            'lblBaslik
            '
            Me.lblBaslik.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
            Me.lblBaslik.ForeColor = System.Drawing.Color.Navy
            Me.lblBaslik.Location = New System.Drawing.Point(12, 40)
            Me.lblBaslik.Name = "lblBaslik"
            Me.lblBaslik.Size = New System.Drawing.Size(376, 40)
            Me.lblBaslik.Text = "TS 825 Isı Yalıtımı"
            Me.lblBaslik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'lblStatus
            '
            Me.lblStatus.Location = New System.Drawing.Point(12, 150)
            Me.lblStatus.Name = "lblStatus"
            Me.lblStatus.Size = New System.Drawing.Size(376, 20)
            Me.lblStatus.Text = "Yükleniyor"
            Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'SplashScreen
            '
            Me.BackColor = System.Drawing.Color.White
            Me.ClientSize = New System.Drawing.Size(400, 200)
            Me.Controls.Add(Me.lblBaslik)
            Me.Controls.Add(Me.lblStatus)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            Me.Name = "SplashScreen"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "SplashScreen"
            Me.TopMost = True
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
