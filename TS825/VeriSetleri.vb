''' <summary>
''' The data sets of the reports. A report builder adds its own filled table to the set and hands
''' Tables(1) to the report, so each set holds its one designed table at index 0.
''' </summary>
Public Class ds_yogusma
    Inherits DataSet

    ''' <summary>
    ''' The Glaser chart points of rptGrafik: Sd, then P and Ps of every month. Rows are written by
    ''' column number and the charts read the columns by name, so the order matters.
    ''' </summary>
    Public ReadOnly YogusmaIndex As DataTable = Tables.Add("YogusmaIndex")

    Public Sub New()
        For Each Ad As String In Split("Sd POcak PsOcak PSubat PsSubat PMart PsMart PNisan PsNisan PMayis PsMayis PHaziran PsHaziran PTemmuz PsTemmuz PAgustos PsAgustos PEylul PsEylul PEkim PsEkim PKasim PsKasim PAralik PsAralik")
            YogusmaIndex.Columns.Add(Ad, GetType(Double))
        Next
    End Sub
End Class

''' <summary>
''' Çizelge 3 of a condensation period: YuzeyAdi and a Td/Ps column pair (AySatir) per month, as
''' Yogusma's dtCizelge3RPT tables are built.
''' </summary>
Public Class CizelgeVeriSeti
    Inherits DataSet

    Public Sub New(ByVal TabloAdi As String, ByVal AySatirSayisi As Integer)
        With Tables.Add(TabloAdi)
            .Columns.Add("YuzeyAdi", GetType(String))
            For i As Integer = 1 To AySatirSayisi
                .Columns.Add("AySatir" & i, GetType(String))
            Next
        End With
    End Sub
End Class

Public Class DSCizelge3Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge3Ay", 6)
    End Sub
End Class

Public Class DSCizelge4Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge4Ay", 8)
    End Sub
End Class

Public Class DSCizelge5Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge5Ay", 10)
    End Sub
End Class

Public Class DSCizelge6Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge6Ay", 12)
    End Sub
End Class

Public Class DSCizelge7Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge7Ay", 14)
    End Sub
End Class

''' <summary>The 8-month sheet.</summary>
Public Class DSCizelge3
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge8Ay", 16)
    End Sub
End Class

Public Class DSCizelge9Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge9Ay", 18)
    End Sub
End Class

Public Class DSCizelge10Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge10Ay", 20)
    End Sub
End Class

Public Class DSCizelge11Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge11Ay", 22)
    End Sub
End Class

Public Class DSCizelge12Ay
    Inherits CizelgeVeriSeti
    Public Sub New()
        MyBase.New("Cizelge12Ay", 24)
    End Sub
End Class

''' <summary>The payback table of Amortisman: year, insulation cost, savings.</summary>
Public Class ds_amortisman
    Inherits DataSet

    Public Sub New()
        With Tables.Add("Amortisman")
            .Columns.Add("Yil", GetType(Integer))
            .Columns.Add("Yalitim", GetType(Double))
            .Columns.Add("Tasarruf", GetType(Double))
        End With
    End Sub
End Class

''' <summary>The monthly heating energy table (EK tables) that Cizelge1Fonksiyonu fills.</summary>
Public Class DsIsiIhtiyaci
    Inherits DataSet
    Public Sub New()
        Tables.Add("IsiIhtiyaci")
    End Sub
End Class

''' <summary>The building components' layer table of the EK report.</summary>
Public Class DsAnaCizelgeSeti
    Inherits DataSet
    Public Sub New()
        Tables.Add("AnaCizelge")
    End Sub
End Class

''' <summary>The sub report of the EK report.</summary>
Public Class DsAnaSubReport
    Inherits DataSet
    Public Sub New()
        Tables.Add("SubReport")
    End Sub
End Class

''' <summary>The wall cross-sections of page 27.</summary>
Public Class DsDuvarKesit
    Inherits DataSet
    Public Sub New()
        Tables.Add("DuvarKesit")
    End Sub
End Class

''' <summary>The roof and floor cross-sections of page 27.</summary>
Public Class DsKesitTavanTaban
    Inherits DataSet
    Public Sub New()
        Tables.Add("KesitTavanTaban")
    End Sub
End Class
