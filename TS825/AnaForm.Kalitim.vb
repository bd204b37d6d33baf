#Region " AnaForm kod yönlendirmesi "
Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form

End Class
#End Region
