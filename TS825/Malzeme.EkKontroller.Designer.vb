Partial Class Malzeme
    Inherits System.Windows.Forms.Form

    Friend WithEvents CnxDipNot As System.Windows.Forms.ContextMenu
    Friend WithEvents mnDipNot As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnAsmolen As System.Windows.Forms.Button
    Friend WithEvents cnxAsmolen As System.Windows.Forms.ContextMenu
    Friend WithEvents mnAsmolenOlustur As System.Windows.Forms.MenuItem
    Friend WithEvents mnAsmolenSil As System.Windows.Forms.MenuItem
    Friend WithEvents mnAsmolenDuzenle As System.Windows.Forms.MenuItem
    Friend WithEvents chkHavalandirma As System.Windows.Forms.CheckBox
    Friend WithEvents btnYukari As System.Windows.Forms.Button
    Friend WithEvents btnAsagi As System.Windows.Forms.Button
    Friend WithEvents mnItemKes As System.Windows.Forms.MenuItem
    Friend WithEvents lblMalzeme As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
