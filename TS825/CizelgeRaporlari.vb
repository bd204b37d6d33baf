Public Class CizelgeRaporlari

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        EnableDoubleBuffering()

    End Sub

#Region " Double Buffering "

    Public Sub EnableDoubleBuffering()
        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(ControlStyles.DoubleBuffer Or _
           ControlStyles.UserPaint Or _
           ControlStyles.AllPaintingInWmPaint, _
           True)
        ' Pushes the new style bits to the already created window, so buffering takes effect
        ' immediately.
        Me.UpdateStyles()
    End Sub

#End Region

End Class
