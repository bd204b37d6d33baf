Partial Public Class GunesDialog
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Windows Forms designer maintains this region and may overwrite hand edits when the form
    ''' is saved in the designer. WithEvents lets event handlers attach through a Handles clause.
    ''' Assigning a different Label to one of these fields moves those handlers to the new instance
    ''' and detaches them from the old one.
    ''' </summary>
    Friend WithEvents lblD11 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblD_Click lists only the even-numbered D labels in its Handles clause, so lblD1, lblD3,
    ''' lblD5, lblD7, lblD9 and lblD11 are declared here but do not feed txtFc through that handler.
    ''' </summary>
    Friend WithEvents lblD9 As System.Windows.Forms.Label
    Friend WithEvents lblD7 As System.Windows.Forms.Label
    Friend WithEvents lblD6 As System.Windows.Forms.Label
    Friend WithEvents lblD4 As System.Windows.Forms.Label
    Friend WithEvents lblD2 As System.Windows.Forms.Label
    Friend WithEvents lblD5 As System.Windows.Forms.Label
    Friend WithEvents lblD3 As System.Windows.Forms.Label
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered fields keep the designer's default names. Renaming one means renaming every
    ''' reference to it, because Handles clauses and other code bind by field name.
    ''' </summary>
    Friend WithEvents Label117 As System.Windows.Forms.Label
    ''' <summary>
    ''' The LabelNNN fields appear in none of the Handles clauses below, unlike the lblA, lblB, lblC
    ''' and lblD groups whose text becomes a factor value.
    ''' </summary>
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lblC12 As System.Windows.Forms.Label
    Friend WithEvents lblC9 As System.Windows.Forms.Label
    Friend WithEvents lblC6 As System.Windows.Forms.Label
    Friend WithEvents lblC3 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents lblC11 As System.Windows.Forms.Label
    Friend WithEvents lblC8 As System.Windows.Forms.Label
    Friend WithEvents lblC5 As System.Windows.Forms.Label
    Friend WithEvents lblC2 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents lblC10 As System.Windows.Forms.Label
    Friend WithEvents lblC7 As System.Windows.Forms.Label
    Friend WithEvents lblC4 As System.Windows.Forms.Label
    Friend WithEvents lblC1 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents lblB12 As System.Windows.Forms.Label
    Friend WithEvents lblB9 As System.Windows.Forms.Label
    Friend WithEvents lblB6 As System.Windows.Forms.Label
    Friend WithEvents lblB3 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lblB11 As System.Windows.Forms.Label
    Friend WithEvents lblB8 As System.Windows.Forms.Label
    Friend WithEvents lblB5 As System.Windows.Forms.Label
    Friend WithEvents lblB2 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lblB10 As System.Windows.Forms.Label
    Friend WithEvents lblB7 As System.Windows.Forms.Label
    Friend WithEvents lblB4 As System.Windows.Forms.Label
    Friend WithEvents lblB1 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents lblA15 As System.Windows.Forms.Label
    Friend WithEvents lblA12 As System.Windows.Forms.Label
    Friend WithEvents lblA9 As System.Windows.Forms.Label
    Friend WithEvents lblA6 As System.Windows.Forms.Label
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lblA14 As System.Windows.Forms.Label
    Friend WithEvents lblA11 As System.Windows.Forms.Label
    Friend WithEvents lblA8 As System.Windows.Forms.Label
    Friend WithEvents lblA5 As System.Windows.Forms.Label
    Friend WithEvents lblA2 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Holds non-control components that the designer registers. It can stay Nothing, which is why
    ''' Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls the handlers touch are assigned inside InitializeComponent, so any setup that
    ''' reads them has to come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Managed components are released only on an explicit Dispose (disposing True). The base call
    ''' runs in both cases so the form's own handle and child controls are still cleaned up.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Çizelge 3a-3d: the clicked value goes to its factor box.
    Private Sub lblA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA1.Click, lblA2.Click, lblA3.Click, lblA4.Click, lblA5.Click, lblA6.Click, lblA7.Click, lblA8.Click, lblA9.Click, lblA10.Click, lblA11.Click, lblA12.Click, lblA13.Click, lblA14.Click, lblA15.Click
        ' sender is typed Object, so .Text is resolved by late binding at run time. This works
        ' because the Handles clause attaches only Labels. Each group has its own target: A fills
        ' Fh, B fills Fg, C fills Ff and D fills Fc.
        txtFh.Text = sender.Text
    End Sub

    ''' <summary>
    ''' Same pattern as lblA_Click, with the B labels writing to txtFg.
    ''' </summary>
    Private Sub lblB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblB1.Click, lblB2.Click, lblB3.Click, lblB4.Click, lblB5.Click, lblB6.Click, lblB7.Click, lblB8.Click, lblB9.Click, lblB10.Click, lblB11.Click, lblB12.Click
        txtFg.Text = sender.Text
    End Sub

    ''' <summary>
    ''' Same pattern, with the C labels writing to txtFf.
    ''' </summary>
    Private Sub lblC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblC1.Click, lblC2.Click, lblC3.Click, lblC4.Click, lblC5.Click, lblC6.Click, lblC7.Click, lblC8.Click, lblC9.Click, lblC10.Click, lblC11.Click, lblC12.Click
        txtFf.Text = sender.Text
    End Sub

    ''' <summary>
    ''' Same pattern, with the listed even-numbered D labels writing to txtFc.
    ''' </summary>
    Private Sub lblD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblD2.Click, lblD4.Click, lblD6.Click, lblD8.Click, lblD10.Click, lblD12.Click, lblD14.Click, lblD16.Click, lblD18.Click, lblD20.Click
        txtFc.Text = sender.Text
    End Sub

    ' r = Fh x Fg x Ff x Fc
    Private Sub btn_Hesapla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hesapla.Click
        ' Or does not short-circuit, so all four IsNumeric checks run. This guard lets the CDbl
        ' calls below run without a conversion error from an empty or non-numeric box. IsNumeric
        ' and CDbl both follow the current culture's number format.
        If Not IsNumeric(txtFh.Text) Or Not IsNumeric(txtFg.Text) Or Not IsNumeric(txtFf.Text) Or Not IsNumeric(txtFc.Text) Then
            MessageBox.Show("Lütfen Fh, Fg, Ff ve Fc değerlerini çizelgelerden seçiniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The four factors are multiplied and the Double result is implicitly converted to text.
        ' For example, Fh 0.9, Fg 0.8, Ff 1 and Fc 0.7 give 0.9 × 0.8 = 0.72, then 0.72 × 1 =
        ' 0.72, then 0.72 × 0.7 = 0.504.
        txtRJAY.Text = CDbl(txtFh.Text) * CDbl(txtFg.Text) * CDbl(txtFf.Text) * CDbl(txtFc.Text)
    End Sub

    ' Without a computed r the page keeps what it had, as after İptal.
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' A non-empty txtRJAY gives OK, whatever its text is; an empty one gives Cancel. IIf
        ' evaluates both branches and returns Object, which is converted back to DialogResult.
        ' Setting a value other than None closes a form shown with ShowDialog, and the caller
        ' reads the result from that call.
        Me.DialogResult = IIf(txtRJAY.Text = "", DialogResult.Cancel, DialogResult.OK)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes a dialog shown with ShowDialog and returns Cancel to the caller,
        ' regardless of what the factor boxes or txtRJAY contain.
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
