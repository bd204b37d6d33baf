''' <summary>
''' Construction runs the base constructor first, then InitializeComponent.
''' </summary>
Public Class UsCntTavan

    Public Sub New()
        ' The base object must exist before InitializeComponent configures this instance.
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
