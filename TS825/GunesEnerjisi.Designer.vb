Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

    Friend WithEvents rdbGuneyBatiG085 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyBatiG050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyBatiG075 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyBatiG085 As System.Windows.Forms.RadioButton
    Friend WithEvents grpGuneyDogu2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbGuneyDoguG050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyDoguG075 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyDoguG085 As System.Windows.Forms.RadioButton
    Friend WithEvents chkBoxGDogu As System.Windows.Forms.CheckBox
    Friend WithEvents txtGDogu As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGBati As System.Windows.Forms.CheckBox
    Friend WithEvents txtGBati As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGGuney As System.Windows.Forms.CheckBox
    Friend WithEvents txtGGuney As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGkuzey As System.Windows.Forms.CheckBox
    Friend WithEvents txtGKuzey As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGKuzeyBati As System.Windows.Forms.CheckBox
    Friend WithEvents txtGKuzeyBati As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGKuzeyDogu As System.Windows.Forms.CheckBox
    Friend WithEvents txtGKuzeyDogu As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGGuneyBati As System.Windows.Forms.CheckBox
    Friend WithEvents txtGGuneyBati As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxGGuneyDogu As System.Windows.Forms.CheckBox
    Friend WithEvents txtGGuneyDogu As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grpKuzeyBati3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKuzeyBatiAp As System.Windows.Forms.TextBox
    Friend WithEvents grpKuzeyDogu3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKuzeyDoguAp As System.Windows.Forms.TextBox
    Friend WithEvents grpGuneyBati3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGuneyBatiAp As System.Windows.Forms.TextBox
    Friend WithEvents grpGuneyDogu3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGuneyDoguAp As System.Windows.Forms.TextBox
    Friend WithEvents grpRAnaMenu As System.Windows.Forms.GroupBox
    Friend WithEvents grpGAnaMenu As System.Windows.Forms.GroupBox
    Friend WithEvents grpKuzeyBati1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbGuneyBatiRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyBatiRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyBatiRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyDoguRAy080 As System.Windows.Forms.RadioButton
End Class
