Partial Public Class SonucCizelgesiCift
    Inherits System.Windows.Forms.Form


End Class
