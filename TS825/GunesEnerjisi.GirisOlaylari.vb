' Enforces input rules for the GunesEnerjisi form's per-direction fields, each direction being
' handled the same way with only control names changing. A check box per direction switches
' between three preset radio options and a free-typed value. KeyPress handlers admit only digits,
' backspace, Enter and a single comma as keystrokes. Leave handlers turn blank or non-numeric text
' into "0" and, on exactly "0", disable that direction's two group boxes. PanelleriKapat disables
' all eighteen of those group boxes at once. The handlers share only the form's controls and need
' no call order, since WinForms raises them as the user types, toggles and moves focus.
Imports System.Drawing.Printing

Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the north-west value between preset and manual mode. When checked, all three radio
    ''' options are cleared and locked and the text box becomes editable, so the typed value is the
    ''' only source. When unchecked, the box is reset to 0.85, made read-only again, and the G085
    ''' option is selected with all three options re-enabled, so the default state always pairs the
    ''' 0.85 text with the G085 radio.
    ''' </summary>
    Private Sub chkBoxGKuzeyBati_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxGKuzeyBati.CheckedChanged
        ' Checked = True is compared explicitly, but any non-checked state, including after a
        ' programmatic uncheck, falls to the Else branch.
        If chkBoxGKuzeyBati.Checked = True Then
            rdbKuzeyBatiG085.Checked = False
            rdbKuzeyBatiG085.Enabled = False
            rdbKuzeyBatiG075.Checked = False
            rdbKuzeyBatiG075.Enabled = False
            rdbKuzeyBatiG050.Checked = False
            rdbKuzeyBatiG050.Enabled = False
            ' Unlocks the box only after the radios are cleared, so no preset radio stays selected
            ' while a custom value is being typed.
            txtGKuzeyBati.ReadOnly = False
        Else
            ' Assigning the Double 0.85 to Text converts it with the current culture, so the box
            ' shows "0,85" where comma is the decimal separator, which matches the comma-only rule
            ' of the KeyPress handlers.
            txtGKuzeyBati.Text = 0.85
            txtGKuzeyBati.ReadOnly = True
            ' Re-selecting G085 here keeps the radio choice consistent with the 0.85 just written
            ' to the text box.
            rdbKuzeyBatiG085.Checked = True
            rdbKuzeyBatiG085.Enabled = True
            rdbKuzeyBatiG075.Checked = False
            rdbKuzeyBatiG075.Enabled = True
            rdbKuzeyBatiG050.Checked = False
            rdbKuzeyBatiG050.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same preset/manual switch as the north-west handler, applied to the south-west text box and
    ''' its three radio options.
    ''' </summary>
    Private Sub chkBoxGGuneyBati_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxGGuneyBati.CheckedChanged
        If chkBoxGGuneyBati.Checked = True Then
            rdbGuneyBatiG085.Checked = False
            rdbGuneyBatiG085.Enabled = False
            rdbGuneyBatiG075.Checked = False
            rdbGuneyBatiG075.Enabled = False
            rdbGuneyBatiG050.Checked = False
            rdbGuneyBatiG050.Enabled = False
            txtGGuneyBati.ReadOnly = False
        Else
            ' Restores the default 0.85 (culture-formatted) before locking the box again.
            txtGGuneyBati.Text = 0.85
            txtGGuneyBati.ReadOnly = True
            rdbGuneyBatiG085.Checked = True
            rdbGuneyBatiG085.Enabled = True
            rdbGuneyBatiG075.Checked = False
            rdbGuneyBatiG075.Enabled = True
            rdbGuneyBatiG050.Checked = False
            rdbGuneyBatiG050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same preset/manual switch for the south-east controls. Unchecking always returns them to
    ''' 0.85 with G085 selected, discarding whatever was typed.
    ''' </summary>
    Private Sub chkBoxGGuneyDogu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxGGuneyDogu.CheckedChanged
        If chkBoxGGuneyDogu.Checked = True Then
            rdbGuneyDoguG085.Checked = False
            rdbGuneyDoguG085.Enabled = False
            rdbGuneyDoguG075.Checked = False
            rdbGuneyDoguG075.Enabled = False
            rdbGuneyDoguG050.Checked = False
            rdbGuneyDoguG050.Enabled = False
            txtGGuneyDogu.ReadOnly = False
        Else
            txtGGuneyDogu.Text = 0.85
            txtGGuneyDogu.ReadOnly = True
            rdbGuneyDoguG085.Checked = True
            rdbGuneyDoguG085.Enabled = True
            rdbGuneyDoguG075.Checked = False
            rdbGuneyDoguG075.Enabled = True
            rdbGuneyDoguG050.Checked = False
            rdbGuneyDoguG050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same preset/manual switch for the horizontal controls. It is the last of the four check-box
    ''' handlers in this group.
    ''' </summary>
    Private Sub chkBoxGYatay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxGYatay.CheckedChanged
        If chkBoxGYatay.Checked = True Then
            rdbYatayG085.Checked = False
            rdbYatayG085.Enabled = False
            rdbYatayG075.Checked = False
            rdbYatayG075.Enabled = False
            rdbYatayG050.Checked = False
            rdbYatayG050.Enabled = False
            txtGYatay.ReadOnly = False
        Else
            ' Resetting the text here means a value typed while the box was checked is lost on
            ' uncheck.
            txtGYatay.Text = 0.85
            txtGYatay.ReadOnly = True
            rdbYatayG085.Checked = True
            rdbYatayG085.Enabled = True
            rdbYatayG075.Checked = False
            rdbYatayG075.Enabled = True
            rdbYatayG050.Checked = False
            rdbYatayG050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Filters keystrokes for the east field. Asc gives the character code, 48 to 57 being '0' to
    ''' '9'. Keys.Back (8) and Keys.Enter (13) share their numeric values with the backspace and
    ''' carriage-return characters, so they can be matched in the same Select. Handled starts False,
    ''' so any case that sets nothing lets the key through. Example: with text "3,5", typing "7"
    ''' hits the first case and is accepted, giving "3,57", while typing "," finds InStr = 2 and is
    ''' rejected.
    ''' </summary>
    Private Sub txtDoguAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoguAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            ' Digits and backspace fall through an empty case, leaving Handled False so the key is
            ' accepted.
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                ' The integer 0 converts to False, so Enter is passed on to the text box.
                e.Handled = 0
                Exit Sub
            Case 44
                ' InStr returns 0 when no comma is present yet, so only the first comma is
                ' allowed. This keeps at most one decimal separator among typed characters.
                If InStr(txtDoguAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    ' The integer 1 converts to True, which suppresses the second comma.
                    e.Handled = 1
                End If
            Case Else
                ' Every other character, including letters, minus and period, is suppressed.
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same digit/backspace/Enter/single-comma filter as the east field, checking the west text
    ''' box's own text for an existing comma.
    ''' </summary>
    Private Sub txtBatiAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatiAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtBatiAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the south field. The comma test reads txtGuneyAp, so each box
    ''' allows its own single comma.
    ''' </summary>
    Private Sub txtGuneyAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGuneyAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGuneyAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the north field.
    ''' </summary>
    Private Sub txtKuzeyAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKuzeyAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtKuzeyAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the north-east field.
    ''' </summary>
    Private Sub txtKuzeyDoguAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKuzeyDoguAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtKuzeyDoguAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the north-west field.
    ''' </summary>
    Private Sub txtKuzeyBatiAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKuzeyBatiAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtKuzeyBatiAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the south-east field.
    ''' </summary>
    Private Sub txtGuneyDoguAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGuneyDoguAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGuneyDoguAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the south-west field.
    ''' </summary>
    Private Sub txtGuneyBatiAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGuneyBatiAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGuneyBatiAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same keystroke filter for the horizontal field, the last of the first set of nine direction
    ''' boxes.
    ''' </summary>
    Private Sub txtYatayAp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYatayAp.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtYatayAp.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Starts the second set of nine direction boxes (the R fields), using the identical filter.
    ''' Here the east R box is checked for an existing comma.
    ''' </summary>
    Private Sub txtRDogu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRDogu.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRDogu.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the west R field.
    ''' </summary>
    Private Sub txtRBati_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRBati.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRBati.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the south R field.
    ''' </summary>
    Private Sub txtRGuney_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRGuney.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRGuney.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the north R field. The handler name uses a lowercase "kuzey", but the
    ''' Handles clause binds it to txtRKuzey.
    ''' </summary>
    Private Sub txtRkuzey_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRKuzey.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRKuzey.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the north-east R field.
    ''' </summary>
    Private Sub txtRKuzeyDogu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRKuzeyDogu.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRKuzeyDogu.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the north-west R field.
    ''' </summary>
    Private Sub txtRKuzeyBati_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRKuzeyBati.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRKuzeyBati.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the south-east R field.
    ''' </summary>
    Private Sub txtRGuneyDogu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRGuneyDogu.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRGuneyDogu.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the south-west R field.
    ''' </summary>
    Private Sub txtRGuneyBati_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRGuneyBati.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRGuneyBati.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Same filter for the horizontal R field.
    ''' </summary>
    Private Sub txtRYatay_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRYatay.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtRYatay.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub

    ''' <summary>
    ''' Starts the third set of nine direction boxes (the G fields), using the identical filter.
    ''' These are the boxes the check-box handlers above make editable or read-only.
    ''' </summary>
    Private Sub txtGDogu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGDogu.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGDogu.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the west G field.
    ''' </summary>
    Private Sub txtGBati_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGBati.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGBati.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the south G field.
    ''' </summary>
    Private Sub txtGGuney_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGGuney.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGGuney.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the north G field.
    ''' </summary>
    Private Sub txtGKuzey_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGKuzey.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGKuzey.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the north-east G field.
    ''' </summary>
    Private Sub txtGKuzeyDogu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGKuzeyDogu.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGKuzeyDogu.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the north-west G field. Typing reaches it only while chkBoxGKuzeyBati is
    ''' checked, because otherwise the box is read-only.
    ''' </summary>
    Private Sub txtGKuzeyBati_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGKuzeyBati.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGKuzeyBati.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the south-east G field, which is editable only while its check box is
    ''' checked.
    ''' </summary>
    Private Sub txtGGuneyDogu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGGuneyDogu.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGGuneyDogu.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the south-west G field, which is editable only while its check box is
    ''' checked.
    ''' </summary>
    Private Sub txtGGuneyBati_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGGuneyBati.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGGuneyBati.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Same filter for the horizontal G field, the last of the KeyPress handlers.
    ''' </summary>
    Private Sub txtGYatay_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGYatay.KeyPress
        Dim karakter As Integer = Asc(e.KeyChar)

        Select Case karakter
            Case 48 To 57, Keys.Back

            Case Is = Keys.Enter
                e.Handled = 0
                Exit Sub
            Case 44
                If InStr(txtGYatay.Text, ",") = 0 Then
                    e.Handled = 0
                Else
                    e.Handled = 1
                End If
            Case Else
                e.Handled = 1
        End Select
    End Sub
    ''' <summary>
    ''' Disables both group boxes for each of the nine directions, eighteen in all. A disabled
    ''' GroupBox also disables the controls inside it, so every per-direction input in those groups
    ''' is locked by this one call.
    ''' </summary>
    Public Sub PanelleriKapat()
        grpGuney1.Enabled = False
        grpKuzey1.Enabled = False
        grpBati1.Enabled = False
        grpDogu1.Enabled = False
        grpGuneyBati1.Enabled = False
        grpGuneyDogu1.Enabled = False
        grpKuzeyBati1.Enabled = False
        grpKuzeyDogu1.Enabled = False
        grpYatay1.Enabled = False

        grpGuney2.Enabled = False
        grpKuzey2.Enabled = False
        grpBati2.Enabled = False
        grpDogu2.Enabled = False
        grpGuneyBati2.Enabled = False
        grpGuneyDogu2.Enabled = False
        grpKuzeyBati2.Enabled = False
        grpKuzeyDogu2.Enabled = False
        grpYatay2.Enabled = False
    End Sub
    ''' <summary>
    ''' Normalises the east value when focus leaves the box, then disables the east groups if the
    ''' value is zero. Example: "abc" fails IsNumeric (judged by the current culture), becomes "0",
    ''' and both groups are disabled, while "12,5" is kept and the groups are left as they were.
    ''' </summary>
    Private Sub txtDoguAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDoguAp.Leave
        ' Or evaluates both sides, and IsNumeric already returns False for empty text, so blank
        ' and non-numeric input both end as "0".
        If txtDoguAp.Text = "" Or IsNumeric(txtDoguAp.Text) = False Then txtDoguAp.Text = "0"
        ' In a single-line If, every colon-separated statement belongs to the Then part, so both
        ' groups are disabled only for the exact text "0". Other zero forms such as "00" or "0,0"
        ' leave them unchanged, and nothing here turns the groups back on.
        If txtDoguAp.Text = "0" Then grpDogu1.Enabled = False : grpDogu2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same normalise-then-disable rule for the west value and grpBati1/grpBati2.
    ''' </summary>
    Private Sub txtBatiAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatiAp.Leave
        If txtBatiAp.Text = "" Or IsNumeric(txtBatiAp.Text) = False Then txtBatiAp.Text = "0"
        If txtBatiAp.Text = "0" Then grpBati1.Enabled = False : grpBati2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same rule for the north value and its two groups.
    ''' </summary>
    Private Sub txtKuzeyAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKuzeyAp.Leave
        If txtKuzeyAp.Text = "" Or IsNumeric(txtKuzeyAp.Text) = False Then txtKuzeyAp.Text = "0"
        If txtKuzeyAp.Text = "0" Then grpKuzey1.Enabled = False : grpKuzey2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same rule for the south value. It is placed after the north handler, but order does not
    ''' matter because each handler touches only its own controls.
    ''' </summary>
    Private Sub txtGuneyAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGuneyAp.Leave
        If txtGuneyAp.Text = "" Or IsNumeric(txtGuneyAp.Text) = False Then txtGuneyAp.Text = "0"
        If txtGuneyAp.Text = "0" Then grpGuney1.Enabled = False : grpGuney2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same rule for the north-east value and its two groups.
    ''' </summary>
    Private Sub txtKuzeyDoguAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKuzeyDoguAp.Leave
        If txtKuzeyDoguAp.Text = "" Or IsNumeric(txtKuzeyDoguAp.Text) = False Then txtKuzeyDoguAp.Text = "0"
        If txtKuzeyDoguAp.Text = "0" Then grpKuzeyDogu1.Enabled = False : grpKuzeyDogu2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same rule for the north-west value and its two groups.
    ''' </summary>
    Private Sub txtKuzeyBatiAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKuzeyBatiAp.Leave
        If txtKuzeyBatiAp.Text = "" Or IsNumeric(txtKuzeyBatiAp.Text) = False Then txtKuzeyBatiAp.Text = "0"
        If txtKuzeyBatiAp.Text = "0" Then grpKuzeyBati1.Enabled = False : grpKuzeyBati2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same rule for the south-east value and its two groups.
    ''' </summary>
    Private Sub txtGuneyDoguAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGuneyDoguAp.Leave
        If txtGuneyDoguAp.Text = "" Or IsNumeric(txtGuneyDoguAp.Text) = False Then txtGuneyDoguAp.Text = "0"
        If txtGuneyDoguAp.Text = "0" Then grpGuneyDogu1.Enabled = False : grpGuneyDogu2.Enabled = False
    End Sub
    ''' <summary>
    ''' Same rule for the south-west value and its two groups.
    ''' </summary>
    Private Sub txtGuneyBatiAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGuneyBatiAp.Leave
        If txtGuneyBatiAp.Text = "" Or IsNumeric(txtGuneyBatiAp.Text) = False Then txtGuneyBatiAp.Text = "0"
        If txtGuneyBatiAp.Text = "0" Then grpGuneyBati1.Enabled = False : grpGuneyBati2.Enabled = False
    End Sub

    ''' <summary>
    ''' Same rule for the horizontal value. A zero entry disables grpYatay1 and grpYatay2, matching
    ''' the pair that PanelleriKapat also turns off.
    ''' </summary>
    Private Sub txtYatayAp_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYatayAp.Leave
        If txtYatayAp.Text = "" Or IsNumeric(txtYatayAp.Text) = False Then txtYatayAp.Text = "0"
        If txtYatayAp.Text = "0" Then grpYatay1.Enabled = False : grpYatay2.Enabled = False
    End Sub

End Class
