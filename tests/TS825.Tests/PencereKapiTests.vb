Imports System.Globalization
Imports System.Threading
Imports TS825

' Windows and doors (pages 11-14): the Pencere and Kapi forms.
Public Class PencereKapiTests

    ''' <summary>
    ''' Sets tr-TR before loading so that texts such as "2,1" parse with a decimal comma, then
    ''' raises the protected OnLoad through reflection, which runs the Load handlers without showing
    ''' the form.
    ''' </summary>
    Private Shared Sub Yukle(ByVal frm As Form)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Cagir(frm, "OnLoad", EventArgs.Empty)
    End Sub

    ' A window picked from the TS 825 table: frame row 0, double glazing with a 9 mm gap.
    Private Shared Function PencereAc() As Pencere
        Dim frm As New Pencere
        Yukle(frm)
        ' The area is typed before the cell is picked, so the row HucreSec writes already carries
        ' A = 2.
        Bul(frm, "txtAlan").Text = "2"
        frm.HucreSec(0, 3)
        Return frm
    End Function

    <Fact>
    Public Sub PencereKapi_EntriesAreStoredInTheProject_AndShownWhenThePageOpensAgain()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Dim ana As New AnaForm
        ana.YeniProjeyeHazirlikYap()
        ana.Pencere_1_11()
        ' The page just opened is the last MDI child.
        Dim p As Pencere = ana.MdiChildren.Last()
        Yukle(p)
        Bul(p, "txtAlan").Text = "2"
        p.HucreSec(0, 3)
        With p.dsPencere.Tables("Dış Pencere1").Rows(0)
            ' U is grid cell (0, 3) converted to Double, and Sutun records the picked column.
            Assert.Equal(New Object() {2.0, CDbl(CType(Bul(p, "dg"), DataGrid)(0, 3)), 3}, New Object() {.Item("A"), .Item("U"), .Item("Sutun")})
        End With
        Assert.Equal("Çift Camlı Pencere - Araboşluk genişliği <= 9", Bul(p, "lblCam").Text)

        ana.Kapi_1_13()
        Dim k As Kapi = ana.MdiChildren.Last()
        Yukle(k)
        Dim lw As ListView = Bul(k, "lwKapi")
        ' Under tr-TR the comma makes this 2.1, as the check below shows.
        Bul(k, "txtAlan").Text = "2,1"
        ' Mono's list keeps a selection only once its window exists.
        Dim Pencere As IntPtr = lw.Handle
        ' UDegeriAta stores the area and the selected item's second column as U, which are exactly
        ' the two values of the row.
        lw.Items(1).Selected = True
        k.UDegeriAta()
        Assert.Equal(New Object() {2.1, CDbl(lw.Items(1).SubItems(1).Text)}, k.dsKapi.Tables("Dış Kapı1").Rows(0).ItemArray)

        ' Both pages opened again keep their sets and show the first entry.
        ana.Pencere_1_11()
        Dim p2 As Pencere = ana.MdiChildren.Last()
        Yukle(p2)
        ' Reopening hands the page the same data set object, not a copy.
        Assert.Same(p.dsPencere, p2.dsPencere)
        ' The U shown, 3, is the value of grid cell (0, 3) stored earlier.
        Assert.Equal("2|3", Bul(p2, "txtAlan").Text & "|" & Bul(p2, "txtUDegeri").Text)
        ana.Kapi_1_13()
        Dim k2 As Kapi = ana.MdiChildren.Last()
        Yukle(k2)
        Assert.Equal("2,1", Bul(k2, "txtAlan").Text)
    End Sub

    <Fact>
    Public Sub Pencere_Load_InnerWindowsEnableForwardFromTheirOwnSet()
        Using frm As New Pencere
            ' Index 1 works on dsIstPencere, which holds two windows while dsPencere holds one, so
            ' forward is enabled only if the count comes from the inner set.
            frm.pncdugumIndex = 1
            frm.dsPencere.Tables.Add("Dış Pencere1")
            frm.dsIstPencere.Tables.Add("Isıt.Ic.Ort.Pencere1")
            frm.dsIstPencere.Tables.Add("Isıt.Ic.Ort.Pencere2")
            Yukle(frm)
            Assert.True(Bul(frm, "btnIleri").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Pencere_TypedUValue_IsDescribedAsTheDesignersOnBackAndForward()
        For Dugum As Integer = 0 To 1
            Using frm As New Pencere
                frm.pncdugumIndex = Dugum
                Yukle(frm)
                ' Windows 1 and 3 get a typed U value, window 2 one from the table.
                For Each Alan As String In New String() {"3", "2", "4"}
                    ' The first window exists after loading, and the second and third are added
                    ' with btnEkle.
                    If Alan <> "3" Then Cagir(frm, "btnEkle_Click", Nothing, EventArgs.Empty)
                    Bul(frm, "txtAlan").Text = Alan
                    If Alan = "2" Then
                        frm.HucreSec(0, 3)
                    Else
                        Bul(frm, "txtUDegeri").Text = "1,8"
                        Cagir(frm, "txtUDegeri_Leave", Nothing, EventArgs.Empty)
                    End If
                Next
                ' Two steps back reach window 1. Its typed U is labelled as the designer's and the
                ' glazing label is empty, though window 2 set that label from the table.
                Cagir(frm, "btnGeri_Click", Nothing, EventArgs.Empty)
                Cagir(frm, "btnGeri_Click", Nothing, EventArgs.Empty)
                Assert.Equal("3|Tasarımcı tarafından tanımlanmıştır.|", Bul(frm, "txtAlan").Text & "|" & Bul(frm, "lblPencere").Text & "|" & Bul(frm, "lblCam").Text)
                Cagir(frm, "btnIleri_Click", Nothing, EventArgs.Empty)
                Cagir(frm, "btnIleri_Click", Nothing, EventArgs.Empty)
                Assert.Equal("4|Tasarımcı tarafından tanımlanmıştır.|", Bul(frm, "txtAlan").Text & "|" & Bul(frm, "lblPencere").Text & "|" & Bul(frm, "lblCam").Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub Pencere_AreaEdit_KeepsTheWindowsNameImageAndCell()
        Using frm As Pencere = PencereAc()
            ' A second window gets its own cell, so the edit below works on Tables(1).
            Cagir(frm, "btnEkle_Click", Nothing, EventArgs.Empty)
            Bul(frm, "txtAlan").Text = "2"
            frm.HucreSec(1, 3)
            Bul(frm, "txtAlan").Text = "2,5"
            ' Leaving the area box rewrites only A. U still matches cell (1, 3), and the other
            ' values, ending with that cell, stay as HucreSec set them.
            Cagir(frm, "txtAlan_Leave", Nothing, EventArgs.Empty)
            Assert.Equal(New Object() {2.5, CDbl(CType(Bul(frm, "dg"), DataGrid)(1, 3)), 1, "Dış Pencere2", 1, 3}, frm.dsPencere.Tables(1).Rows(0).ItemArray)
        End Using
    End Sub

End Class
