Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report classes. Each declares the formula fields that its builder sets by name; the report
''' viewer shows their texts and the rows handed to SetDataSource.
''' </summary>
Public Class RptProjeBilgileri
    Inherits ReportDocument
    Public Sub New()
        MyBase.New(Split("fldSahibi fldKullanmaAmaci fldKatAdedi fldIli fldIlcesi fldMahallesi fldSokagi fldPafta fldAda fldParsel fldAdiSoyadi fldUnvani fldSicilNo fldKurulusu fldImza"))
    End Sub
End Class

Public Class rptisibelgesi
    Inherits ReportDocument
    Public Sub New()
        MyBase.New(Split("PrjNo AdaParsel BinaTanimi CaddeBinaNo SemtIlceIl YakitTuru Yakit Us QUssuM2 QUssuM3 QM2 QM3 YakitMiktari Atoplam VBrutDegeri ABoluV AnDegeri"))
    End Sub
End Class

Public Class rptIsitmaEnerjisi
    Inherits ReportDocument
    Public Sub New()
        MyBase.New(Split("An Vbrut QUssu AToplamVbrut BelgeTip Formul AToplam IslikDegeri a12"))
    End Sub
End Class

Public Class rpt_amortisman
    Inherits ReportDocument
    Public Sub New()
        MyBase.New("txt1")
    End Sub
End Class

''' <summary>Shown in Yogusma's viewers before a component is chosen.</summary>
Public Class rptBosCizelge
    Inherits ReportDocument
End Class

Public Class rptKesitDuvar
    Inherits ReportDocument
End Class

Public Class RptKesitTavan
    Inherits ReportDocument
End Class

''' <summary>
''' Çizelge 3 of a condensation period: the note Msj, the Ti message Mesaj and a month header per
''' Td/Ps column pair (the 11 and 12 month sheets have two headers more).
''' </summary>
Public Class CizelgeRaporu
    Inherits ReportDocument

    Public Sub New(Optional ByVal FormulAdlari As String = "Msj Mesaj Ay1 Ay2 Ay3 Ay4 Ay5 Ay6 Ay7 Ay8 Ay9 Ay10")
        MyBase.New(Split(FormulAdlari))
    End Sub
End Class

Public Class RptCizelge3Ay
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge4Ay
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge5Ay
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge6Ay
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge7Ay
    Inherits CizelgeRaporu
End Class

''' <summary>The 8-month sheet.</summary>
Public Class RptCizelge3
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge9Ay
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge10Ay
    Inherits CizelgeRaporu
End Class

Public Class RptCizelge11Ay
    Inherits CizelgeRaporu
    Public Sub New()
        MyBase.New("Msj Mesaj Ay1 Ay2 Ay3 Ay4 Ay5 Ay6 Ay7 Ay8 Ay9 Ay10 Ay11 Ay12")
    End Sub
End Class

Public Class RptCizelge12Ay
    Inherits RptCizelge11Ay
End Class
