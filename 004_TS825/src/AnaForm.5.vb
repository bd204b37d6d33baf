Imports TS825.Malzeme


Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form


#Region "Yapı Elemen Girdi Metodlarını Buraya İsimlendirme Standartına uygun bir şekilde oluşturulmalıdır."


    ''' <summary>
    ''' Opens the material-entry form for walls touching the ground. kokDugumIndex is passed through
    ''' unchanged as GirdiTipi, and __Page 4 marks this element for the rest of AnaForm.
    ''' </summary>
    Public Sub Duvar_3_4(ByVal kokDugumIndex As Integer)


        __Page = 4

        ' Because the field is cleared first, the check below is always true, so every call builds
        ' a fresh Malzeme and the earlier reference is dropped.
        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        ' AnaForm must be an MDI container, or WinForms throws when MdiParent is set.
        Me.frmMalzeme.MdiParent = Me
        'Duvarlar topraga temasEden girdilerindan sorulmaz diye bu şekilde ayarlıyoruz.
        Me.frmMalzeme.chkHavalandirma.Enabled = False
        'Uygunsuzsa bu bi değerde soruyor olması lazım
        Me.frmMalzeme.chkHavalandirma.Checked = False
        ' Unchecked as well as hidden and disabled, so any code reading Checked sees False for
        ' this element.
        Me.frmMalzeme.chkHavalandirma.Visible = False
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.ekIndex = 1
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.DuvarTopragaTemasEden
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_DuvarTopragaTemasEden
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_DuvarTopragaTemasEdenAU
        'dsVeriASM objesini artık kullanmıyoruz. Bu nedenle oluşturmuyoruz.
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
        ' Walls use the vertical panel. The ceiling and floor methods show the horizontal one
        ' instead.
        Me.frmMalzeme.pnlDikey.Visible = True
        Me.frmMalzeme.pnlYatay.Visible = False
        ' No saved list yet, so a new one is started. Area and U boxes begin empty and SetAlanU
        ' fills them, so the user does not have to type them.
        If Me.frmMalzeme.dsVeri.Tables.Count = 0 Then
            Me.frmMalzeme.txtAlan.Text = ""
            Me.frmMalzeme.txtUDegeri.Text = ""
            Me.frmMalzeme.btnListeSil.Enabled = True
            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.TableListeAdiDondur()

            Me.frmMalzeme.GridStyleOlustur(False)
            ' This is read after GridStyleOlustur(False), so the label shows however many tables
            ' that call left in dsVeri, not the literal 1 set above.
            Me.frmMalzeme.lblCount.Text = Me.frmMalzeme.dsVeri.Tables.Count
            'kullanıcının yazı kutularını doldurması gerekmez.
            Me.frmMalzeme.SetAlanU()

        Else

            Me.frmMalzeme.txtListeAdi.Text = Me.frmMalzeme.dsVeri.Tables.Item(0).TableName
            ' Any of these can throw: no AU table, no row, a missing column, or a DBNull value
            ' (its ToString is "", which CDbl rejects). In every such case both boxes are cleared
            ' and setup carries on.
            Try
                Me.frmMalzeme.txtAlan.Text = Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("Alan").ToString

                ' Values below 1 go through Format and back through CDbl, which drops the extra
                ' leading zero that "0#" pads in. For example, 0.4567 formats to "00.457", and
                ' CDbl turns that into 0.457, shown as "0.457". Both CDbl and Format follow the
                ' current culture's decimal separator.
                If CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString) < 1 Then
                    Me.frmMalzeme.txtUDegeri.Text = CDbl(Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "0#.###"))
                Else
                    ' Values of 1 or more are rounded to at most three decimals, e.g. 1.23456
                    ' gives "1.235".
                    Me.frmMalzeme.txtUDegeri.Text = Format(CDbl(Me.frmMalzeme.dsVeriAU.Tables(0).Rows(0).Item("HesaplananU").ToString), "#.###")
                End If

            Catch ex As Exception
                Me.frmMalzeme.txtAlan.Text = ""
                Me.frmMalzeme.txtUDegeri.Text = ""
            End Try
            Me.frmMalzeme.GridStyleOlustur(True)

        End If

        Me.frmMalzeme.FormDuzenle()

        ' The form starts on the first table. Forward is offered only when a second table exists.
        ' With one table, both directions are disabled. With more than one, btnGeri is left as the
        ' new form sets it.
        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' This needs a table at index 0. If dsVeri started empty, the branch above must have left
        ' one in it, or this line throws.
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        'Hesaplanan Değerler Yazı kutusuna yukarıda okunduğu için  dataTabloAU ve ASM dataTablolarını aktarmaya gerek yoktur. 
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.DigerTablolardaDonatiliVarMi()
        ' The copied material grid is handed over only when it has exactly four columns. Otherwise
        ' dtKopyalananMlz keeps whatever the new form starts with. The ceiling and floor methods
        ' pass it with no check.
        If Me._SaveFile.MlzGridCopy.Columns.Count = 4 Then
            Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        End If
        ' Show is non-modal, so this method returns while the form stays open.
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Same setup as Duvar_3_4 for a ceiling open above (__Page 5). Here the ventilation option is
    ''' offered, the horizontal panel is used, and ASM data is also passed.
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
        Me.frmMalzeme.chkHavalandirma.Visible = True

        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TavanUzeriAcik
        Me.frmMalzeme.ekIndex = 1
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TavanUzeriAcik
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TavanUzeriAcikAU
        ' Unlike the wall element, this one has a separate ASM set that goes to the form.
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TavanUzeriAcikASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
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


        Me.frmMalzeme.FormDuzenle()

        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        ' Called after FormDuzenle and the navigation buttons, once dsVeri holds its tables, as in
        ' every ceiling and floor method.
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Setup for a ceiling under a used attic (__Page 6), following the same steps as Tavan_1_5
    ''' with its own save-file sets.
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
        Me.frmMalzeme.chkHavalandirma.Visible = True

        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TavanCatiliKullanilan
        Me.frmMalzeme.ekIndex = 1
        'Question5'in VeriTablosuna ekleyecek
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TavanCatiliKullanilan
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TavanCatiliKullanilanAU
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TavanCatiliKullanilanASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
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


        Me.frmMalzeme.FormDuzenle()



        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Setup for a ceiling under an unused attic (__Page 7), following the same steps as Tavan_1_5
    ''' with its own save-file sets.
    ''' </summary>
    Public Sub Tavan_3_7(ByVal kokDugumIndex As Integer)
        'Catı arası Kullanılmayan -----> Question5
        __Page = 7

        Me.frmMalzeme = Nothing
        If Me.frmMalzeme Is Nothing Then
            Me.frmMalzeme = New Malzeme
        End If
        Me.frmMalzeme.MdiParent = Me


        Me.frmMalzeme.chkHavalandirma.Enabled = True
        Me.frmMalzeme.chkHavalandirma.Visible = True
        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TavanCatiliKullanilmayan
        Me.frmMalzeme.ekIndex = 1
        'Question5'in VeriTablosuna ekleyecek
        Me.frmMalzeme.dsVeri = Me._SaveFile.Malzeme_TavanCatiliKullanilmayan
        Me.frmMalzeme.dsVeriAU = Me._SaveFile.Malzeme_TavanCatiliKullanilmayanAU
        Me.frmMalzeme.dsVeriASM = Me._SaveFile.Malzeme_TavanCatiliKullanilmayanASM
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        Me.frmMalzeme.IlceID = Me._SaveFile._Proje_cmbilceID
        'lblCount değeri  Olulşturulacak tabloyu gösterir..
        'Örnek olarak birinci tablo üzerindeki sayfadaysak 1 olur.
        Me.frmMalzeme.lblCount.Text = 1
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

        Me.frmMalzeme.FormDuzenle()



        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub

    ''' <summary>
    ''' Setup for a floor open to outside air (__Page 8). Ventilation is switched off as for walls,
    ''' but the horizontal panel and ASM data are used as for ceilings.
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
        Me.frmMalzeme.chkHavalandirma.Checked = False
        Me.frmMalzeme.chkHavalandirma.Visible = False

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
        Me.frmMalzeme.FormDuzenle()


        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True

        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy
        Me.frmMalzeme.Show()

    End Sub


    ''' <summary>
    ''' Setup for a floor next to an unheated indoor space (__Page 9). Ventilation handling is the
    ''' same as in Taban_1_8.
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
        ' Unchecked as well as hidden and disabled, so any code reading Checked sees False for
        ' this floor.
        Me.frmMalzeme.chkHavalandirma.Checked = False
        Me.frmMalzeme.chkHavalandirma.Visible = False


        Me.frmMalzeme.GirdiTipi = kokDugumIndex
        Me.frmMalzeme.YapiKismi = GirdiKisimlari.TabanIsitilmayanIcOrtamaBitisik
        Me.frmMalzeme.ekIndex = 1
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

        Me.frmMalzeme.FormDuzenle()


        If Me.frmMalzeme.dsVeri.Tables.Count > 1 Then
            Me.frmMalzeme.btnIleri.Enabled = True
        Else
            Me.frmMalzeme.btnIleri.Enabled = False
            Me.frmMalzeme.btnGeri.Enabled = False
        End If
        Me.frmMalzeme.ChkAsmolenAyarla()
        Me.frmMalzeme.KesitGoruntuleriAyarla(Me.frmMalzeme.dsVeri.Tables(0))
        'Hesaplanan Değerler Yazı kutusuna yukarıda okunduğu için  dataTabloAU ve ASM dataTablolarını aktarmaya gerek yoktur. 
        Me.frmMalzeme.WindowState = FormWindowState.Maximized
        Me.frmMalzeme.dtKopyalananMlz = Me._SaveFile.MlzGridCopy

        Me.frmMalzeme.Show()


    End Sub


#End Region


End Class
