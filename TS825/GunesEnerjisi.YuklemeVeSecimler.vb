' Drives the input side of a form where each of nine direction groups (Dogu, Bati, Guney, Kuzey,
' KuzeyDogu, KuzeyBati, GuneyDogu, GuneyBati, Yatay) has radio buttons that write a fixed R value
' (0.8, 0.6, 0.5) or g value (0.85, 0.75, 0.5) into that group's txtR or txtG box. Typing into a
' group's area box (the names ending in Ap) enables that group's two group boxes and rebuilds
' txtToplam as the sum of all nine area boxes through PencereAlanTopla. The chkBoxG check boxes
' switch a group's g box between free manual entry, with its radios cleared and disabled, and the
' locked 0.85 preset. On load the tooltips are attached first, and then ToplamPencereAlanlari and
' GirilmisAlanDegerleri are called. Each time visibility changes, the form is positioned through
' IK_TNM.TanimFonksiyonlari.SetFormPosition and those two calls run again. The controls themselves
' are the shared state: every handler reads or writes the text boxes directly, and no fields are
' declared here.
Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns on double buffering with user painting, so the form paints through a back buffer and
    ''' skips the separate background erase. UpdateStyles must follow SetStyle so the new style bits
    ''' are applied to the window that already exists.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        Me.SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' Runs once, before the form is first shown. Tooltips come first because they need nothing
    ''' else. ToplamPencereAlanlari and GirilmisAlanDegerleri then run in the same order that
    ''' VisibleChanged uses.
    ''' </summary>
    Private Sub GunesEnerjisi_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load
        GizliBilgiler()
        ToplamPencereAlanlari()
        GirilmisAlanDegerleri()
    End Sub

    ''' <summary>
    ''' VisibleChanged fires both when the form is shown and when it is hidden, so the positioning
    ''' and the two refresh calls also run while the form is hiding.
    ''' </summary>
    Private Sub GunesEnerjisi_VisibleChanged(sender As Object, _
        e As EventArgs) Handles Me.VisibleChanged
        Call IK_TNM.TanimFonksiyonlari.SetFormPosition(Me)
        ' Any exception from the two refresh calls is caught and discarded with no message, so the
        ' form stays open with whatever state they left. The positioning call sits outside the
        ' Try, so an exception from it is not caught here.
        Try
            ToplamPencereAlanlari()
            GirilmisAlanDegerleri()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GizliBilgiler()
        ' Tooltips are attached only to the R and g radios of the Dogu, Bati, Guney and Kuzey
        ' groups. Each text ends with the same number that the button's CheckedChanged handler
        ' writes, e.g. the 050 tooltips end in 0,50 and those handlers write 0.5. A changed
        ' coefficient must be edited in both places.
        toolTip.SetToolTip(rdbDoguRAy080, "Ayrık (müstakil) ve az katlı (3 kata kadar)" & vbNewLine & _
                                      "binaların bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                      "Ri,ay = 0,80")
        toolTip.SetToolTip(rdbBatiRAy080, "Ayrık (müstakil) ve az katlı (3 kata kadar)" & vbNewLine & _
                                      "binaların bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                      "Ri,ay = 0,80")
        toolTip.SetToolTip(rdbGuneyRAy080, "Ayrık (müstakil) ve az katlı (3 kata kadar)" & vbNewLine & _
                                      "binaların bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                      "Ri,ay = 0,80")
        toolTip.SetToolTip(rdbKuzeyRAy080, "Ayrık (müstakil) ve az katlı (3 kata kadar)" & vbNewLine & _
                                      "binaların bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                      "Ri,ay = 0,80")

        toolTip.SetToolTip(rdbDoguRAy060, "Ağaçlardan kaynaklanan gölgelenmeye maruz" & vbNewLine & _
                                      "Ri,ay = 0,60")
        toolTip.SetToolTip(rdbBatiRAy060, "Ağaçlardan kaynaklanan gölgelenmeye maruz" & vbNewLine & _
                                      "Ri,ay = 0,60")
        toolTip.SetToolTip(rdbGuneyRAy060, "Ağaçlardan kaynaklanan gölgelenmeye maruz" & vbNewLine & _
                                      "Ri,ay = 0,60")
        toolTip.SetToolTip(rdbKuzeyRAy060, "Ağaçlardan kaynaklanan gölgelenmeye maruz" & vbNewLine & _
                                      "Ri,ay = 0,60")

        toolTip.SetToolTip(rdbDoguRAy050, "Bitişik nizam ve/veya çok katlı binaların" & vbNewLine & _
                                       "bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                       "Ri,ay = 0,50")
        toolTip.SetToolTip(rdbBatiRAy050, "Bitişik nizam ve/veya çok katlı binaların" & vbNewLine & _
                                       "bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                       "Ri,ay = 0,50")
        toolTip.SetToolTip(rdbGuneyRAy050, "Bitişik nizam ve/veya çok katlı binaların" & vbNewLine & _
                                      "bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                      "Ri,ay = 0,50")
        toolTip.SetToolTip(rdbKuzeyRAy050, "Bitişik nizam ve/veya çok katlı binaların" & vbNewLine & _
                                       "bulunduğu yerleşim bölgeleri için" & vbNewLine & _
                                       "Ri,ay = 0,50")


        ' The g tooltip texts use a comma decimal because they are display text only. Nothing
        ' parses them.
        toolTip.SetToolTip(rdbDoguG085, "Tek cam için" & vbNewLine & _
                                   "g_|_ = 0,85")
        toolTip.SetToolTip(rdbBatiG085, "Tek cam için" & vbNewLine & _
                                   "g_|_= 0,85")
        toolTip.SetToolTip(rdbGuneyG085, "Tek cam için" & vbNewLine & _
                                   "g_|_ = 0,85")
        toolTip.SetToolTip(rdbKuzeyG085, "Tek cam için" & vbNewLine & _
                                   "g_|_= 0,85")

        toolTip.SetToolTip(rdbDoguG075, "Çok katlı cam(berrak) için" & vbNewLine & _
                                        "g_|_ = 0,75")
        toolTip.SetToolTip(rdbBatiG075, "Çok katlı cam(berrak) için" & vbNewLine & _
                                        "g_|_ = 0,75")
        toolTip.SetToolTip(rdbGuneyG075, "Çok katlı cam(berrak) için" & vbNewLine & _
                                        "g_|_ = 0,75")
        toolTip.SetToolTip(rdbKuzeyG075, "Çok katlı cam(berrak) için" & vbNewLine & _
                                        "g_|_ = 0,75")

        toolTip.SetToolTip(rdbDoguG050, "Isıl geçirgenlik değeri = < 2,0 W/m K olan" & vbNewLine & _
                                         "ısı yalıtım üniteleri için" & vbNewLine & _
                                         "g_|_ = 0,50")
        toolTip.SetToolTip(rdbBatiG050, "Isıl geçirgenlik değeri = < 2,0 W/m K olan" & vbNewLine & _
                                         "ısı yalıtım üniteleri için" & vbNewLine & _
                                         "g_|_ = 0,50")
        toolTip.SetToolTip(rdbGuneyG050, "Isıl geçirgenlik değeri = < 2,0 W/m K olan" & vbNewLine & _
                                        "ısı yalıtım üniteleri için" & vbNewLine & _
                                        "g_|_ = 0,50")
        toolTip.SetToolTip(rdbKuzeyG050, "Isıl geçirgenlik değeri = < 2,0 W/m K olan" & vbNewLine & _
                                         "ısı yalıtım üniteleri için" & vbNewLine & _
                                         "g_|_ = 0,50")
    End Sub

    ''' <summary>
    ''' Adds nine area strings. Commas become periods first because Val reads only a period as a
    ''' decimal point. Val parses from the left until the first character it can't use, and returns
    ''' 0 for empty or non-numeric text. Example: "12,5", "7" and seven empty boxes give 12.5 + 7 +
    ''' 0 = 19.5. A grouped "1.234,5" becomes "1.234.5", and Val stops at the second period, giving
    ''' 1.234.
    ''' </summary>
    Private Function PencereAlanTopla(ByVal A1 As String, ByVal A2 As String, ByVal A3 As String, ByVal A4 As String, ByVal A5 As String, ByVal A6 As String, _
                                      ByVal A7 As String, ByVal A8 As String, ByVal A9 As String) As Object
        ' The Double sum is stored in a String, so it becomes text at this assignment. The Object
        ' return then carries that text into txtToplam.
        Dim TotAlan As String

        ' Each box is parsed on its own, so a bad entry in one box adds 0 (or only its leading
        ' digits) and does not stop the other terms.
        TotAlan = Val(Replace(A1, ",", ".")) + Val(Replace(A2, ",", ".")) + Val(Replace(A3, ",", ".")) + Val(Replace(A4, ",", ".")) + _
                  Val(Replace(A5, ",", ".")) + Val(Replace(A6, ",", ".")) + Val(Replace(A7, ",", ".")) + Val(Replace(A8, ",", ".")) + Val(Replace(A9, ",", "."))

        Return TotAlan
    End Function

    ''' <summary>
    ''' Returns val with every comma replaced by a period, e.g. "0,85" gives "0.85" and "1,2,3"
    ''' gives "1.2.3". When val has no comma it is returned unchanged. The IndexOf test only skips
    ''' the Replace call. val must not be Nothing, because IndexOf is called on it.
    ''' </summary>
    Public Function ConvertNumber(ByVal val As String) As String
        If Not (val.IndexOf(",")).Equals(-1) Then
            ConvertNumber = Replace(val, ",", ".")
        Else
            ConvertNumber = val
        End If
    End Function

#Region "Pencere RAy Değeri Tıklandığında"
    ''' <summary>
    ''' Checked is not tested, so 0.8 is written whenever this button's Checked flips, whether it is
    ''' turned on or off. When the selection moves inside a group, each changed button runs its own
    ''' handler, and txtRDogu keeps the value from whichever handler ran last. The Double literal is
    ''' converted to text implicitly, using the current culture's decimal separator.
    ''' </summary>
    Private Sub rdbDoguRAy080_CheckedChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles rdbDoguRAy080.CheckedChanged
        txtRDogu.Text = 0.8
    End Sub

    ''' <summary>
    ''' Same rule as the 080 handler: 0.6 goes into txtRDogu on any Checked change of this button.
    ''' </summary>
    Private Sub rdbDoguRAy060_CheckedChanged(ByVal sender As System.Object, _
                     ByVal e As System.EventArgs) Handles rdbDoguRAy060.CheckedChanged
        txtRDogu.Text = 0.6
    End Sub


    Private Sub rdbDoguRAy050_CheckedChanged(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles rdbDoguRAy050.CheckedChanged
        txtRDogu.Text = 0.5
    End Sub

    ''' <summary>
    ''' The Bati group repeats the Dogu pattern. txtRBati is written by these three handlers
    ''' whenever any of them changes state.
    ''' </summary>
    Private Sub rdbBatiRAy080_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbBatiRAy080.CheckedChanged
        txtRBati.Text = 0.8
    End Sub


    Private Sub rdbBatiRAy060_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbBatiRAy060.CheckedChanged
        txtRBati.Text = 0.6
    End Sub


    Private Sub rdbBatiRAy050_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbBatiRAy050.CheckedChanged
        txtRBati.Text = 0.5
    End Sub

    ''' <summary>
    ''' Guney handlers write 0.8, 0.6 or 0.5 into txtRGuney on each Checked change, with no test of
    ''' Checked.
    ''' </summary>
    Private Sub rdbGuneyRAy080_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbGuneyRAy080.CheckedChanged
        txtRGuney.Text = 0.8
    End Sub


    Private Sub rdbGuneyRAy060_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyRAy060.CheckedChanged
        txtRGuney.Text = 0.6
    End Sub


    Private Sub rdbGuneyRAy050_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyRAy050.CheckedChanged
        txtRGuney.Text = 0.5
    End Sub


    ''' <summary>
    ''' Kuzey handlers follow the same write-on-any-change rule for txtRKuzey.
    ''' </summary>
    Private Sub rdbKuzeyRAy080_CheckedChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbKuzeyRAy080.CheckedChanged
        txtRKuzey.Text = 0.8
    End Sub


    Private Sub rdbKuzeyRAy060_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyRAy060.CheckedChanged
        txtRKuzey.Text = 0.6
    End Sub


    Private Sub rdbKuzeyRAy050_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyRAy050.CheckedChanged
        txtRKuzey.Text = 0.5
    End Sub

    ''' <summary>
    ''' From here on, the groups (KuzeyBati, KuzeyDogu, GuneyBati, GuneyDogu, Yatay) get no tooltips
    ''' from GizliBilgiler. Their handlers still write the same three R values. The order in which
    ''' the handlers are declared has no effect on which one runs.
    ''' </summary>
    Private Sub rdbKuzeyBatiRAy060_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbKuzeyBatiRAy060.CheckedChanged
        txtRKuzeyBati.Text = 0.6
    End Sub


    Private Sub rdbKuzeyBatiRAy080_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyBatiRAy080.CheckedChanged
        txtRKuzeyBati.Text = 0.8
    End Sub


    Private Sub rdbKuzeyBatiRAy050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyBatiRAy050.CheckedChanged
        txtRKuzeyBati.Text = 0.5
    End Sub


    ''' <summary>
    ''' txtRKuzeyDogu is set by these three handlers. The 060, 080, 050 declaration order doesn't
    ''' change the value left after a switch.
    ''' </summary>
    Private Sub rdbKuzeyDoguRAy060_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbKuzeyDoguRAy060.CheckedChanged
        txtRKuzeyDogu.Text = 0.6
    End Sub


    Private Sub rdbKuzeyDoguRAy080_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyDoguRAy080.CheckedChanged
        txtRKuzeyDogu.Text = 0.8
    End Sub


    Private Sub rdbKuzeyDoguRAy050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyDoguRAy050.CheckedChanged
        txtRKuzeyDogu.Text = 0.5
    End Sub


    ''' <summary>
    ''' GuneyBati R handlers write into txtRGuneyBati with the same 0.6, 0.8, 0.5 mapping.
    ''' </summary>
    Private Sub rdbGuneyBatiRAy060_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbGuneyBatiRAy060.CheckedChanged
        txtRGuneyBati.Text = 0.6
    End Sub


    Private Sub rdbGuneyBatiRAy080_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyBatiRAy080.CheckedChanged
        txtRGuneyBati.Text = 0.8
    End Sub


    Private Sub rdbGuneyBatiRAy050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyBatiRAy050.CheckedChanged
        txtRGuneyBati.Text = 0.5
    End Sub


    ''' <summary>
    ''' GuneyDogu R handlers write into txtRGuneyDogu with the same mapping.
    ''' </summary>
    Private Sub rdbGuneyDoguRAy060_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbGuneyDoguRAy060.CheckedChanged
        txtRGuneyDogu.Text = 0.6
    End Sub


    Private Sub rdbGuneyDoguRAy080_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyDoguRAy080.CheckedChanged
        txtRGuneyDogu.Text = 0.8
    End Sub


    Private Sub rdbGuneyDoguRAy050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyDoguRAy050.CheckedChanged
        txtRGuneyDogu.Text = 0.5
    End Sub

    ''' <summary>
    ''' Yatay is the ninth group. It has its own txtRYatay box and the same three R values.
    ''' </summary>
    Private Sub rdbYatayRAy060_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbYatayRAy060.CheckedChanged
        txtRYatay.Text = 0.6
    End Sub


    Private Sub rdbYatayRAy080_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbYatayRAy080.CheckedChanged
        txtRYatay.Text = 0.8
    End Sub


    Private Sub rdbYatayRAy050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbYatayRAy050.CheckedChanged
        txtRYatay.Text = 0.5
    End Sub
#End Region

#Region "G_| Tıklandığında"

    ''' <summary>
    ''' g handlers mirror the R handlers: each writes its constant into the group's txtG box on any
    ''' Checked change. That includes the moment a chkBoxG handler clears the button, which leaves
    ''' that preset value in the box.
    ''' </summary>
    Private Sub rdbDoguG085_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbDoguG085.CheckedChanged
        txtGDogu.Text = 0.85
    End Sub


    Private Sub rdbDoguG075_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbDoguG075.CheckedChanged
        txtGDogu.Text = 0.75
    End Sub

    Private Sub rdbDoguG050_CheckedChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles rdbDoguG050.CheckedChanged
        txtGDogu.Text = 0.5
    End Sub

    ''' <summary>
    ''' Bati g handlers write 0.85, 0.75 or 0.5 into txtGBati. chkBoxGBati can also reset txtGBati
    ''' to 0.85 and make it editable.
    ''' </summary>
    Private Sub rdbBatiG085_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbBatiG085.CheckedChanged
        txtGBati.Text = 0.85
    End Sub


    Private Sub rdbBatiG075_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbBatiG075.CheckedChanged
        txtGBati.Text = 0.75
    End Sub


    Private Sub rdbBatiG050_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbBatiG050.CheckedChanged
        txtGBati.Text = 0.5
    End Sub

    ''' <summary>
    ''' Guney g handlers write into txtGGuney. chkBoxGGuney is the other writer of that box.
    ''' </summary>
    Private Sub rdbGuneyG085_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles rdbGuneyG085.CheckedChanged
        txtGGuney.Text = 0.85
    End Sub


    Private Sub rdbGuneyG075_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyG075.CheckedChanged
        txtGGuney.Text = 0.75
    End Sub


    Private Sub rdbGuneyG050_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyG050.CheckedChanged
        txtGGuney.Text = 0.5
    End Sub


    ''' <summary>
    ''' Kuzey g handlers write into txtGKuzey, which chkBoxGkuzey can also reset.
    ''' </summary>
    Private Sub rdbKuzeyG085_CheckedChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbKuzeyG085.CheckedChanged
        txtGKuzey.Text = 0.85
    End Sub


    Private Sub rdbKuzeyG075_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyG075.CheckedChanged
        txtGKuzey.Text = 0.75
    End Sub


    Private Sub rdbKuzeyG050_CheckedChanged(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyG050.CheckedChanged
        txtGKuzey.Text = 0.5
    End Sub


    ''' <summary>
    ''' KuzeyBati g handlers write into txtGKuzeyBati. None of the check-box handlers below covers
    ''' this group, so only these three buttons set that box.
    ''' </summary>
    Private Sub rdbKuzeyBatiG075_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbKuzeyBatiG075.CheckedChanged
        txtGKuzeyBati.Text = 0.75
    End Sub


    Private Sub rdbKuzeyBatiG085_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyBatiG085.CheckedChanged
        txtGKuzeyBati.Text = 0.85
    End Sub


    Private Sub rdbKuzeyBatiG050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyBatiG050.CheckedChanged
        txtGKuzeyBati.Text = 0.5
    End Sub


    ''' <summary>
    ''' KuzeyDogu g handlers write into txtGKuzeyDogu, which chkBoxGKuzeyDogu also resets to 0.85
    ''' when unticked.
    ''' </summary>
    Private Sub rdbKuzeyDoguG075_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbKuzeyDoguG075.CheckedChanged
        txtGKuzeyDogu.Text = 0.75
    End Sub


    Private Sub rdbKuzeyDoguG085_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyDoguG085.CheckedChanged
        txtGKuzeyDogu.Text = 0.85
    End Sub


    Private Sub rdbKuzeyDoguG050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbKuzeyDoguG050.CheckedChanged
        txtGKuzeyDogu.Text = 0.5
    End Sub


    ''' <summary>
    ''' GuneyBati g values reach txtGGuneyBati only through these three buttons.
    ''' </summary>
    Private Sub rdbGuneyBatiG075_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbGuneyBatiG075.CheckedChanged
        txtGGuneyBati.Text = 0.75
    End Sub


    Private Sub rdbGuneyBatiG085_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyBatiG085.CheckedChanged
        txtGGuneyBati.Text = 0.85
    End Sub


    Private Sub rdbGuneyBatiG050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyBatiG050.CheckedChanged
        txtGGuneyBati.Text = 0.5
    End Sub


    ''' <summary>
    ''' GuneyDogu g values reach txtGGuneyDogu only through these three buttons.
    ''' </summary>
    Private Sub rdbGuneyDoguG075_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbGuneyDoguG075.CheckedChanged
        txtGGuneyDogu.Text = 0.75
    End Sub


    Private Sub rdbGuneyDoguG085_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyDoguG085.CheckedChanged
        txtGGuneyDogu.Text = 0.85
    End Sub


    Private Sub rdbGuneyDoguG050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbGuneyDoguG050.CheckedChanged
        txtGGuneyDogu.Text = 0.5
    End Sub

    ''' <summary>
    ''' Yatay g values reach txtGYatay only through these three buttons. None of the check-box
    ''' handlers below covers Yatay.
    ''' </summary>
    Private Sub rdbYatayG075_CheckedChanged_1(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles rdbYatayG075.CheckedChanged
        txtGYatay.Text = 0.75
    End Sub


    Private Sub rdbYatayG085_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbYatayG085.CheckedChanged
        txtGYatay.Text = 0.85
    End Sub


    Private Sub rdbYatayG050_CheckedChanged_1(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles rdbYatayG050.CheckedChanged
        txtGYatay.Text = 0.5
    End Sub
#End Region

    ''' <summary>
    ''' Runs on every change of txtDoguAp, whether typed by the user or assigned by code. It enables
    ''' the Dogu group boxes and rebuilds the total. Nothing below disables those groups again, so
    ''' clearing the box leaves them enabled. Example: txtDoguAp "10", txtGuneyAp "4,5" and the rest
    ''' empty give a total of 14.5.
    ''' </summary>
    Private Sub txtDoguAp_TextChanged(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles txtDoguAp.TextChanged
        grpDogu1.Enabled = True
        grpDogu2.Enabled = True

        ' All nine boxes are passed, not just this one, so the total is rebuilt from the current
        ' entries each time. The argument order doesn't matter because the values are only added.
        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                          txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                          txtYatayAp.Text)
    End Sub

    ''' <summary>
    ''' Same enable-and-total rule for the Bati group. The call passes the nine boxes in the same
    ''' order as the Dogu handler.
    ''' </summary>
    Private Sub txtBatiAp_TextChanged(ByVal sender As System.Object, _
                      ByVal e As System.EventArgs) Handles txtBatiAp.TextChanged
        grpBati1.Enabled = True
        grpBati2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                         txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                         txtYatayAp.Text)
    End Sub


    ''' <summary>
    ''' Kuzey handler: grpKuzey1 and grpKuzey2 become enabled on the first text change and stay
    ''' enabled.
    ''' </summary>
    Private Sub txtKuzeyAp_TextChanged(ByVal sender As System.Object, _
                   ByVal e As System.EventArgs) Handles txtKuzeyAp.TextChanged
        grpKuzey1.Enabled = True
        grpKuzey2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                         txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                         txtYatayAp.Text)
    End Sub


    ''' <summary>
    ''' Guney handler: it enables grpGuney1 and grpGuney2 and recomputes txtToplam from all nine
    ''' boxes.
    ''' </summary>
    Private Sub txtGuneyAp_TextChanged(ByVal sender As System.Object, _
                      ByVal e As System.EventArgs) Handles txtGuneyAp.TextChanged
        grpGuney1.Enabled = True
        grpGuney2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                         txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                         txtYatayAp.Text)
    End Sub


    ''' <summary>
    ''' KuzeyDogu handler. It uses the same nine-box sum, so an edit in any one box refreshes the
    ''' total for all of them.
    ''' </summary>
    Private Sub txtKuzeyDoguAp_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtKuzeyDoguAp.TextChanged
        grpKuzeyDogu1.Enabled = True
        grpKuzeyDogu2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                               txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                               txtYatayAp.Text)
    End Sub


    ''' <summary>
    ''' KuzeyBati handler: it enables its two groups and refreshes the shared total.
    ''' </summary>
    Private Sub txtKuzeyBatiAp_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtKuzeyBatiAp.TextChanged
        grpKuzeyBati1.Enabled = True
        grpKuzeyBati2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                             txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                             txtYatayAp.Text)
    End Sub


    ''' <summary>
    ''' GuneyBati handler: it enables its two groups and refreshes the shared total.
    ''' </summary>
    Private Sub txtGuneyBatiAp_TextChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtGuneyBatiAp.TextChanged
        grpGuneyBati1.Enabled = True
        grpGuneyBati2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                             txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                             txtYatayAp.Text)
    End Sub


    ''' <summary>
    ''' GuneyDogu handler: it enables its two groups and refreshes the shared total.
    ''' </summary>
    Private Sub txtGuneyDoguAp_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtGuneyDoguAp.TextChanged
        grpGuneyDogu1.Enabled = True
        grpGuneyDogu2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                             txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                             txtYatayAp.Text)

    End Sub

    ''' <summary>
    ''' Yatay handler. Its area is summed together with the eight other groups into the single
    ''' txtToplam.
    ''' </summary>
    Private Sub txtYatayAp_TextChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtYatayAp.TextChanged
        grpYatay1.Enabled = True
        grpYatay2.Enabled = True

        txtToplam.Text = PencereAlanTopla(txtDoguAp.Text, txtBatiAp.Text, txtGuneyAp.Text, txtKuzeyAp.Text, _
                                  txtKuzeyDoguAp.Text, txtKuzeyBatiAp.Text, txtGuneyDoguAp.Text, txtGuneyBatiAp.Text, _
                                  txtYatayAp.Text)
    End Sub

    ''' <summary>
    ''' Switches txtGDogu between manual entry and the preset radios. When the box is ticked,
    ''' clearing the radio that was checked fires that radio's handler, so txtGDogu opens for
    ''' editing while holding its last preset value. Clearing radios that are already clear raises
    ''' no event. When the box is unticked, txtGDogu is reset to 0.85 and locked, and rdbDoguG085 is
    ''' selected again.
    ''' </summary>
    Private Sub chkBoxGDogu_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkBoxGDogu.CheckedChanged

        If (chkBoxGDogu.Checked = True) Then
            rdbDoguG085.Checked = False
            rdbDoguG085.Enabled = False

            rdbDoguG075.Checked = False
            rdbDoguG075.Enabled = False

            rdbDoguG050.Checked = False
            rdbDoguG050.Enabled = False

            ' Only in this state can the user type a g value. It is free text, and nothing here
            ' checks its format.
            txtGDogu.ReadOnly = False
        Else
            ' The reset comes first so that the box holds 0.85 even if no radio handler runs. That
            ' happens when rdbDoguG085 is already checked, because setting Checked to True again
            ' raises no event.
            txtGDogu.Text = 0.85
            txtGDogu.ReadOnly = True

            rdbDoguG085.Checked = True
            rdbDoguG085.Enabled = True

            ' The explicit False for 075 and 050 leaves them cleared whether or not the radios
            ' share a container with 085.
            rdbDoguG075.Checked = False
            rdbDoguG075.Enabled = True

            rdbDoguG050.Checked = False
            rdbDoguG050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The Bati override follows the Dogu sequence exactly: disable and clear the radios for manual
    ''' entry, or reset to 0.85 and select rdbBatiG085.
    ''' </summary>
    Private Sub chkBoxGBati_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkBoxGBati.CheckedChanged

        If (chkBoxGBati.Checked = True) Then
            rdbBatiG085.Checked = False
            rdbBatiG085.Enabled = False

            rdbBatiG075.Checked = False
            rdbBatiG075.Enabled = False

            rdbBatiG050.Checked = False
            rdbBatiG050.Enabled = False

            txtGBati.ReadOnly = False
        Else
            txtGBati.Text = 0.85
            txtGBati.ReadOnly = True

            rdbBatiG085.Checked = True
            rdbBatiG085.Enabled = True

            rdbBatiG075.Checked = False
            rdbBatiG075.Enabled = True

            rdbBatiG050.Checked = False
            rdbBatiG050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The method name is spelled chkBoxGKuzey, but it handles chkBoxGkuzey. VB identifiers are
    ''' case-insensitive, so both names refer to the same control.
    ''' </summary>
    Private Sub chkBoxGKuzey_CheckedChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles chkBoxGkuzey.CheckedChanged


        If (chkBoxGkuzey.Checked = True) Then
            rdbKuzeyG085.Checked = False
            rdbKuzeyG085.Enabled = False

            rdbKuzeyG075.Checked = False
            rdbKuzeyG075.Enabled = False

            rdbKuzeyG050.Checked = False
            rdbKuzeyG050.Enabled = False

            txtGKuzey.ReadOnly = False
        Else
            txtGKuzey.Text = 0.85
            txtGKuzey.ReadOnly = True

            rdbKuzeyG085.Checked = True
            rdbKuzeyG085.Enabled = True

            rdbKuzeyG075.Checked = False
            rdbKuzeyG075.Enabled = True

            rdbKuzeyG050.Checked = False
            rdbKuzeyG050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Guney override. When it is ticked, clearing the checked Guney radio fires that radio's
    ''' handler, so txtGGuney keeps that radio's preset value until the user edits it.
    ''' </summary>
    Private Sub chkBoxGGuney_CheckedChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles chkBoxGGuney.CheckedChanged

        If (chkBoxGGuney.Checked = True) Then
            rdbGuneyG085.Checked = False
            rdbGuneyG085.Enabled = False

            rdbGuneyG075.Checked = False
            rdbGuneyG075.Enabled = False

            rdbGuneyG050.Checked = False
            rdbGuneyG050.Enabled = False

            txtGGuney.ReadOnly = False
        Else
            txtGGuney.Text = 0.85
            txtGGuney.ReadOnly = True

            rdbGuneyG085.Checked = True
            rdbGuneyG085.Enabled = True

            rdbGuneyG075.Checked = False
            rdbGuneyG075.Enabled = True

            rdbGuneyG050.Checked = False
            rdbGuneyG050.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' KuzeyDogu override, with the same sequence. Unticking always ends with txtGKuzeyDogu at
    ''' 0.85, locked, and rdbKuzeyDoguG085 selected.
    ''' </summary>
    Private Sub chkBoxGKuzeyDogu_CheckedChanged(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles chkBoxGKuzeyDogu.CheckedChanged
        If (chkBoxGKuzeyDogu.Checked = True) Then
            rdbKuzeyDoguG085.Checked = False
            rdbKuzeyDoguG085.Enabled = False

            rdbKuzeyDoguG075.Checked = False
            rdbKuzeyDoguG075.Enabled = False

            rdbKuzeyDoguG050.Checked = False
            rdbKuzeyDoguG050.Enabled = False

            txtGKuzeyDogu.ReadOnly = False
        Else
            txtGKuzeyDogu.Text = 0.85
            txtGKuzeyDogu.ReadOnly = True

            rdbKuzeyDoguG085.Checked = True
            rdbKuzeyDoguG085.Enabled = True

            rdbKuzeyDoguG075.Checked = False
            rdbKuzeyDoguG075.Enabled = True

            rdbKuzeyDoguG050.Checked = False
            rdbKuzeyDoguG050.Enabled = True
        End If
    End Sub


End Class
