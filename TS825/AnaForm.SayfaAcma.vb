' Opens the data-entry child windows of the main MDI form, with one public method per page number.
' A page method stores its number in __Page, creates a new child form, makes this form its
' MdiParent, hands it the matching data sets or values from _SaveFile and shows it. The data sets
' are passed as references, so edits in a child land directly in the save data; the condensation
' page is the exception and works on copies of the layer sets. The layer pages for walls, roofs
' and floors share one sequence: bind the sets, fill the name, area and U boxes from the first
' table, set the button states and section images, then show the form maximized. The calculation,
' payback and two report pages first run HesaplamaYap and stop if it returns False.
Imports TS825.Malzeme


Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form


#Region "Yapı Elemen Girdi Metodlarını Buraya İsimlendirme Standartına uygun bir şekilde oluşturulmalıdır."


    ''' <summary>
    ''' Opens the layer page (page 4) for the DuvarTopragaTemasEden input. It binds the layer and
    ''' area/U sets but no ASM set, uses the vertical panel, and hides and clears the ventilation
    ''' box. Unlike the roof and floor pages, it copies MlzGridCopy into the form only when that
    ''' table has exactly 4 columns.
    ''' </summary>
    Public Sub Duvar_3_4(ByVal kokDugumIndex As Integer)


        ' __Page tells the rest of the main form which page is open. It is set before anything
        ' else, so it changes even if a later step throws.
        __Page = 4

        ' Clearing the field first makes the Is Nothing test below always true, so every call
        ' builds a new Malzeme form and the previous instance is dropped from this field.
        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        ' Making the form an MDI child keeps it inside the main window's client area.
        Me.frmMalzeme.MdiParent = Me
        'Duvarlar topraga temasEden girdilerindan sorulmaz diye bu şekilde ayarlıyoruz.
        Me.frmMalzeme.chkHavalandirma.Enabled = False
        'Uygunsuzsa bu bi değerde soruyor olması lazım
        Me.frmMalzeme.chkHavalandirma.Checked = False
        ' The box is unchecked as well as hidden, so no ventilation state can reach the wall
        ' calculation from a previous choice.
        Me.frmMalzeme.chkHavalandirma.Visible = False
        ' The index of the tree node that was chosen is handed on as the input type.
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.ekIndex = 1
        ' YapiKismi, dsVeri and dsVeriAU must all point at the same element kind. The form reads
        ' and writes these _SaveFile sets directly, because no copy is made.
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.DuvarTopragaTemasEden
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_DuvarTopragaTemasEden
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_DuvarTopragaTemasEdenAU
        'dsVeriASM objesini artık kullanmıyoruz. Bu nedenle oluşturmuyoruz.
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        ' Walls use the vertical-layer panel; the roof and floor pages below show the horizontal
        ' one instead.
        Me.frmMalzeme.pnlDikey.Visible = True
        Me.frmMalzeme.pnlYatay.Visible = False
        ' A set with no tables means nothing has been entered for this element yet. In that case
        ' the form starts a new list: empty boxes, a generated list name, and a grid built for new
        ' input.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            ' The list name comes from TableListeAdiDondur before the grid is styled, so it is
            ' ready when the first table is built.
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            ' lblCount is read back from Tables.Count after GridStyleOlustur(False), so it follows
            ' any table that call added. KesitGoruntuleriAyarla further down reads Tables(0), so a
            ' table must exist by then.
            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()

        Else

            ' With saved data, the first table is shown first. Its name becomes the list name, and
            ' the first row of the first area/U table supplies the area and U.
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                ' A U below 1 is formatted with "0#.###" and parsed back with CDbl, so the text
                ' holds a plain number: 0.4567 becomes 0.457. From 1 upward, "#.###" is used
                ' directly, so 1.23456 becomes "1.235". The decimal separator follows the current
                ' culture in both cases.
                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                ' Any failure here empties both boxes instead of stopping the page. Causes include
                ' no table or row in dsVeriAU, a missing Alan or HesaplananU column, or a U that
                ' CDbl cannot read, such as an empty string.
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            ' True asks GridStyleOlustur to style the grid for existing data; the empty branch
            ' passes False.
            Me.frmMalzeme.GridStyleOlustur(True)

        End If

        ' FormDuzenle runs after the data sets and boxes are set, so it sees the loaded state.
        Me.frmMalzeme.FormDuzenle()

        ' Paging between lists makes sense only with two or more tables. With one table, both
        ' buttons are switched off. With more than one, only Ileri is switched on, and Geri keeps
        ' the state the form gave it.
        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' The section images are chosen from the first table, the same table whose name and values
        ' were just loaded.
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        'Hesaplanan Değerler Yazı kutusuna yukarıda okunduğu için  dataTabloAU ve ASM dataTablolarını aktarmaya gerek yoktur. 
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        ' Only the wall pages call DigerTablolardaDonatiliVarMi; the roof and floor pages call
        ' ChkAsmolenAyarla instead.
        Me.frmMalzeme.DigerTablolardaDonatiliVarMi()
        ' The copied material grid is passed on only when it has the 4-column layout. Any other
        ' shape leaves dtKopyalananMlz unset on wall pages.
        If Me._SaveFile.MlzGridCopy.Columns.Count = 4 Then
            Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        End If
        ' Show comes last, so the form appears only after all of its state is set.
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Opens page 5 for the TavanUzeriAcik input. It follows the Duvar_3_4 steps, with these
    ''' differences: the ventilation box is enabled and shown but keeps its own checked state; the
    ''' ASM set is bound; the horizontal panel is used; ChkAsmolenAyarla runs; and MlzGridCopy is
    ''' always passed.
    ''' </summary>
    Public Sub Tavan_1_5(ByVal kokDugumIndex As Integer)
        'Tavan uzeri Acik -----> Question5
        __Page = 5

        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        Me.frmMalzeme.MdiParent = Me


        'Tavan üzeri Açık Girdisi Yatay Olduğu için Havalandırma Tarafı Der detay 16.4.2
        Me.frmMalzeme.chkHavalandirma.Enabled = True
        ' Checked is not reset here, unlike on the wall and floor pages, so the box starts with
        ' the state the new Malzeme form gives it.
        Me.frmMalzeme.chkHavalandirma.Visible = True

        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TavanUzeriAcik
        Me.frmMalzeme.ekIndex = 1
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TavanUzeriAcik
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TavanUzeriAcikAU
        ' Roofs and floors carry a third set, ASM, next to the layer and area/U sets. It is bound
        ' before FormDuzenle and ChkAsmolenAyarla run.
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TavanUzeriAcikASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        ' Horizontal elements use the horizontal-layer panel.
        Me.frmMalzeme.pnlDikey.Visible = False
        Me.frmMalzeme.pnlYatay.Visible = True
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()

        Else

            ' Same first-table loading and U formatting as in Duvar_3_4: under 1, 0.4567 shows as
            ' 0.457; from 1 upward, "#.###" is used.
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)

        End If


        ' FormDuzenle runs before the paging buttons are set, as on every layer page.
        Me.frmMalzeme.FormDuzenle()

        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' ChkAsmolenAyarla runs after the ASM set is bound and the form is arranged, so it works
        ' on the loaded data.
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        ' On roof and floor pages the copied material grid is passed whatever its column count.
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Opens page 6 for the TavanCatiliKullanilan input, with the same steps as Tavan_1_5: the
    ''' ventilation box is enabled, the ASM set is bound, and the horizontal panel is used.
    ''' </summary>
    Public Sub Tavan_2_6(ByVal kokDugumIndex As Integer)
        'Catı arası Kullanılan -----> Question5
        __Page = 6

        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        Me.frmMalzeme.MdiParent = Me

        'Tavan Çatı arasının mahaldaki tabanı durumu yatay olduğu için aşağıdaki gibi aktifleştirilmiştir. Der _detay 16.4.2
        Me.frmMalzeme.chkHavalandirma.Enabled = True
        ' As on page 5, the ventilation box is enabled and shown without resetting its checked
        ' state.
        Me.frmMalzeme.chkHavalandirma.Visible = True

        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TavanCatiliKullanilan
        Me.frmMalzeme.ekIndex = 1
        'Question5'in VeriTablosuna ekleyecek
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TavanCatiliKullanilan
        ' The three sets must belong to the same element kind, because the form pairs the first
        ' table of each.
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TavanCatiliKullanilanAU
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TavanCatiliKullanilanASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        Me.frmMalzeme.pnlDikey.Visible = False
        Me.frmMalzeme.pnlYatay.Visible = True
        ' Empty first-time input and loading of saved data work as on the other layer pages.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()

        Else

            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)

        End If


        ' The state of the paging buttons depends on how many tables exist after the branch above.
        Me.frmMalzeme.FormDuzenle()



        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' ChkAsmolenAyarla followed by KesitGoruntuleriAyarla keeps the same order as the other
        ' roof and floor pages.
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Opens page 7 for the TavanCatiliKullanilmayan input. Its steps are identical to pages 5 and
    ''' 6 except for the element kind and its three sets.
    ''' </summary>
    Public Sub Tavan_3_7(ByVal kokDugumIndex As Integer)
        'Catı arası Kullanılmayan -----> Question5
        __Page = 7

        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        Me.frmMalzeme.MdiParent = Me


        ' The ventilation box is enabled and shown, with no reset of its checked state.
        Me.frmMalzeme.chkHavalandirma.Enabled = True
        Me.frmMalzeme.chkHavalandirma.Visible = True
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan
        Me.frmMalzeme.ekIndex = 1
        'Question5'in VeriTablosuna ekleyecek
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TavanCatiliKullanilmayan
        ' The area/U and ASM sets for this element kind are handed over as references to the save
        ' data.
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TavanCatiliKullanilmayanAU
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TavanCatiliKullanilmayanASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        Me.frmMalzeme.pnlDikey.Visible = False
        Me.frmMalzeme.pnlYatay.Visible = True
        ' The same branch as the other layer pages: either a new list is started, or the first
        ' saved table is shown.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()

        Else

            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                ' A U under 1 is round-tripped through CDbl after formatting; larger values keep
                ' the "#.###" text.
                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)

        End If

        ' Arranges the form once its data is in place.
        Me.frmMalzeme.FormDuzenle()



        ' One table or none disables both paging buttons; more than one enables Ileri.
        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' ChkAsmolenAyarla is called before the section images are set, as on the other horizontal
        ' pages.
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Opens page 8 for the TabanDisHavayaAcik input. It has the horizontal panel and ASM set of
    ''' the roof pages, but the ventilation box is disabled, unchecked and hidden, as on the wall
    ''' page.
    ''' </summary>
    Public Sub Taban_1_8(ByVal kokDugumIndex As Integer)
        'Talban -----> Question5 
        'Index Önemli _page ile istediğim yapının girdilerini formda değiştiriyorum.
        __Page = 8

        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        Me.frmMalzeme.MdiParent = Me

        'TabandaHavalandirmaSorulurMu = False serbest asmolen girdisi sor demek
        Me.frmMalzeme.chkHavalandirma.Enabled = False
        ' Clearing Checked as well makes sure a hidden box cannot carry a ventilation choice into
        ' the floor data.
        Me.frmMalzeme.chkHavalandirma.Checked = False
        Me.frmMalzeme.chkHavalandirma.Visible = False

        ' The tree node index becomes the input type, and the element kind picks the sets below.
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TabanDisHavayaAcik
        Me.frmMalzeme.ekIndex = 1
        'Question5'in VeriTablosuna ekleyecek
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TabanDisHavayaAcik
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TabanDisHavayaAcikAU
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TabanDisHavayaAcikASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        Me.frmMalzeme.pnlDikey.Visible = False
        Me.frmMalzeme.pnlYatay.Visible = True
        ' Starts a new list when nothing has been saved for this element; otherwise the first
        ' saved table is loaded.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()

        Else

            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                ' Formatting of values under 1 and from 1 upward is the same as on the other layer
                ' pages.
                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)

        End If
        ' FormDuzenle sees the loaded sets and boxes.
        Me.frmMalzeme.FormDuzenle()


        ' Paging is enabled only with more than one table.
        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' The floor pages also run ChkAsmolenAyarla on their ASM set.
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub


    ''' <summary>
    ''' Opens page 9 for the TabanIsitilmayanIcOrtamaBitisik input. Its steps match Taban_1_8: the
    ''' ventilation box is hidden and cleared, the horizontal panel is used, and the ASM set is
    ''' bound.
    ''' </summary>
    Public Sub Taban_2_9(ByVal kokDugumIndex As Integer)
        __Page = 9
        Me.frmMalzeme = Nothing

        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        Me.frmMalzeme.MdiParent = Me

        'isitilmayan İc ortama bitisik
        Me.frmMalzeme.chkHavalandirma.Enabled = False
        ' The box is unchecked and hidden, so this floor kind never carries a ventilation choice.
        Me.frmMalzeme.chkHavalandirma.Checked = False
        Me.frmMalzeme.chkHavalandirma.Visible = False


        ' The node index and the element kind configure the form before its data sets are
        ' assigned.
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik
        Me.frmMalzeme.ekIndex = 1
        ' The layer, area/U and ASM sets for this floor kind come from _SaveFile as references.
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikAU
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        Me.frmMalzeme.pnlDikey.Visible = False
        Me.frmMalzeme.pnlYatay.Visible = True
        ' Starts a new list when the set is empty; otherwise it loads the first saved table.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()
        Else

            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                ' A U under 1 is formatted with "0#.###" and re-parsed; larger values use "#.###".
                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)

        End If

        ' Arranges the form after loading.
        Me.frmMalzeme.FormDuzenle()


        ' Ileri is enabled only when more than one table exists.
        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True
        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' ChkAsmolenAyarla runs before the section images are set.
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        'Hesaplanan Değerler Yazı kutusuna yukarıda okunduğu için  dataTabloAU ve ASM dataTablolarını aktarmaya gerek yoktur. 
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        ' The copied material grid is passed here without the column check used on the wall pages.
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy

        ' Shows the form once it is fully set up.
        Me.frmMalzeme.Show()


    End Sub


    ''' <summary>
    ''' Walls open to outside air (__Page 2), set up as Duvar_3_4.
    ''' </summary>
    Public Sub Duvar_1_2(ByVal kokDugumIndex As Integer)
        ' The page number is set here because MalzemeSayfasiAc does not set it.
        __Page = 2
        ' Passing Nothing as the ASM set is what makes MalzemeSayfasiAc treat this as a wall page.
        MalzemeSayfasiAc(kokDugumIndex, GirdiKisimlari.DuvarDisHavayaAcik, Me._SaveFile.Malzeme_DuvarDisHavayaAcik, Me._SaveFile.Malzeme_DuvarDisHavayaAcikAU, Nothing)
    End Sub

    ''' <summary>
    ''' Walls next to an unheated indoor space (__Page 3), set up as Duvar_3_4.
    ''' </summary>
    Public Sub Duvar_2_3(ByVal kokDugumIndex As Integer)
        __Page = 3
        ' Walls have no ASM set, so Nothing selects the vertical-panel path.
        MalzemeSayfasiAc(kokDugumIndex, GirdiKisimlari.DuvarIsitilmayanIcOrtamaBitisik, Me._SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisik, Me._SaveFile.Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU, Nothing)
    End Sub

    ''' <summary>
    ''' Floors over an open passage (__Page 10), set up as Taban_2_9.
    ''' </summary>
    Public Sub Taban_3_10(ByVal kokDugumIndex As Integer)
        __Page = 10
        ' Passing the ASM set selects the floor path: horizontal panel, ChkAsmolenAyarla, and
        ' MlzGridCopy always passed.
        MalzemeSayfasiAc(kokDugumIndex, GirdiKisimlari.TabanAcikGecitUzeri, Me._SaveFile.Malzeme_TabanAcikGecitUzeri, Me._SaveFile.Malzeme_TabanAcikGecitUzeriAU, Me._SaveFile.Malzeme_TabanAcikGecitUzeriASM)
    End Sub

    ''' <summary>
    ''' The steps of Duvar_3_4 (walls: a ventilation choice only when open to outside air, vertical
    ''' panel, no ASM set) and of Taban_2_9 (floors: horizontal panel, ASM set) for the pages above.
    ''' </summary>
    Private Sub MalzemeSayfasiAc(ByVal kokDugumIndex As Integer, ByVal Kisim As GirdiKisimlari, ByVal dsVeri As DataSet, ByVal dsVeriAU As DataSet, ByVal dsVeriASM As DataSet)
        ' Whether the ASM set is Nothing is the only sign that separates walls from floors. Every
        ' later branch here depends on this flag, so a floor caller must never pass Nothing.
        Dim Duvar As Boolean = dsVeriASM Is Nothing
        Me.frmMalzeme = New Malzeme
        Me.frmMalzeme.MdiParent = Me
        Me.frmMalzeme.chkHavalandirma.Enabled = False
        Me.frmMalzeme.chkHavalandirma.Checked = False
        ' The box stays disabled and unchecked in every case. It is visible only for
        ' DuvarDisHavayaAcik, so for page 2 it is shown but cannot be changed.
        Me.frmMalzeme.chkHavalandirma.Visible = (Kisim = GirdiKisimlari.DuvarDisHavayaAcik)
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.ekIndex = 1
        Me.frmMalzeme.YapiKismi = Kisim
        Me.frmMalzeme.dsVeri = dsVeri
        Me.frmMalzeme.dsVeriAU = dsVeriAU
        ' Walls leave dsVeriASM as the new form created it.
        If Not Duvar Then Me.frmMalzeme.dsVeriASM = dsVeriASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        Me.frmMalzeme.lblCount.Text = 1
        ' Walls get the vertical panel and floors the horizontal one, exactly as in Duvar_3_4 and
        ' Taban_2_9.
        Me.frmMalzeme.pnlDikey.Visible = Duvar
        Me.frmMalzeme.pnlYatay.Visible = Not Duvar
        ' The same empty-or-saved branch as the long page methods. The first saved table supplies
        ' the list name, and the first area/U row supplies area and U.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()
            Me.frmMalzeme.GridStyleOlustur(False)
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            Me.frmMalzeme.SetAlanU()
        Else
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString
                ' Worked examples: 0.4567 shows as 0.457 after the "0#.###" format and the CDbl
                ' round trip; 1.23456 shows as "1.235".
                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If
            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)
        End If
        Me.frmMalzeme.FormDuzenle()
        ' Paging buttons: more than one table enables Ileri; otherwise both buttons are disabled.
        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True
        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' ChkAsmolenAyarla runs only for floors, because walls have no ASM set.
        If Not Duvar Then Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        ' Only walls check the other tables through DigerTablolardaDonatiliVarMi.
        If Duvar Then Me.frmMalzeme.DigerTablolardaDonatiliVarMi()
        ' Floors always receive MlzGridCopy; walls receive it only with 4 columns. VB's Or
        ' evaluates both sides, so MlzGridCopy must be non-Nothing even for floors.
        If Not Duvar Or Me._SaveFile.MlzGridCopy.Columns.Count = 4 Then
            Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        End If
        Me.frmMalzeme.Show()
    End Sub

    Public Sub Pencere_1_11()
        ' Page 11 edits the windows to the outside, node index 0.
        PencereSayfasiAc(11, 0)
    End Sub

    Public Sub Pencere_2_12()
        ' Page 12 edits the windows to unheated spaces, node index 1.
        PencereSayfasiAc(12, 1)
    End Sub

    ''' <summary>
    ''' Windows: pncdugumIndex 0 the outer windows (dsPencere), 1 those to unheated spaces.
    ''' </summary>
    Private Sub PencereSayfasiAc(ByVal Sayfa As Integer, ByVal DugumIndex As Integer)
        __Page = Sayfa
        frmPencere = New Pencere
        frmPencere.MdiParent = Me
        frmPencere.pncdugumIndex = DugumIndex
        ' Both window sets are handed over whatever the node index, so the form can reach either
        ' list.
        frmPencere.dsPencere = _SaveFile.dsPencere
        frmPencere.dsIstPencere = _SaveFile.dsIstPencere
        ' A page opened again shows its first window.
        Dim ds As DataSet = IIf(DugumIndex = 0, _SaveFile.dsPencere, _SaveFile.dsIstPencere)
        ' Boxes are filled only when the chosen set has a table with at least one row; otherwise
        ' they keep the form's defaults.
        If ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
            frmPencere.txtAdi.Text = ds.Tables(0).TableName
            frmPencere.txtAlan.Text = ds.Tables(0).Rows(0).Item("A").ToString
            frmPencere.txtUDegeri.Text = ds.Tables(0).Rows(0).Item("U").ToString
            ' The Image column holds an index into imgList, so it must convert with CInt and be in
            ' range for the list.
            frmPencere.imgDuvar.Image = frmPencere.imgList.Images(CInt(ds.Tables(0).Rows(0).Item("Image")))
        End If
        frmPencere.Show()
    End Sub

    Public Sub Kapi_1_13()
        ' Page 13 edits the outer doors, node index 0.
        KapiSayfasiAc(13, 0)
    End Sub

    Public Sub Kapi_2_14()
        ' Page 14 edits the doors to unheated spaces, node index 1.
        KapiSayfasiAc(14, 1)
    End Sub

    Private Sub KapiSayfasiAc(ByVal Sayfa As Integer, ByVal DugumIndex As Integer)
        __Page = Sayfa
        frmKapi = New Kapi
        frmKapi.MdiParent = Me
        frmKapi.kpdugumIndex = DugumIndex
        ' As with windows, both door sets go to the form whichever node is chosen.
        frmKapi.dsKapi = _SaveFile.dsKapi
        frmKapi.dsIstKapi = _SaveFile.dsIstKapi
        ' A page opened again shows its first door.
        Dim ds As DataSet = IIf(DugumIndex = 0, _SaveFile.dsKapi, _SaveFile.dsIstKapi)
        ' The name, area and U boxes are filled only when the chosen set has a first table with a
        ' row.
        If ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
            frmKapi.txtAdi.Text = ds.Tables(0).TableName
            frmKapi.txtAlan.Text = ds.Tables(0).Rows(0).Item("A").ToString
            frmKapi.txtUDegeri.Text = ds.Tables(0).Rows(0).Item("U").ToString
        End If
        frmKapi.Show()
    End Sub

    ''' <summary>
    ''' Solar gains of the outer windows; _dizi holds them as "Ad|Alan".
    ''' </summary>
    Public Sub GunesEnerjisi_16()
        __Page = 16
        frmGunesEnerjisi = New GunesEnerjisi
        frmGunesEnerjisi.MdiParent = Me
        ' The values of a window deleted on page 11 go with it; PencereCheck would find them in
        ' the entered areas, and no page could take them out.
        For Each dt As DataTable In _SaveFile.dsGunesIsiKazanci.Tables.Cast(Of DataTable)().ToArray()
            If Not _SaveFile.dsPencere.Tables.Contains(dt.TableName) Then _SaveFile.dsGunesIsiKazanci.Tables.Remove(dt)
        Next
        ' The pruned set goes to the form by reference, so the form's entries are stored in
        ' _SaveFile.
        frmGunesEnerjisi.dsGunesIsiKazanci = _SaveFile.dsGunesIsiKazanci
        ' The array has one slot per window table; with no windows, the upper bound is -1 and the
        ' array is empty.
        ReDim frmGunesEnerjisi._dizi(_SaveFile.dsPencere.Tables.Count - 1)
        For i = 0 To _SaveFile.dsPencere.Tables.Count - 1
            With _SaveFile.dsPencere.Tables(i)
                ' Each entry is the table name and the first row's A joined by "|". A missing row
                ' or a non-numeric A gives 0, so a table P1 with A = 2.5 becomes "P1|2.5", and a
                ' table with no rows becomes "P1|0".
                frmGunesEnerjisi._dizi(i) = .TableName & "|" & If(.Rows.Count > 0 AndAlso IsNumeric(.Rows(0).Item("A")), .Rows(0).Item("A"), 0)
            End With
        Next
        frmGunesEnerjisi.Show()
    End Sub

    ''' <summary>
    ''' Payback: the yearly needs of the calculation (insulated, uninsulated, uninsulated with the
    ''' window U of page 1) and the heating parameters of page 22.
    ''' </summary>
    Public Sub AmortismanIslm_17()
        __Page = 17
        ' __Page is already 17 when the check fails, and the form is not opened.
        If HesaplamaYap() = False Then Exit Sub
        frmAmortisman = New Amortisman
        frmAmortisman.MdiParent = Me
        ' QYli takes the total heating need from the calculation. QYsiz and _QRDB1 both take
        ' QRdb1.
        frmAmortisman.QYli = QToplamIsitmaİhtiyacı
        frmAmortisman.QYsiz = QRdb1
        frmAmortisman._QRDB1 = QRdb1
        frmAmortisman._QRDB2 = QRdb2
        frmAmortisman._UP = _SaveFile._Proje_txtAmortismanUP
        ' A saved value of 0 counts as not entered, so the form keeps its own default for that
        ' parameter. The same rule applies to the following lines.
        If _SaveFile._AmortismanP_txtKazanVerimi <> 0 Then frmAmortisman.NKDegeri = _SaveFile._AmortismanP_txtKazanVerimi
        If _SaveFile._AmortismanP_txtAltIsilDegeri <> 0 Then frmAmortisman.HUDegeri = _SaveFile._AmortismanP_txtAltIsilDegeri
        If _SaveFile._AmortismanP_txtBirimFiyati <> 0 Then frmAmortisman.BirimFiyatDegeri = _SaveFile._AmortismanP_txtBirimFiyati
        If _SaveFile._AmortismanP_txtEnflasyonOrani <> 0 Then frmAmortisman.EnflasyonDegeri = _SaveFile._AmortismanP_txtEnflasyonOrani
        If _SaveFile._Amortisman_txtMYalitim <> 0 Then frmAmortisman.txtMYalitim.Text = _SaveFile._Amortisman_txtMYalitim
        frmAmortisman.Show()
    End Sub

    ''' <summary>
    ''' The calculation page: HesapKes, then the monthly values in the Hesap form.
    ''' </summary>
    Public Sub Hesap_18()
        __Page = 18
        ' Stops before building the Hesap form when CheckForms rejects the input.
        If HesaplamaYap() = False Then Exit Sub
        Dim frmHesap As New Hesap
        frmHesap.MdiParent = Me
        ' The arrays are passed as clones made by Array.Clone, so reassigning their elements in
        ' the Hesap form does not touch this form's fields.
        frmHesap.KKOGetir = KKOArr.Clone
        frmHesap.NayGetir = NayArr.Clone
        frmHesap.FIgGetir = gArr.Clone
        frmHesap.QGetir = QAylik.Clone
        frmHesap.FIiGetir = FiAylikOrtIcKazanc
        ' HiGetir and HhGetir are evaluated here, after HesapKes has run.
        frmHesap.HiGetir = HiGetir()
        frmHesap.HhGetir = HhGetir()
        frmHesap.Show()
    End Sub

    ''' <summary>
    ''' Runs HesapKes once the entered data pass CheckForms.
    ''' </summary>
    Public Function HesaplamaYap() As Boolean
        ' HesapKes runs only after every check in CheckForms passes; callers use the False result
        ' to stay on the current page.
        If CheckForms() = False Then Return False
        HesapKes()
        Return True
    End Function

    ''' <summary>
    ''' Condensation: copies of the layer sets (the form takes rows out of them), the saved
    ''' results, and the indoor values of page 20, which must be entered first.
    ''' </summary>
    Public Sub Yogusma_19()
        ' A zero indoor temperature means the condensation parameters were never entered. In that
        ' case, page 20 is opened instead and __Page ends at 20, not 19.
        If _SaveFile._YogusmaP_txtTYic = 0 Then
            MessageBox.Show("Lütfen önce yoğuşma parametrelerini giriniz.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Parametre_20()
            Exit Sub
        End If
        __Page = 19
        frmYogusma = New Yogusma
        frmYogusma.MdiParent = Me
        frmYogusma.IlceID = _SaveFile._Proje_cmbilceID
        frmYogusma.YogusmaTi = _SaveFile._YogusmaP_txtTYic
        ' The four indoor values are packed into one "|"-separated string in a fixed order:
        ' temperature, humidity, then the two remaining values.
        frmYogusma.YogusmaDegerleri = _SaveFile._YogusmaP_txtTYic & "|" & _SaveFile._YogusmaP_txtNemYIc & "|" & _SaveFile._YogusmaP_txtDSBYic & "|" & _SaveFile._YogusmaP_txtSBKBYic
        ' The layer and ASM sets are passed as DataSet.Copy, so rows the form removes do not
        ' change the saved inputs.
        frmYogusma.dsDuvarDisHavayaAcikY = _SaveFile.Malzeme_DuvarDisHavayaAcik.Copy
        frmYogusma.dsDuvarTopragaTemasEdenY = _SaveFile.Malzeme_DuvarTopragaTemasEden.Copy
        frmYogusma.dsTavanUzeriAcikY = _SaveFile.Malzeme_TavanUzeriAcik.Copy
        frmYogusma.dsTavanUzeriAcikASMY = _SaveFile.Malzeme_TavanUzeriAcikASM.Copy
        frmYogusma.dsTavanCatiliKullanilanY = _SaveFile.Malzeme_TavanCatiliKullanilan.Copy
        frmYogusma.dsTavanCatiliKullanilanASMY = _SaveFile.Malzeme_TavanCatiliKullanilanASM.Copy
        frmYogusma.dsTavanCatiliKullanilmayanY = _SaveFile.Malzeme_TavanCatiliKullanilmayan.Copy
        frmYogusma.dsTavanCatiliKullanilmayanASMY = _SaveFile.Malzeme_TavanCatiliKullanilmayanASM.Copy
        ' The form's TabanTopragaTemasEden slots receive the TabanDisHavayaAcik sets, and its
        ' result slot further down takes the matching result set.
        frmYogusma.dsTabanTopragaTemasEdenY = _SaveFile.Malzeme_TabanDisHavayaAcik.Copy
        frmYogusma.dsTabanTopragaTemasEdenASMY = _SaveFile.Malzeme_TabanDisHavayaAcikASM.Copy
        frmYogusma.dsTabanIsititilmayanIcOrtamaBitisikY = _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisik.Copy
        frmYogusma.dsTabanIsititilmayanIcOrtamaBitisikASMY = _SaveFile.Malzeme_TabanIsitilmayanIcOrtamaBitisikASM.Copy
        frmYogusma.dsTabanAcikGecitUzeriY = _SaveFile.Malzeme_TabanAcikGecitUzeri.Copy
        frmYogusma.dsTabanAcikGecitUzeriASMY = _SaveFile.Malzeme_TabanAcikGecitUzeriASM.Copy
        ' The result sets are not copied, so whatever the form writes into them is kept in
        ' _SaveFile.
        frmYogusma.dsDuvarDisHavayaAcikSonuc = _SaveFile.Yogusma_DuvarDisHavayaAcikSonuc
        frmYogusma.dsDuvarTopragaTemasEdenSonuc = _SaveFile.Yogusma_DuvarTopragaTemasEdenSonuc
        frmYogusma.dsTavanUzeriAcikSonuc = _SaveFile.Yogusma_TavanUzeriAcikSonuc
        frmYogusma.dsTavanCatiliKullanilanSonuc = _SaveFile.Yogusma_TavanCatiliKullanilanSonuc
        frmYogusma.dsTavanCatiliKullanilmayanSonuc = _SaveFile.Yogusma_TavanCatiliKullanilmayanSonuc
        frmYogusma.dsTabanTopragaTemasEdenSonuc = _SaveFile.Yogusma_TabanDisHavayaAcikSonuc
        frmYogusma.dsTabanIsititilmayanIcOrtamaBitisikSonuc = _SaveFile.Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc
        frmYogusma.dsTabanAcikGecitUzeriSonuc = _SaveFile.Yogusma_TabanAcikGecitUzeriSonuc
        frmYogusma.WindowState = FormWindowState.Maximized
        frmYogusma.Show()
    End Sub

    ''' <summary>
    ''' Condensation parameters: indoor temperature and humidity, and the district of page 1.
    ''' </summary>
    Public Sub Parametre_20()
        __Page = 20
        frmParametre = New Parametre
        frmParametre.MdiParent = Me
        frmParametre.IlceID = _SaveFile._Proje_cmbilceID
        ' Saved constants are passed only when a temperature was stored. The string is
        ' "temperature|humidity|" with a trailing separator.
        If _SaveFile._YogusmaP_txtTYic <> 0 Then
            frmParametre.YogusmaSabitleri = _SaveFile._YogusmaP_txtTYic & "|" & _SaveFile._YogusmaP_txtNemYIc & "|"
        End If
        frmParametre.Show()
    End Sub

    Public Sub AmortismanParametreleri_22()
        __Page = 22
        frmAmortismanParametreleri = New AmortismanParametreleri
        frmAmortismanParametreleri.MdiParent = Me
        ' The form is shown before LoadComboAndValue, and the saved values are written after it,
        ' so they replace whatever that call loaded.
        frmAmortismanParametreleri.Show()
        frmAmortismanParametreleri.LoadComboAndValue()
        ' The fuel type, boiler efficiency and lower heating value are restored only when a fuel
        ' type was saved.
        If _SaveFile._AmortismanP_txtYakitTuru <> "" Then
            frmAmortismanParametreleri.cmbYakitTuru.Text = _SaveFile._AmortismanP_txtYakitTuru
            frmAmortismanParametreleri.txtKazanVerimi.Text = _SaveFile._AmortismanP_txtKazanVerimi
            frmAmortismanParametreleri.txtAltIsilDegeri.Text = _SaveFile._AmortismanP_txtAltIsilDegeri
        End If
        ' The unit price and inflation rate are written back in every case, including zero.
        frmAmortismanParametreleri.txtBirimFiyati.Text = _SaveFile._AmortismanP_txtBirimFiyati
        frmAmortismanParametreleri.txtEnflasyonOrani.Text = _SaveFile._AmortismanP_txtEnflasyonOrani
    End Sub

    ''' <summary>
    ''' The report pages show their report in frmCizelgeProje.
    ''' </summary>
    Private Sub CizelgeFormuAc(ByVal Sayfa As Integer)
        ' Does not show the form, so callers can load their report into it first and then call
        ' Show.
        __Page = Sayfa
        frmCizelgeProje = New CizelgeRaporlari
        frmCizelgeProje.MdiParent = Me
        frmCizelgeProje.WindowState = FormWindowState.Maximized
    End Sub

    Public Sub CizelgeProjeBilg_23()
        CizelgeFormuAc(23)
        ' The project information report does not need the calculation, so HesaplamaYap is not
        ' run.
        ProjeBilgileriYazdirFonksiyonu()
        frmCizelgeProje.Show()
    End Sub

    Public Sub CizelgeEK10_24()
        If HesaplamaYap() = False Then Exit Sub
        CizelgeFormuAc(24)
        ' This report and the next one depend on calculated values, so HesaplamaYap must succeed
        ' first.
        Cizelge1Fonksiyonu()
        frmCizelgeProje.Show()
    End Sub

    Public Sub CizelgeEk9_25()
        If HesaplamaYap() = False Then Exit Sub
        CizelgeFormuAc(25)
        CizelgeIsiKimlikBilgileriRaporla()
        ' The viewer is refreshed after the report data is built, before the form is shown.
        frmCizelgeProje.CryReportSection.RefreshReport()
        frmCizelgeProje.Show()
    End Sub

    ''' <summary>
    ''' The heat loss of every element, layer by layer (AnaCizelgeRaporuOlustur): the walls in
    ''' rptKesitDuvar, roofs and floors in RptKesitTavan beside it.
    ''' </summary>
    Public Sub IsiKazanciRpt_26()
        ' This page does not run HesaplamaYap; it builds its rows from AnaCizelgeRaporuOlustur.
        CizelgeFormuAc(26)
        AnaCizelgeRaporuOlustur()
        ' Clone copies only the schema, so both tables start empty with dtFormTabloRow's columns.
        dtKesitDuvar = dtFormTabloRow.Clone
        dtKesitTavan = dtFormTabloRow.Clone
        Dim Duvar As Boolean
        For Each dr As DataRow In dtFormTabloRow.Rows
            ' A row whose first column contains "#*#" starts a new element, and the number before
            ' the marker decides its side: "2#*#..." goes to walls (2 < 3), "4#*#..." goes to
            ' roofs and floors. Rows without the marker follow the last marker row, and rows
            ' before any marker go to the roof and floor table.
            If InStr(dr.Item(0), "#*#") > 0 Then Duvar = CInt(Split(dr.Item(0), "#*#")(0)) < 3
            If Duvar Then dtKesitDuvar.ImportRow(dr) Else dtKesitTavan.ImportRow(dr)
        Next
        DsKesitDuvar = New DsDuvarKesit
        DsKesitDuvar.Tables.Add(dtKesitDuvar)
        rptDKesit = New rptKesitDuvar
        ' Each report is bound to the table it was filled from.
        rptDKesit.SetDataSource(dtKesitDuvar)
        DsKesitTavan = New DsKesitTavanTaban
        DsKesitTavan.Tables.Add(dtKesitTavan)
        rptTKesit = New RptKesitTavan
        rptTKesit.SetDataSource(dtKesitTavan)
        frmCizelgeProje.CryReportSection.ReportSource = rptDKesit
        frmCizelgeProje.Show()
        ' Roofs and floors open in a second report window of their own. It is not stored in
        ' frmCizelgeProje, and __Page stays 26.
        Dim frmTavan As New CizelgeRaporlari
        frmTavan.MdiParent = Me
        frmTavan.CryReportSection.ReportSource = rptTKesit
        frmTavan.Show()
    End Sub

    ''' <summary>
    ''' The cross-sections of every element (Cizelge).
    ''' </summary>
    Public Function KesitRaporu_27() As Cizelge
        __Page = 27
        Dim frmKesit As New Cizelge
        ' The section data is loaded into the form before it becomes an MDI child and is shown.
        KesitVerileriniAktar(frmKesit)
        frmKesit.MdiParent = Me
        frmKesit.Show()
        ' The form is returned so the caller can work with the opened window.
        Return frmKesit
    End Function

#End Region


End Class
