' Declares one tab page on the partial form, with WithEvents so Handles clauses can bind its
' events.
Imports System.Math

Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents tbCtrl1 As System.Windows.Forms.TabPage

#End Region

End Class
