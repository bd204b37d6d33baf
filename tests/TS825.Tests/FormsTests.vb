Imports TS825

' Rules of the forms that the program opens: room height page (15), heat bridges (21) and the
' window U dialog of the window page.
Public Class FormsTests

    <Fact>
    Public Sub OdaYuksekligi_QLimitFollowsTheAVBandAndHeight_HhFromVolume()
        ' Region 3: m2 formula 2 is 77,7 x A/V + 37,3; A/V up to 0,2 and from 1,05 take the fixed values.
        Assert.Equal(76.15, OdaYuksekligi.QSinirDegeri(3, False, 0.5), 2)
        Assert.Equal(52.84, OdaYuksekligi.QSinirDegeri(3, False, 0.1), 2)
        Assert.Equal(118.89, OdaYuksekligi.QSinirDegeri(3, False, 1.2), 2)
        Assert.Equal(24.39, OdaYuksekligi.QSinirDegeri(3, True, 0.5), 2)
        ' Hh = 0,33 x nh x 0,8 x V brüt.
        Assert.Equal(211.2, OdaYuksekligi.HhHesapla(0.8, 1000), 6)
    End Sub

    <Fact>
    Public Sub IsiKoprusu_SavedEntriesGiveTheSumAndTheChoicesBack()
        Dim frm As New IsiKoprusu
        frm.DegerleriYukle("A | 0,5 | 10 | 5##B | 0,25 | 4 | 1", "1::False::True::False::False")
        Assert.Equal(6.0, frm.IsiKoprusuGetir(), 6)
        Assert.Equal("A | 0,5 | 10 | 5##B | 0,25 | 4 | 1", frm.ListBoxStringGetir())
        Assert.Equal("1::False::True::False::False", frm.OtherStringGetir())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub PencereManuel_WindowUFromGlazingAndFrame()
        ' 4-12-4 glazing with argon gives Ug 2,7; with an uninsulated metal frame the window U is 3,6.
        Dim Ug As Double = Math.Round(IK_TNM.TanimFonksiyonlari.UhGetir(4, 2), 2)
        Assert.Equal(2.7, Ug, 2)
        Assert.Equal(3.6, PencereManuel.PencereUBul(3, Ug), 6)
        Assert.Equal(4.7, PencereManuel.PencereUBul(1, 5.8), 6)
    End Sub

End Class
