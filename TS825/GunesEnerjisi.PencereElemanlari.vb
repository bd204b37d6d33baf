Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic
Imports System.IO.Path
Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Restores the window area and both reduction-factor selections for nine facade orientations
    ''' from three saved strings, then shows the total area. APP holds nine "|"-separated areas. RII
    ''' and GII hold nine "##"-separated entries, one per orientation, in the same order as APP.
    ''' Each entry is itself "|"-separated: fields 0 to 2 are "1"/"0" flags for the three preset
    ''' options, field 3 is "1" when a custom value is used, and field 4 is the value text.
    ''' Orientation order by index: 0 Dogu, 1 Bati, 2 Guney, 3 Kuzey, 4 KuzeyBati, 5 KuzeyDogu, 6
    ''' GuneyBati, 7 GuneyDogu, 8 Yatay.
    ''' </summary>
    Sub PencereElemanlariniDagitII(ByVal RII As String, ByVal GII As String, ByVal APP As String)

        ' APP must split into at least nine parts, or indexing VAPP(8) throws
        ' IndexOutOfRangeException. An empty APP gives one element, so it fails at VAPP(1).
        Dim VAPP As String()
        ' VRII and VGII are indexed by the same orientation number as VAPP. Only their first nine
        ' entries are ever read, so entries after the ninth are ignored rather than rejected.
        Dim VGII As String()
        Dim VRII As String()
        '-------------------------------------------------------------------

        VAPP = Split(APP, "|")
        ' An RII or GII entry is only read when its area is not exactly "0", except entry 8, which
        ' is always read after the Yatay block. So RII and GII must always reach a ninth entry
        ' with at least five fields.
        VRII = Split(RII, "##")
        ' Microsoft.VisualBasic.Split treats "##" as one two-character delimiter, so a lone "#"
        ' inside a value stays part of its field. An empty RII or GII splits into a single empty
        ' entry. The first read of a field beyond index 0 on such an entry throws
        ' IndexOutOfRangeException.
        VGII = Split(GII, "##")
        '---------------------AP-------------------------------
        If VAPP(0) = "0" Then

            ' The area test is an exact string match. "0,0", "00" or an empty string take the
            ' other branch and read the saved factor entries. In this branch the saved factor
            ' entries are not touched. The defaults 0,8 and 0,85 are written with a comma decimal
            ' separator to match how the values are stored as text.
            txtDoguAp.Text = "0"
            ' Only the first preset is checked here. The other two options and their Enabled state
            ' are left as they were, and disabling the group is what blocks input.
            rdbDoguRAy080.Checked = True
            chkBoxRDogu.Checked = False
            ' Disabling the group only blocks input. The Checked and Text values set in this
            ' branch stay in the controls. btnDegerleriAta_Click later saves them through
            ' SecimDizisi, so whatever state this branch leaves is what gets stored for a
            ' zero-area orientation on the next save.
            grpDogu1.Enabled = False
            rdbDoguG085.Checked = True
            chkBoxGDogu.Checked = False
            grpDogu2.Enabled = False
            txtGDogu.Text = "0,85"
            txtRDogu.Text = "0,8"


        Else


            ' A nonzero area makes both factor groups editable again. Their contents are then
            ' rebuilt from the saved entry for this orientation.
            txtDoguAp.Text = VAPP(0)
            grpDogu1.Enabled = True
            grpDogu2.Enabled = True
            ' The custom flag (field 3) takes precedence over the preset flags. All three presets
            ' are unchecked and disabled, so only the custom value in field 4 applies.
            If Split(VRII(0), "|")(3) = "1" Then
                ' Leaving all three presets unchecked and disabled mirrors what RSecimi does after
                ' the detailed dialog returns OK. A reloaded custom entry therefore looks the same
                ' as one entered fresh. SecimDizisi writes this state back as "0|0|0|1|" followed
                ' by the value text.
                rdbDoguRAy080.Checked = False
                rdbDoguRAy080.Enabled = False
                rdbDoguRAy060.Checked = False
                rdbDoguRAy060.Enabled = False
                rdbDoguRAy050.Checked = False
                rdbDoguRAy050.Enabled = False
                ' Assigning Checked from code raises CheckedChanged but not Click. chkBoxR_Click
                ' and its GunesDialog are therefore not triggered while saved values are being
                ' restored.
                chkBoxRDogu.Checked = True
            Else
                ' The presets are re-enabled here because an earlier load may have disabled them
                ' through the custom branch.
                chkBoxRDogu.Checked = False
                rdbDoguRAy080.Enabled = True
                rdbDoguRAy060.Enabled = True
                rdbDoguRAy050.Enabled = True
                ' The flags are tested in order 0, 1, 2, and the first "1" wins. When none is "1",
                ' the radio buttons keep whatever state they had before this call.
                If Split(VRII(0), "|")(0) = "1" Then
                    ' The explicit False assignments clear the other two presets directly, so this
                    ' branch does not depend on how the radio buttons are grouped on the form.
                    rdbDoguRAy080.Checked = True
                    rdbDoguRAy060.Checked = False
                    rdbDoguRAy050.Checked = False
                ElseIf Split(VRII(0), "|")(1) = "1" Then
                    rdbDoguRAy080.Checked = False
                    rdbDoguRAy060.Checked = True
                    rdbDoguRAy050.Checked = False
                ElseIf Split(VRII(0), "|")(2) = "1" Then
                    rdbDoguRAy080.Checked = False
                    rdbDoguRAy060.Checked = False
                    rdbDoguRAy050.Checked = True
                End If
            End If
            ' Field 4 is copied whether the entry is custom or preset, so the text box always
            ' shows the saved number rather than one derived from the checked option. An entry
            ' with fewer than five fields throws here.
            txtRDogu.Text = Split(VRII(0), "|")(4)
            ' The glass-transmittance entry follows the same five-field layout and precedence as
            ' the shading entry above.
            If Split(VGII(0), "|")(3) = "1" Then
                rdbDoguG085.Checked = False
                rdbDoguG085.Enabled = False
                rdbDoguG075.Checked = False
                rdbDoguG075.Enabled = False
                rdbDoguG050.Checked = False
                rdbDoguG050.Enabled = False
                chkBoxGDogu.Checked = True
            Else
                chkBoxGDogu.Checked = False
                rdbDoguG085.Enabled = True
                rdbDoguG075.Enabled = True
                rdbDoguG050.Enabled = True

                If Split(VGII(0), "|")(0) = "1" Then
                    rdbDoguG085.Checked = True
                    rdbDoguG075.Checked = False
                    rdbDoguG050.Checked = False
                ElseIf Split(VGII(0), "|")(1) = "1" Then
                    rdbDoguG085.Checked = False
                    rdbDoguG075.Checked = True
                    rdbDoguG050.Checked = False
                ElseIf Split(VGII(0), "|")(2) = "1" Then
                    rdbDoguG085.Checked = False
                    rdbDoguG075.Checked = False
                    rdbDoguG050.Checked = True
                End If
            End If
            ' As with the shading value, the saved text is shown unchanged. No check is made that
            ' it matches the checked preset.
            txtGDogu.Text = Split(VGII(0), "|")(4)
        End If

        ' Index 1 of each string belongs to Bati. The logic is the same as for Dogu.
        If VAPP(1) = "0" Then
            txtBatiAp.Text = "0"
            rdbBatiRAy080.Checked = True
            chkBoxRBati.Checked = False
            grpBati1.Enabled = False
            rdbBatiG085.Checked = True
            chkBoxGBati.Checked = False
            grpBati2.Enabled = False
            txtGBati.Text = "0,85"
            txtRBati.Text = "0,8"
        Else


            txtBatiAp.Text = VAPP(1)
            grpBati1.Enabled = True
            grpBati2.Enabled = True
            ' Each orientation is written straight to the controls as it is read. If a short Bati
            ' entry throws here, Dogu is already restored and the Bati area and group state are
            ' already written. The remaining orientations and txtToplam keep their old contents.
            If Split(VRII(1), "|")(3) = "1" Then
                rdbBatiRAy080.Checked = False
                rdbBatiRAy080.Enabled = False
                rdbBatiRAy060.Checked = False
                rdbBatiRAy060.Enabled = False
                rdbBatiRAy050.Checked = False
                rdbBatiRAy050.Enabled = False
                chkBoxRBati.Checked = True
            Else
                chkBoxRBati.Checked = False
                rdbBatiRAy080.Enabled = True
                rdbBatiRAy060.Enabled = True
                rdbBatiRAy050.Enabled = True
                If Split(VRII(1), "|")(0) = "1" Then
                    rdbBatiRAy080.Checked = True
                    rdbBatiRAy060.Checked = False
                    rdbBatiRAy050.Checked = False
                ElseIf Split(VRII(1), "|")(1) = "1" Then
                    rdbBatiRAy080.Checked = False
                    rdbBatiRAy060.Checked = True
                    rdbBatiRAy050.Checked = False
                ElseIf Split(VRII(1), "|")(2) = "1" Then
                    rdbBatiRAy080.Checked = False
                    rdbBatiRAy060.Checked = False
                    rdbBatiRAy050.Checked = True
                End If
            End If
            txtRBati.Text = Split(VRII(1), "|")(4)
            If Split(VGII(1), "|")(3) = "1" Then
                rdbBatiG085.Checked = False
                rdbBatiG085.Enabled = False
                rdbBatiG075.Checked = False
                rdbBatiG075.Enabled = False
                rdbBatiG050.Checked = False
                rdbBatiG050.Enabled = False
                chkBoxGBati.Checked = True
            Else
                chkBoxGBati.Checked = False
                rdbBatiG085.Enabled = True
                rdbBatiG075.Enabled = True
                rdbBatiG050.Enabled = True
                If Split(VGII(1), "|")(0) = "1" Then
                    rdbBatiG085.Checked = True
                    rdbBatiG075.Checked = False
                    rdbBatiG050.Checked = False
                ElseIf Split(VGII(1), "|")(1) = "1" Then
                    rdbBatiG085.Checked = False
                    rdbBatiG075.Checked = True
                    rdbBatiG050.Checked = False
                ElseIf Split(VGII(1), "|")(2) = "1" Then
                    rdbBatiG085.Checked = False
                    rdbBatiG075.Checked = False
                    rdbBatiG050.Checked = True
                End If
            End If
            txtGBati.Text = Split(VGII(1), "|")(4)
        End If

        If VAPP(2) = "0" Then
            ' Index 2 belongs to Guney. In this branch the defaults are written in the order R
            ' then G, which has no effect on the result.
            txtGuneyAp.Text = "0"
            rdbGuneyRAy080.Checked = True
            chkBoxRGuney.Checked = False
            grpGuney1.Enabled = False
            rdbGuneyG085.Checked = True
            chkBoxGGuney.Checked = False
            grpGuney2.Enabled = False
            txtRGuney.Text = "0,8"
            txtGGuney.Text = "0,85"
        Else
            txtGuneyAp.Text = VAPP(2)
            grpGuney1.Enabled = True
            grpGuney2.Enabled = True
            If Split(VRII(2), "|")(3) = "1" Then
                rdbGuneyRAy080.Checked = False
                rdbGuneyRAy080.Enabled = False
                rdbGuneyRAy060.Checked = False
                rdbGuneyRAy060.Enabled = False
                rdbGuneyRAy050.Checked = False
                rdbGuneyRAy050.Enabled = False
                chkBoxRGuney.Checked = True
            Else
                chkBoxRGuney.Checked = False
                rdbGuneyRAy080.Enabled = True
                rdbGuneyRAy060.Enabled = True
                rdbGuneyRAy050.Enabled = True
                If Split(VRII(2), "|")(0) = "1" Then
                    rdbGuneyRAy080.Checked = True
                    rdbGuneyRAy060.Checked = False
                    rdbGuneyRAy050.Checked = False
                ElseIf Split(VRII(2), "|")(1) = "1" Then
                    rdbGuneyRAy080.Checked = False
                    rdbGuneyRAy060.Checked = True
                    rdbGuneyRAy050.Checked = False
                ElseIf Split(VRII(2), "|")(2) = "1" Then
                    rdbGuneyRAy080.Checked = False
                    rdbGuneyRAy060.Checked = False
                    rdbGuneyRAy050.Checked = True
                End If
            End If
            txtRGuney.Text = Split(VRII(2), "|")(4)
            If Split(VGII(2), "|")(3) = "1" Then
                rdbGuneyG085.Checked = False
                rdbGuneyG085.Enabled = False
                rdbGuneyG075.Checked = False
                rdbGuneyG075.Enabled = False
                rdbGuneyG050.Checked = False
                rdbGuneyG050.Enabled = False
                chkBoxGGuney.Checked = True
            Else
                chkBoxGGuney.Checked = False
                rdbGuneyG085.Enabled = True
                rdbGuneyG075.Enabled = True
                rdbGuneyG050.Enabled = True
                If Split(VGII(2), "|")(0) = "1" Then
                    rdbGuneyG085.Checked = True
                    rdbGuneyG075.Checked = False
                    rdbGuneyG050.Checked = False
                ElseIf Split(VGII(2), "|")(1) = "1" Then
                    rdbGuneyG085.Checked = False
                    rdbGuneyG075.Checked = True
                    rdbGuneyG050.Checked = False
                ElseIf Split(VGII(2), "|")(2) = "1" Then
                    rdbGuneyG085.Checked = False
                    rdbGuneyG075.Checked = False
                    rdbGuneyG050.Checked = True
                End If
            End If
            txtGGuney.Text = Split(VGII(2), "|")(4)
        End If

        If VAPP(3) = "0" Then
            ' Index 3 belongs to Kuzey. The G checkbox here is named chkBoxGkuzey with a lowercase
            ' k.
            txtKuzeyAp.Text = "0"
            rdbKuzeyRAy080.Checked = True
            txtRKuzey.Text = "0,8"
            chkBoxRKuzey.Checked = False
            grpKuzey1.Enabled = False
            rdbKuzeyG085.Checked = True
            txtGKuzey.Text = "0,85"
            chkBoxGkuzey.Checked = False
            grpKuzey2.Enabled = False
        Else
            txtKuzeyAp.Text = VAPP(3)
            grpKuzey1.Enabled = True
            grpKuzey2.Enabled = True
            If Split(VRII(3), "|")(3) = "1" Then
                rdbKuzeyRAy080.Checked = False
                rdbKuzeyRAy080.Enabled = False
                rdbKuzeyRAy060.Checked = False
                rdbKuzeyRAy060.Enabled = False
                rdbKuzeyRAy050.Checked = False
                rdbKuzeyRAy050.Enabled = False
                chkBoxRKuzey.Checked = True
            Else
                chkBoxRKuzey.Checked = False
                rdbKuzeyRAy080.Enabled = True
                rdbKuzeyRAy060.Enabled = True
                rdbKuzeyRAy050.Enabled = True
                If Split(VRII(3), "|")(0) = "1" Then
                    rdbKuzeyRAy080.Checked = True
                    rdbKuzeyRAy060.Checked = False
                    rdbKuzeyRAy050.Checked = False
                ElseIf Split(VRII(3), "|")(1) = "1" Then
                    rdbKuzeyRAy080.Checked = False
                    rdbKuzeyRAy060.Checked = True
                    rdbKuzeyRAy050.Checked = False
                ElseIf Split(VRII(3), "|")(2) = "1" Then
                    rdbKuzeyRAy080.Checked = False
                    rdbKuzeyRAy060.Checked = False
                    rdbKuzeyRAy050.Checked = True
                End If
            End If
            If Split(VGII(3), "|")(3) = "1" Then
                rdbKuzeyG085.Checked = False
                rdbKuzeyG085.Enabled = False
                rdbKuzeyG075.Checked = False
                rdbKuzeyG075.Enabled = False
                rdbKuzeyG050.Checked = False
                rdbKuzeyG050.Enabled = False
                chkBoxGkuzey.Checked = True
            Else
                chkBoxGkuzey.Checked = False
                rdbKuzeyG085.Enabled = True
                rdbKuzeyG075.Enabled = True
                rdbKuzeyG050.Enabled = True
                If Split(VGII(3), "|")(0) = "1" Then
                    rdbKuzeyG085.Checked = True
                    rdbKuzeyG075.Checked = False
                    rdbKuzeyG050.Checked = False
                ElseIf Split(VGII(3), "|")(1) = "1" Then
                    rdbKuzeyG085.Checked = False
                    rdbKuzeyG075.Checked = True
                    rdbKuzeyG050.Checked = False
                ElseIf Split(VGII(3), "|")(2) = "1" Then
                    rdbKuzeyG085.Checked = False
                    rdbKuzeyG075.Checked = False
                    rdbKuzeyG050.Checked = True
                End If
            End If
            ' For Kuzey and the orientations after it, both value texts are written after both
            ' groups are set, not between them. The resulting text is the same either way.
            txtRKuzey.Text = Split(VRII(3), "|")(4)
            txtGKuzey.Text = Split(VGII(3), "|")(4)


        End If

        ' Index 4 belongs to KuzeyBati and index 5 to KuzeyDogu. The saved order does not follow
        ' the compass. Any writer of these strings must use the same index order.
        If VAPP(4) = "0" Then
            txtKuzeyBatiAp.Text = "0"
            rdbKuzeyBatiRAy080.Checked = True
            txtRKuzeyBati.Text = "0,8"
            chkBoxRKuzeyBati.Checked = False
            grpKuzeyBati1.Enabled = False
            rdbKuzeyBatiG085.Checked = True
            txtGKuzeyBati.Text = "0,85"
            chkBoxGKuzeyBati.Checked = False
            grpKuzeyBati2.Enabled = False
        Else

            txtKuzeyBatiAp.Text = VAPP(4)
            grpKuzeyBati1.Enabled = True
            grpKuzeyBati2.Enabled = True
            If Split(VRII(4), "|")(3) = "1" Then
                rdbKuzeyBatiRAy080.Checked = False
                rdbKuzeyBatiRAy080.Enabled = False
                rdbKuzeyBatiRAy060.Checked = False
                rdbKuzeyBatiRAy060.Enabled = False
                rdbKuzeyBatiRAy050.Checked = False
                rdbKuzeyBatiRAy050.Enabled = False
                chkBoxRKuzeyBati.Checked = True
            Else
                chkBoxRKuzeyBati.Checked = False
                rdbKuzeyBatiRAy080.Enabled = True
                rdbKuzeyBatiRAy060.Enabled = True
                rdbKuzeyBatiRAy050.Enabled = True
                If Split(VRII(4), "|")(0) = "1" Then
                    rdbKuzeyBatiRAy080.Checked = True
                    rdbKuzeyBatiRAy060.Checked = False
                    rdbKuzeyBatiRAy050.Checked = False
                ElseIf Split(VRII(4), "|")(1) = "1" Then
                    rdbKuzeyBatiRAy080.Checked = False
                    rdbKuzeyBatiRAy060.Checked = True
                    rdbKuzeyBatiRAy050.Checked = False
                ElseIf Split(VRII(4), "|")(2) = "1" Then
                    rdbKuzeyBatiRAy080.Checked = False
                    rdbKuzeyBatiRAy060.Checked = False
                    rdbKuzeyBatiRAy050.Checked = True
                End If
            End If
            If Split(VGII(4), "|")(3) = "1" Then
                rdbKuzeyBatiG085.Checked = False
                rdbKuzeyBatiG085.Enabled = False
                rdbKuzeyBatiG075.Checked = False
                rdbKuzeyBatiG075.Enabled = False
                rdbKuzeyBatiG050.Checked = False
                rdbKuzeyBatiG050.Enabled = False
                chkBoxGKuzeyBati.Checked = True
            Else
                chkBoxGKuzeyBati.Checked = False
                rdbKuzeyBatiG085.Enabled = True
                rdbKuzeyBatiG075.Enabled = True
                rdbKuzeyBatiG050.Enabled = True
                If Split(VGII(4), "|")(0) = "1" Then
                    rdbKuzeyBatiG085.Checked = True
                    rdbKuzeyBatiG075.Checked = False
                    rdbKuzeyBatiG050.Checked = False
                ElseIf Split(VGII(4), "|")(1) = "1" Then
                    rdbKuzeyBatiG085.Checked = False
                    rdbKuzeyBatiG075.Checked = True
                    rdbKuzeyBatiG050.Checked = False
                ElseIf Split(VGII(4), "|")(2) = "1" Then
                    rdbKuzeyBatiG085.Checked = False
                    rdbKuzeyBatiG075.Checked = False
                    rdbKuzeyBatiG050.Checked = True
                End If
            End If
            txtRKuzeyBati.Text = Split(VRII(4), "|")(4)
            txtGKuzeyBati.Text = Split(VGII(4), "|")(4)
        End If

        If VAPP(5) = "0" Then
            txtKuzeyDoguAp.Text = "0"
            rdbKuzeyDoguRAy080.Checked = True
            txtRKuzeyDogu.Text = "0,8"
            chkBoxRKuzeyDogu.Checked = False
            grpKuzeyDogu1.Enabled = False
            rdbKuzeyDoguG085.Checked = True
            txtGKuzeyDogu.Text = "0,85"
            chkBoxGKuzeyDogu.Checked = False
            grpKuzeyDogu2.Enabled = False
        Else

            txtKuzeyDoguAp.Text = VAPP(5)
            grpKuzeyDogu1.Enabled = True
            grpKuzeyDogu2.Enabled = True
            If Split(VRII(5), "|")(3) = "1" Then
                rdbKuzeyDoguRAy080.Checked = False
                rdbKuzeyDoguRAy080.Enabled = False
                rdbKuzeyDoguRAy060.Checked = False
                rdbKuzeyDoguRAy060.Enabled = False
                rdbKuzeyDoguRAy050.Checked = False
                rdbKuzeyDoguRAy050.Enabled = False
                chkBoxRKuzeyDogu.Checked = True
            Else
                chkBoxRKuzeyDogu.Checked = False
                rdbKuzeyDoguRAy080.Enabled = True
                rdbKuzeyDoguRAy060.Enabled = True
                rdbKuzeyDoguRAy050.Enabled = True
                If Split(VRII(5), "|")(0) = "1" Then
                    rdbKuzeyDoguRAy080.Checked = True
                    rdbKuzeyDoguRAy060.Checked = False
                    rdbKuzeyDoguRAy050.Checked = False
                ElseIf Split(VRII(5), "|")(1) = "1" Then
                    rdbKuzeyDoguRAy080.Checked = False
                    rdbKuzeyDoguRAy060.Checked = True
                    rdbKuzeyDoguRAy050.Checked = False
                ElseIf Split(VRII(5), "|")(2) = "1" Then
                    rdbKuzeyDoguRAy080.Checked = False
                    rdbKuzeyDoguRAy060.Checked = False
                    rdbKuzeyDoguRAy050.Checked = True
                End If
            End If
            If Split(VGII(5), "|")(3) = "1" Then
                rdbKuzeyDoguG085.Checked = False
                rdbKuzeyDoguG085.Enabled = False
                rdbKuzeyDoguG075.Checked = False
                rdbKuzeyDoguG075.Enabled = False
                rdbKuzeyDoguG050.Checked = False
                rdbKuzeyDoguG050.Enabled = False
                chkBoxGKuzeyDogu.Checked = True
            Else
                chkBoxGKuzeyDogu.Checked = False
                rdbKuzeyDoguG085.Enabled = True
                rdbKuzeyDoguG075.Enabled = True
                rdbKuzeyDoguG050.Enabled = True
                If Split(VGII(5), "|")(0) = "1" Then
                    rdbKuzeyDoguG085.Checked = True
                    rdbKuzeyDoguG075.Checked = False
                    rdbKuzeyDoguG050.Checked = False
                ElseIf Split(VGII(5), "|")(1) = "1" Then
                    rdbKuzeyDoguG085.Checked = False
                    rdbKuzeyDoguG075.Checked = True
                    rdbKuzeyDoguG050.Checked = False
                ElseIf Split(VGII(5), "|")(2) = "1" Then
                    rdbKuzeyDoguG085.Checked = False
                    rdbKuzeyDoguG075.Checked = False
                    rdbKuzeyDoguG050.Checked = True
                End If
            End If
            txtRKuzeyDogu.Text = Split(VRII(5), "|")(4)
            txtGKuzeyDogu.Text = Split(VGII(5), "|")(4)
        End If

        ' Index 6 belongs to GuneyBati.
        If VAPP(6) = "0" Then
            txtGuneyBatiAp.Text = "0"
            rdbGuneyBatiRAy080.Checked = True
            txtRGuneyBati.Text = "0,8"
            chkBoxRGuneyBati.Checked = False
            grpGuneyBati1.Enabled = False
            rdbGuneyBatiG085.Checked = True
            txtGGuneyBati.Text = "0,85"
            chkBoxGGuneyBati.Checked = False
            grpGuneyBati2.Enabled = False
        Else

            txtGuneyBatiAp.Text = VAPP(6)
            grpGuneyBati1.Enabled = True
            grpGuneyBati2.Enabled = True
            If Split(VRII(6), "|")(3) = "1" Then
                rdbGuneyBatiRAy080.Checked = False
                rdbGuneyBatiRAy080.Enabled = False
                rdbGuneyBatiRAy060.Checked = False
                rdbGuneyBatiRAy060.Enabled = False
                rdbGuneyBatiRAy050.Checked = False
                rdbGuneyBatiRAy050.Enabled = False
                chkBoxRGuneyBati.Checked = True
            Else
                chkBoxRGuneyBati.Checked = False
                rdbGuneyBatiRAy080.Enabled = True
                rdbGuneyBatiRAy060.Enabled = True
                rdbGuneyBatiRAy050.Enabled = True
                If Split(VRII(6), "|")(0) = "1" Then
                    rdbGuneyBatiRAy080.Checked = True
                    rdbGuneyBatiRAy060.Checked = False
                    rdbGuneyBatiRAy050.Checked = False
                ElseIf Split(VRII(6), "|")(1) = "1" Then
                    rdbGuneyBatiRAy080.Checked = False
                    rdbGuneyBatiRAy060.Checked = True
                    rdbGuneyBatiRAy050.Checked = False
                ElseIf Split(VRII(6), "|")(2) = "1" Then
                    rdbGuneyBatiRAy080.Checked = False
                    rdbGuneyBatiRAy060.Checked = False
                    rdbGuneyBatiRAy050.Checked = True
                End If
            End If
            If Split(VGII(6), "|")(3) = "1" Then
                rdbGuneyBatiG085.Checked = False
                rdbGuneyBatiG085.Enabled = False
                rdbGuneyBatiG075.Checked = False
                rdbGuneyBatiG075.Enabled = False
                rdbGuneyBatiG050.Checked = False
                rdbGuneyBatiG050.Enabled = False
                chkBoxGGuneyBati.Checked = True
            Else
                chkBoxGGuneyBati.Checked = False
                rdbGuneyBatiG085.Enabled = True
                rdbGuneyBatiG075.Enabled = True
                rdbGuneyBatiG050.Enabled = True
                If Split(VGII(6), "|")(0) = "1" Then
                    rdbGuneyBatiG085.Checked = True
                    rdbGuneyBatiG075.Checked = False
                    rdbGuneyBatiG050.Checked = False
                ElseIf Split(VGII(6), "|")(1) = "1" Then
                    rdbGuneyBatiG085.Checked = False
                    rdbGuneyBatiG075.Checked = True
                    rdbGuneyBatiG050.Checked = False
                ElseIf Split(VGII(6), "|")(2) = "1" Then
                    rdbGuneyBatiG085.Checked = False
                    rdbGuneyBatiG075.Checked = False
                    rdbGuneyBatiG050.Checked = True
                End If
            End If
            txtRGuneyBati.Text = Split(VRII(6), "|")(4)
            txtGGuneyBati.Text = Split(VGII(6), "|")(4)
        End If

        ' Index 7 belongs to GuneyDogu.
        If VAPP(7) = "0" Then
            txtGuneyDoguAp.Text = "0"
            rdbGuneyDoguRAy080.Checked = True
            txtRGuneyDogu.Text = "0,8"
            chkBoxRGuneyDogu.Checked = False
            grpGuneyDogu1.Enabled = False
            rdbGuneyDoguG085.Checked = True
            txtGGuneyDogu.Text = "0,85"
            chkBoxGGuneyDogu.Checked = False
            grpGuneyDogu2.Enabled = False
        Else
            txtGuneyDoguAp.Text = VAPP(7)
            grpGuneyDogu1.Enabled = True
            grpGuneyDogu2.Enabled = True
            If Split(VRII(7), "|")(3) = "1" Then
                rdbGuneyDoguRAy080.Checked = False
                rdbGuneyDoguRAy080.Enabled = False
                rdbGuneyDoguRAy060.Checked = False
                rdbGuneyDoguRAy060.Enabled = False
                rdbGuneyDoguRAy050.Checked = False
                rdbGuneyDoguRAy050.Enabled = False
                chkBoxRGuneyDogu.Checked = True
            Else
                chkBoxRGuneyDogu.Checked = False
                rdbGuneyDoguRAy080.Enabled = True
                rdbGuneyDoguRAy060.Enabled = True
                rdbGuneyDoguRAy050.Enabled = True
                If Split(VRII(7), "|")(0) = "1" Then
                    rdbGuneyDoguRAy080.Checked = True
                    rdbGuneyDoguRAy060.Checked = False
                    rdbGuneyDoguRAy050.Checked = False
                ElseIf Split(VRII(7), "|")(1) = "1" Then
                    rdbGuneyDoguRAy080.Checked = False
                    rdbGuneyDoguRAy060.Checked = True
                    rdbGuneyDoguRAy050.Checked = False
                ElseIf Split(VRII(7), "|")(2) = "1" Then
                    rdbGuneyDoguRAy080.Checked = False
                    rdbGuneyDoguRAy060.Checked = False
                    rdbGuneyDoguRAy050.Checked = True
                End If
            End If
            If Split(VGII(7), "|")(3) = "1" Then
                rdbGuneyDoguG085.Checked = False
                rdbGuneyDoguG085.Enabled = False
                rdbGuneyDoguG075.Checked = False
                rdbGuneyDoguG075.Enabled = False
                rdbGuneyDoguG050.Checked = False
                rdbGuneyDoguG050.Enabled = False
                chkBoxGGuneyDogu.Checked = True
            Else
                chkBoxGGuneyDogu.Checked = False
                rdbGuneyDoguG085.Enabled = True
                rdbGuneyDoguG075.Enabled = True
                rdbGuneyDoguG050.Enabled = True
                If Split(VGII(7), "|")(0) = "1" Then
                    rdbGuneyDoguG085.Checked = True
                    rdbGuneyDoguG075.Checked = False
                    rdbGuneyDoguG050.Checked = False
                ElseIf Split(VGII(7), "|")(1) = "1" Then
                    rdbGuneyDoguG085.Checked = False
                    rdbGuneyDoguG075.Checked = True
                    rdbGuneyDoguG050.Checked = False
                ElseIf Split(VGII(7), "|")(2) = "1" Then
                    rdbGuneyDoguG085.Checked = False
                    rdbGuneyDoguG075.Checked = False
                    rdbGuneyDoguG050.Checked = True
                End If
            End If
            txtRGuneyDogu.Text = Split(VRII(7), "|")(4)
            txtGGuneyDogu.Text = Split(VGII(7), "|")(4)
        End If

        If VAPP(8) = "0" Then
            ' Index 8 belongs to Yatay. The default texts written here are overwritten right after
            ' the If block, because the value assignments below sit outside it.
            txtYatayAp.Text = "0"
            rdbYatayRAy080.Checked = True
            txtRYatay.Text = "0,8"
            chkBoxRYatay.Checked = False
            grpYatay1.Enabled = False
            rdbYatayG085.Checked = True
            txtGYatay.Text = "0,85"
            chkBoxGYatay.Checked = False
            grpYatay2.Enabled = False
        Else
            txtYatayAp.Text = VAPP(8)
            grpYatay1.Enabled = True
            grpYatay2.Enabled = True


            ' As in the other orientations, the custom flag disables all three Yatay presets and
            ' the first "1" among fields 0 to 2 selects a preset.
            If Split(VRII(8), "|")(3) = "1" Then
                rdbYatayRAy080.Checked = False
                rdbYatayRAy080.Enabled = False
                rdbYatayRAy060.Checked = False
                rdbYatayRAy060.Enabled = False
                rdbYatayRAy050.Checked = False
                rdbYatayRAy050.Enabled = False
                chkBoxRYatay.Checked = True
            Else
                chkBoxRYatay.Checked = False
                rdbYatayRAy080.Enabled = True
                rdbYatayRAy060.Enabled = True
                rdbYatayRAy050.Enabled = True
                If Split(VRII(8), "|")(0) = "1" Then
                    rdbYatayRAy080.Checked = True
                    rdbYatayRAy060.Checked = False
                    rdbYatayRAy050.Checked = False
                ElseIf Split(VRII(8), "|")(1) = "1" Then
                    rdbYatayRAy080.Checked = False
                    rdbYatayRAy060.Checked = True
                    rdbYatayRAy050.Checked = False
                ElseIf Split(VRII(8), "|")(2) = "1" Then
                    rdbYatayRAy080.Checked = False
                    rdbYatayRAy060.Checked = False
                    rdbYatayRAy050.Checked = True
                End If
            End If
            If Split(VGII(8), "|")(3) = "1" Then
                rdbYatayG085.Checked = False
                rdbYatayG085.Enabled = False
                rdbYatayG075.Checked = False
                rdbYatayG075.Enabled = False
                rdbYatayG050.Checked = False
                rdbYatayG050.Enabled = False
                chkBoxGYatay.Checked = True
            Else
                chkBoxGYatay.Checked = False
                rdbYatayG085.Enabled = True
                rdbYatayG075.Enabled = True
                rdbYatayG050.Enabled = True
                If Split(VGII(8), "|")(0) = "1" Then
                    rdbYatayG085.Checked = True
                    rdbYatayG075.Checked = False
                    rdbYatayG050.Checked = False
                ElseIf Split(VGII(8), "|")(1) = "1" Then
                    rdbYatayG085.Checked = False
                    rdbYatayG075.Checked = True
                    rdbYatayG050.Checked = False
                ElseIf Split(VGII(8), "|")(2) = "1" Then
                    rdbYatayG085.Checked = False
                    rdbYatayG075.Checked = False
                    rdbYatayG050.Checked = True
                End If
            End If
        End If
        ' These two lines run whether or not the Yatay area is "0". Even a zero-area Yatay
        ' therefore shows field 4 of the ninth RII and GII entries in place of 0,8 and 0,85. A
        ' missing or short ninth entry throws here.
        txtRYatay.Text = Split(VRII(8), "|")(4)
        txtGYatay.Text = Split(VGII(8), "|")(4)
        ' CDbl and CStr use the current culture, so a comma decimal separator is parsed as a
        ' decimal point only under a culture that uses it. For example, areas "12,5", "7,5" and
        ' seven "0" give 20 in such a culture. An empty or non-numeric area text throws
        ' InvalidCastException, and nothing is written to txtToplam. The factor texts are not part
        ' of this sum.
        txtToplam.Text = CStr(CDbl(txtDoguAp.Text) + CDbl(txtBatiAp.Text) + CDbl(txtKuzeyAp.Text) + CDbl(txtGuneyAp.Text) + CDbl(txtKuzeyDoguAp.Text) + CDbl(txtKuzeyBatiAp.Text) + CDbl(txtGuneyDoguAp.Text) + CDbl(txtGuneyBatiAp.Text) + CDbl(txtYatayAp.Text))
    End Sub

    ''' <summary>
    ''' _dizi holds the windows of the window pages as "Ad|Alan" (the area of cell 0,0, as
    ''' AnaForm.PencereCheck reads it). They fill the list, and their areas add up to lblToplamA.
    ''' </summary>
    Public Sub ToplamPencereAlanlari()
        ' Toplam starts at 0. An empty or missing _dizi therefore leaves lblToplamA showing 0 and
        ' the list with no selection.
        Dim Toplam As Double = 0
        ' The list is cleared first so repeated calls rebuild it instead of appending duplicates.
        ' Clearing also resets SelectedIndex to -1, which lets the assignment at the end register
        ' as a change.
        cmbPencereList.Items.Clear()
        ' A Nothing _dizi is handled like an empty one: no names are listed and nothing is summed.
        If Not _dizi Is Nothing Then
            For Each Pencere As String In _dizi
                ' Only the text before the first "|" becomes the list entry. That same text is the
                ' DataTable name that cmbPencereList_SelectedIndexChanged and
                ' btnDegerleriAta_Click look up, so two windows with the same name share one saved
                ' table.
                cmbPencereList.Items.Add(Split(Pencere, "|")(0))
                ' An entry without a "|" throws IndexOutOfRangeException here, after its name was
                ' already added to the list. The area string is added to the Double through
                ' implicit conversion under the current culture. An empty area is skipped, and a
                ' non-numeric one throws InvalidCastException. Example in a comma culture:
                ' "P1|2,5", "P2|" and "P3|1,5" give 2,5 + 1,5 = 4.
                If Split(Pencere, "|")(1) <> "" Then Toplam = Toplam + Split(Pencere, "|")(1)
            Next
        End If
        ' The Double is turned into text with the current culture, so 4,5 shows with a comma where
        ' that culture uses one.
        lblToplamA.Text = Toplam
        ' Moving from -1 to 0 raises SelectedIndexChanged. The first window's saved values, or the
        ' fixed defaults, are therefore loaded into the form at once.
        If cmbPencereList.Items.Count > 0 Then cmbPencereList.SelectedIndex = 0
    End Sub

    ' The areas entered here for every window, as AnaForm.PencereCheck adds them.
    Public Sub GirilmisAlanDegerleri()
        ' Sums the nine area texts of every saved window table into lblEnterA.
        ' btnDegerleriAta_Click calls this after each save, so the label follows the stored data
        ' rather than the text boxes.
        Dim Toplam As Double = 0
        ' With no data set yet, the loop is skipped and the label shows 0.
        If Not dsGunesIsiKazanci Is Nothing Then
            ' Every table in the set is counted. Each one is therefore expected to be a window
            ' table with at least one row whose column 2 holds "|"-separated areas. A table with
            ' no rows throws IndexOutOfRangeException at Rows(0).
            For Each dt As DataTable In dsGunesIsiKazanci.Tables
                ' Unlike ToplamPencereAlanlari, empty parts are not skipped here. Any empty or
                ' non-numeric area text throws InvalidCastException, and the label is not updated.
                For Each Alan As String In Split(dt.Rows(0).Item(2).ToString, "|")
                    ' Each part is converted to Double with the current culture. For example,
                    ' "10|0|0|0|0|0|0|0|2,5" adds 12,5 in a comma culture, and two such windows
                    ' give 25.
                    Toplam = Toplam + Alan
                Next
            Next
        End If
        ' The label is written only after all tables are summed, so a failure partway through
        ' leaves the previous total showing.
        lblEnterA.Text = Toplam
    End Sub

    ''' <summary>
    ''' Restores the form for the newly selected window from its saved table, or from fixed defaults
    ''' when it has none yet. No Nothing check is made on dsGunesIsiKazanci here, so the data set
    ''' must exist before the list gets a selection.
    ''' </summary>
    Private Sub cmbPencereList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPencereList.SelectedIndexChanged
        If dsGunesIsiKazanci.Tables.Contains(cmbPencereList.Text) Then
            With dsGunesIsiKazanci.Tables(cmbPencereList.Text).Rows(0)
                ' Columns 0, 1 and 2 are passed as RII, GII and APP. This is the same order in
                ' which btnDegerleriAta_Click writes RDegeri, GDegeri and APDegeri.
                PencereElemanlariniDagitII(.Item(0).ToString, .Item(1).ToString, .Item(2).ToString)
            End With
        Else
            ' Nine full entries are supplied even though every area is "0", because the Yatay
            ' field 4 is read regardless of its area. The result is the first preset checked, 0,8
            ' and 0,85 in every orientation, all groups disabled, and a total of 0.
            PencereElemanlariniDagitII("1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8##1|0|0|0|0,8", _
                                       "1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85##1|0|0|0|0,85", _
                                       "0|0|0|0|0|0|0|0|0")
        End If
    End Sub

    ' One entry of RDegeri/GDegeri as PencereElemanlariniDagitII reads it: three preset flags, the
    ' custom flag and the value.
    Private Function SecimDizisi(ByVal rdb1 As RadioButton, ByVal rdb2 As RadioButton, ByVal rdb3 As RadioButton, ByVal chk As CheckBox, ByVal txt As TextBox) As String
        ' IIf returns Object, and concatenation turns 1 and 0 into "1" and "0", which match the
        ' exact "1" tests in PencereElemanlariniDagitII. Example: second preset checked, custom
        ' unchecked and text "0,6" give "0|1|0|0|0,6". A value text that itself contains "|" or
        ' "##" shifts or splits the fields when read back.
        Return IIf(rdb1.Checked, 1, 0) & "|" & IIf(rdb2.Checked, 1, 0) & "|" & IIf(rdb3.Checked, 1, 0) & "|" & IIf(chk.Checked, 1, 0) & "|" & txt.Text
    End Function

    ''' <summary>
    ''' Saves the whole form into the table of the selected window, replacing whatever was stored
    ''' for it before.
    ''' </summary>
    Private Sub btnDegerleriAta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDegerleriAta.Click
        ' With nothing selected, no table is created and nothing is saved.
        If cmbPencereList.SelectedIndex = -1 Then Exit Sub
        ' The first save for a window creates its table with three string columns and one blank
        ' row. Later saves overwrite that same row, so each window keeps exactly one row.
        If Not dsGunesIsiKazanci.Tables.Contains(cmbPencereList.Text) Then
            Dim dt As New DataTable(cmbPencereList.Text)
            dt.Columns.Add("RDegeri", Type.GetType("System.String"))
            dt.Columns.Add("GDegeri", Type.GetType("System.String"))
            dt.Columns.Add("APDegeri", Type.GetType("System.String"))
            ' The blank row must be in the table before Rows(0) is written below. NewRow alone
            ' only creates it without adding it.
            dt.Rows.Add(dt.NewRow)
            dsGunesIsiKazanci.Tables.Add(dt)
        End If
        ' The With block targets the single row that the table holds after the creation step
        ' above, whether that row is new or already existed.
        With dsGunesIsiKazanci.Tables(cmbPencereList.Text).Rows(0)
            ' Entries are joined with "##" in the order Dogu, Bati, Guney, Kuzey, KuzeyBati,
            ' KuzeyDogu, GuneyBati, GuneyDogu, Yatay. This is the index order
            ' PencereElemanlariniDagitII reads back, so both sides must change together or
            ' orientations get mixed.
            .Item(0) = SecimDizisi(rdbDoguRAy080, rdbDoguRAy060, rdbDoguRAy050, chkBoxRDogu, txtRDogu) & "##" & SecimDizisi(rdbBatiRAy080, rdbBatiRAy060, rdbBatiRAy050, chkBoxRBati, txtRBati) & "##" & SecimDizisi(rdbGuneyRAy080, rdbGuneyRAy060, rdbGuneyRAy050, chkBoxRGuney, txtRGuney) & "##" & _
            SecimDizisi(rdbKuzeyRAy080, rdbKuzeyRAy060, rdbKuzeyRAy050, chkBoxRKuzey, txtRKuzey) & "##" & SecimDizisi(rdbKuzeyBatiRAy080, rdbKuzeyBatiRAy060, rdbKuzeyBatiRAy050, chkBoxRKuzeyBati, txtRKuzeyBati) & "##" & SecimDizisi(rdbKuzeyDoguRAy080, rdbKuzeyDoguRAy060, rdbKuzeyDoguRAy050, chkBoxRKuzeyDogu, txtRKuzeyDogu) & "##" & _
            SecimDizisi(rdbGuneyBatiRAy080, rdbGuneyBatiRAy060, rdbGuneyBatiRAy050, chkBoxRGuneyBati, txtRGuneyBati) & "##" & SecimDizisi(rdbGuneyDoguRAy080, rdbGuneyDoguRAy060, rdbGuneyDoguRAy050, chkBoxRGuneyDogu, txtRGuneyDogu) & "##" & SecimDizisi(rdbYatayRAy080, rdbYatayRAy060, rdbYatayRAy050, chkBoxRYatay, txtRYatay)
            ' The G entries follow the same orientation order. For Kuzey the checkbox passed is
            ' chkBoxGkuzey.
            .Item(1) = SecimDizisi(rdbDoguG085, rdbDoguG075, rdbDoguG050, chkBoxGDogu, txtGDogu) & "##" & SecimDizisi(rdbBatiG085, rdbBatiG075, rdbBatiG050, chkBoxGBati, txtGBati) & "##" & SecimDizisi(rdbGuneyG085, rdbGuneyG075, rdbGuneyG050, chkBoxGGuney, txtGGuney) & "##" & _
            SecimDizisi(rdbKuzeyG085, rdbKuzeyG075, rdbKuzeyG050, chkBoxGkuzey, txtGKuzey) & "##" & SecimDizisi(rdbKuzeyBatiG085, rdbKuzeyBatiG075, rdbKuzeyBatiG050, chkBoxGKuzeyBati, txtGKuzeyBati) & "##" & SecimDizisi(rdbKuzeyDoguG085, rdbKuzeyDoguG075, rdbKuzeyDoguG050, chkBoxGKuzeyDogu, txtGKuzeyDogu) & "##" & _
            SecimDizisi(rdbGuneyBatiG085, rdbGuneyBatiG075, rdbGuneyBatiG050, chkBoxGGuneyBati, txtGGuneyBati) & "##" & SecimDizisi(rdbGuneyDoguG085, rdbGuneyDoguG075, rdbGuneyDoguG050, chkBoxGGuneyDogu, txtGGuneyDogu) & "##" & SecimDizisi(rdbYatayG085, rdbYatayG075, rdbYatayG050, chkBoxGYatay, txtGYatay)
            ' Area texts are stored exactly as typed, with no numeric check, in the same
            ' orientation order as the R and G strings.
            .Item(2) = txtDoguAp.Text & "|" & txtBatiAp.Text & "|" & txtGuneyAp.Text & "|" & txtKuzeyAp.Text & "|" & txtKuzeyBatiAp.Text & "|" & txtKuzeyDoguAp.Text & "|" & txtGuneyBatiAp.Text & "|" & txtGuneyDoguAp.Text & "|" & txtYatayAp.Text
        End With
        ' The entered-area total is refreshed right away so that lblEnterA includes this save.
        GirilmisAlanDegerleri()
    End Sub

    ' Checked: the detailed shading factor of GunesDialog replaces the presets. Unchecked: back to
    ' the 0.80 preset.
    Private Sub RSecimi(ByVal chk As CheckBox, ByVal txt As TextBox, ByVal rdb080 As RadioButton, ByVal rdb060 As RadioButton, ByVal rdb050 As RadioButton)
        ' Called after a Click, by which time the CheckBox has already toggled itself. chk.Checked
        ' is therefore the new state the user asked for.
        If chk.Checked Then
            ' A fresh dialog is created each time and kept in frmGunesII. Its txtRJAY is read
            ' after ShowDialog returns, which works because a modal form is hidden, not disposed,
            ' when it closes.
            frmGunesII = New GunesDialog
            ' Any result other than OK is treated as a cancel.
            If frmGunesII.ShowDialog(Me) = DialogResult.OK Then
                rdb080.Checked = False : rdb080.Enabled = False
                rdb060.Checked = False : rdb060.Enabled = False
                rdb050.Checked = False : rdb050.Enabled = False
                ' The dialog text is copied as it is, without a numeric check.
                txt.Text = frmGunesII.txtRJAY.Text
            Else
                ' Cancelling reverts the box while the presets and text stay as they were. This
                ' assignment does not raise Click, so RSecimi is not entered again.
                chk.Checked = False
            End If
        Else
            ' The Double 0.8 becomes text through the current culture. In a comma culture that
            ' gives "0,8", the same text PencereElemanlariniDagitII writes as its default.
            txt.Text = 0.8
            ' The 0.80 preset is selected no matter which preset was chosen before the box was
            ' ticked, and all three presets become usable again.
            rdb080.Checked = True : rdb080.Enabled = True
            rdb060.Checked = False : rdb060.Enabled = True
            rdb050.Checked = False : rdb050.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all nine R checkboxes and passes that orientation's text box and presets
    ''' to RSecimi. Only user clicks raise Click here, so restoring Checked from saved data does not
    ''' open the dialog. Adding an orientation needs both a Handles entry and its own line below.
    ''' </summary>
    Private Sub chkBoxR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxRDogu.Click, chkBoxRBati.Click, chkBoxRGuney.Click, chkBoxRKuzey.Click, chkBoxRKuzeyBati.Click, chkBoxRKuzeyDogu.Click, chkBoxRGuneyBati.Click, chkBoxRGuneyDogu.Click, chkBoxRYatay.Click
        ' sender is compared by reference, so exactly one of the nine lines runs for a given
        ' click.
        If sender Is chkBoxRDogu Then RSecimi(chkBoxRDogu, txtRDogu, rdbDoguRAy080, rdbDoguRAy060, rdbDoguRAy050)
        If sender Is chkBoxRBati Then RSecimi(chkBoxRBati, txtRBati, rdbBatiRAy080, rdbBatiRAy060, rdbBatiRAy050)
        If sender Is chkBoxRGuney Then RSecimi(chkBoxRGuney, txtRGuney, rdbGuneyRAy080, rdbGuneyRAy060, rdbGuneyRAy050)
        If sender Is chkBoxRKuzey Then RSecimi(chkBoxRKuzey, txtRKuzey, rdbKuzeyRAy080, rdbKuzeyRAy060, rdbKuzeyRAy050)
        If sender Is chkBoxRKuzeyBati Then RSecimi(chkBoxRKuzeyBati, txtRKuzeyBati, rdbKuzeyBatiRAy080, rdbKuzeyBatiRAy060, rdbKuzeyBatiRAy050)
        If sender Is chkBoxRKuzeyDogu Then RSecimi(chkBoxRKuzeyDogu, txtRKuzeyDogu, rdbKuzeyDoguRAy080, rdbKuzeyDoguRAy060, rdbKuzeyDoguRAy050)
        If sender Is chkBoxRGuneyBati Then RSecimi(chkBoxRGuneyBati, txtRGuneyBati, rdbGuneyBatiRAy080, rdbGuneyBatiRAy060, rdbGuneyBatiRAy050)
        If sender Is chkBoxRGuneyDogu Then RSecimi(chkBoxRGuneyDogu, txtRGuneyDogu, rdbGuneyDoguRAy080, rdbGuneyDoguRAy060, rdbGuneyDoguRAy050)
        If sender Is chkBoxRYatay Then RSecimi(chkBoxRYatay, txtRYatay, rdbYatayRAy080, rdbYatayRAy060, rdbYatayRAy050)
    End Sub

    ''' <summary>
    ''' Runs when focus leaves any of the nine G text boxes and resets an empty or non-numeric text
    ''' to 0.85. The current culture formats that as "0,85" where a comma is the decimal separator.
    ''' Only the numeric form is checked, so a number such as 5 is kept.
    ''' </summary>
    Private Sub txtG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGDogu.Leave, txtGBati.Leave, txtGGuney.Leave, txtGKuzey.Leave, txtGKuzeyBati.Leave, txtGKuzeyDogu.Leave, txtGGuneyBati.Leave, txtGGuneyDogu.Leave, txtGYatay.Leave
        ' sender is typed Object, so .Text is resolved late at run time. VB Or evaluates both
        ' sides, which does no harm here because IsNumeric returns False for an empty string.
        If sender.Text = "" Or IsNumeric(sender.Text) = False Then sender.Text = 0.85
    End Sub

    ' The help page of the main menu (Yardım), opened the same way.
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' AppPath is joined without adding a separator, so it must end with one for the path to
        ' reach the Help folder.
        Help.ShowHelp(Me, IK_TNM.TanimFonksiyonlari.AppPath & "Help\TS825.htm")
    End Sub

End Class
