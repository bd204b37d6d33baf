Partial Class CizelgeRaporlari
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

    Friend WithEvents CryReportSection As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CizelgeRaporlari))
        Me.CryReportSection = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'CryReportSection
        '
        Me.CryReportSection.ActiveViewIndex = -1
        Me.CryReportSection.DisplayGroupTree = False
        Me.CryReportSection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CryReportSection.Location = New System.Drawing.Point(0, 0)
        Me.CryReportSection.Name = "CryReportSection"
        Me.CryReportSection.ReportSource = Nothing
        Me.CryReportSection.ShowGotoPageButton = False
        Me.CryReportSection.ShowGroupTreeButton = False
        Me.CryReportSection.ShowTextSearchButton = False
        Me.CryReportSection.Size = New System.Drawing.Size(712, 502)
        Me.CryReportSection.TabIndex = 0
        '
        'CizelgeRaporlari
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(712, 502)
        Me.ControlBox = False
        Me.Controls.Add(Me.CryReportSection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CizelgeRaporlari"
        Me.ShowInTaskbar = False
        Me.Text = "."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
