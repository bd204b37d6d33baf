''' <summary>
''' Builds its designer-made controls when created; Panel1's paint handler adds no drawing.
''' </summary>
Public Class UsCntDuvar

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
