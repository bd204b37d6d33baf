Imports IK_TNM

' The material list of the Malzeme form: codes and tags of its rows.
Public Class MalzemeFonksiyonlariTests

    <Fact>
    Public Sub TagOlustur_RightAlignsFourFields()
        ' Each number is right-aligned in a four-character field, so 12 becomes "  12" and 3
        ' becomes "   3".
        Assert.Equal("  12   3   0   2", MalzemeFonksiyonlari.TagOlustur(12, 3, 0, 2))
    End Sub

    <Fact>
    Public Sub KodIDGetir_CopiesIdAndCodeOfEveryRow()
        Dim dt As New DataTable
        dt.Columns.Add("MalzemeID", GetType(Integer))
        dt.Columns.Add("Kod", GetType(String))
        dt.Rows.Add(5, "1.1")
        dt.Rows.Add(7, "1.2")
        ' One MalzemeKod per row, in row order, with ID taken from MalzemeID and Kod from Kod.
        Dim a As MalzemeFonksiyonlari.MalzemeKod() = MalzemeFonksiyonlari.KodIDGetir(dt)
        Assert.Equal(5, a(0).ID)
        Assert.Equal("1.2", a(1).Kod)
    End Sub

End Class
