' Computes a monthly condensed-water value for each month from pressure data and stores it in
' YogusanSuKutlesi, and also builds the empty column layouts of the report tables.
' YogusmaSuyuKutlesiHesapla drives the work. It first uses BaslangicAyiDondur to see whether any
' month qualifies at all, and TekCiftDondur (through NoktaYuzeyselMI and SDIndisDegeriDondur) to
' choose between the two-point formula and the single-point or surface formulas. It then reads PI
' and PD through HesaplananPI_PDGetir and saturation pressures through NoktaPsDondur or
' PIBuharlasmaGetir. State is shared through form members: KumalatifSD, whose last element serves
' as the total; dtNoktalar, whose rows follow KumalatifSD positions and hold two columns per
' month; SatirIndeks; AylikSuKutlesiParametreleri; the monthly Td and Ps arrays; and SabitCarpan.
' These must all be filled before the calculation runs, and each table builder must run once,
' before any rows are added.
Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Sets YogusmaVarMi, YogusmaBaslangicAyi and TekNoktaMiCiftNoktaMi as side effects. It fills
    ''' YogusanSuKutlesi for all twelve months only when some start month exists, and otherwise
    ''' leaves that array as it was.
    ''' </summary>
    Public Sub YogusmaSuyuKutlesiHesapla()
        Dim _SDMaxYogusma As Double
        Dim _PsPD As Double
        Dim _PsPI As Double
        Dim _PD As Double
        Dim _PI As Double
        Dim _SD1 As Double
        Dim _SD2 As Double
        Dim i As Integer

        ' The flag is raised before any check and is cleared only on the no-start-month path
        ' below.
        YogusmaVarMi = True

        ' The last KumalatifSD element is passed to every formula as the total. An empty array
        ' makes UBound return -1, and this index then fails.
        _SDMaxYogusma = KumalatifSD(UBound(KumalatifSD))
        YogusmaBaslangicAyi = BaslangicAyiDondur()
        ' TekCiftDondur returns 0 as soon as a month with SatirIndeks above 1 has NoktaYuzeyselMI
        ' True, and that 0 makes this flag False, which sends every month to the two-point branch.
        ' Its -1 makes the flag True.
        TekNoktaMiCiftNoktaMi = IIf(TekCiftDondur() = 0, False, True)


        ' 100 is the value BaslangicAyiDondur returns when none of the months it scans has
        ' SatirIndeks above 0.
        If Not YogusmaBaslangicAyi = 100 Then

            ' Both points are read once, outside the loop, so all twelve months use the same SD1
            ' and SD2 pair.
            _SD1 = IlkNoktayiDondur()
            _SD2 = IkinciNoktayiDondur()

            ' Every month from 0 to 11 is computed, not only the months from YogusmaBaslangicAyi
            ' onward.
            For i = 0 To 11


                If TekNoktaMiCiftNoktaMi Then 'True -> Tek Nokta var ise === False -> Çift nokta var ise'ayrı hesaplama yap
                    _PI = HesaplananPI_PDGetir(i, "PI")
                    _PD = HesaplananPI_PDGetir(i, "PD")
                    'Tek nokta da yağmurdan mı kardan mı yağdığını bilmediğimizden
                    'Fark için konulmuş bir kısıt : bir nokta kullanıyorsak ve nokta SD = 0 ise tek noktada destek varmış gibi yolla
                    If AylikSuKutlesiParametreleri(i, 4) > 0 Then 'SD = 0 ise
                        ' A positive column 4 in the month's parameters selects the surface
                        ' formula. That formula takes the saturation pressure at SD1 and the one
                        ' at SD2, both read from dtNoktalar.
                        _PsPD = NoktaPsDondur(_SD1, i)
                        _PsPI = NoktaPsDondur(_SD2, i)
                        ' Only column 0 is written here and in the single-point path. Column 1 is
                        ' written only in the two-point branch, so on these paths it keeps any
                        ' earlier value.
                        YogusanSuKutlesi(i, 0) = YuzeyselYogusmaHesaplamaFormulu(_PI, _PD, _SD1, _SD2, _SDMaxYogusma, _PsPD, _PsPI)
                    Else
                        _PsPD = NoktaPsDondur(_SD1, i)
                        ' Column 3 decides where the single-point saturation pressure comes from:
                        ' a positive value takes it from dtNoktalar, while zero or a negative
                        ' value takes it from the month's PsArrAylikHesaplanan array.
                        If AylikSuKutlesiParametreleri(i, 3) > 0 Then
                            YogusanSuKutlesi(i, 0) = TekNoktaHesaplamaFormulu(_PI, _PD, _SD1, _SDMaxYogusma, _PsPD)
                        Else
                            YogusanSuKutlesi(i, 0) = TekNoktaHesaplamaFormulu(_PI, _PD, _SD1, _SDMaxYogusma, PIBuharlasmaGetir(_SD1, i))
                        End If
                    End If
                Else 'Yukarıda yapılan bir kısıt ile yapılan aynı kodlanmakta ancak SD = 0 durumundan kaçınılmaktadır

                    _PI = HesaplananPI_PDGetir(i, "PI")
                    _PD = HesaplananPI_PDGetir(i, "PD")
                    _PsPD = NoktaPsDondur(_SD1, i)
                    _PsPI = NoktaPsDondur(_SD2, i)

                    ' Passing True gives the first-point result (column 0) and False gives the
                    ' second-point result (column 1). Both calls share the same inputs, so their
                    ' sum equals the surface formula's result for those inputs.
                    YogusanSuKutlesi(i, 0) = IkiNoktaYogusmaFormulu(True, _SD1, _SD2, _PI, _PD, _SDMaxYogusma, _PsPD, _PsPI)
                    YogusanSuKutlesi(i, 1) = IkiNoktaYogusmaFormulu(False, _SD1, _SD2, _PI, _PD, _SDMaxYogusma, _PsPD, _PsPI)
                End If

            Next

            ' The result tab is shown only when a start month exists. The no-start-month path does
            ' not hide it.
            tbpSonuc.Visible = True

        Else
            YogusmaVarMi = False
        End If
    End Sub

    ''' <summary>
    ''' Finds Sdx in KumalatifSD by exact Double equality and uses that position as the dtNoktalar
    ''' row. When there is no match, _SDx stays 0 and the first row is read.
    ''' </summary>
    Private Function NoktaPsDondur(ByVal Sdx As Double, ByVal index As Integer) As Double
        'Noktanın en yakın doyma basıncı düsürülmektedir. (0,4,8,12,16)
        Dim _SDx As Integer
        Dim i As Integer

        For i = 0 To UBound(KumalatifSD)
            If KumalatifSD(i) = Sdx Then
                _SDx = i
                Exit For
            End If
        Next

        ' Month columns come in pairs, and this reads the even one: month 0 gives column 2 and
        ' month 11 gives column 24. The odd column just before it (2i+1) is the one
        ' HesaplananPI_PDGetir reads. CDbl throws if the cell is DBNull or not numeric.
        Return CDbl(dtNoktalar.Rows(_SDx).Item((index * 2) + 2))
    End Function

#Region "En Son Eklenen Arraylist"


    ''' <summary>
    ''' Gives the calculated saturation pressure at the layer whose cumulative SD is _SD, for month
    ''' _Indis. It is the single-point fallback when column 3 of the month's parameters is not
    ''' positive.
    ''' </summary>
    Public Function PIBuharlasmaGetir(ByVal _SD As Double, ByVal _Indis As Integer) As Double
        Dim i, _SDMalzeme As Integer
        Dim _Sonuc As Double

        ' This uses the same lookup as NoktaPsDondur: the first exact match wins, and a missing SD
        ' falls back to position 0.
        For i = 0 To UBound(KumalatifSD)
            If KumalatifSD(i) = _SD Then
                _SDMalzeme = i
                Exit For
            End If
        Next

        ' A month index outside 0 to 11 matches no case, so the function returns 0.
        Select Case _Indis
            Case 0 : _Sonuc = PsArrAylikHesaplananOcak(_SDMalzeme)
            Case 1 : _Sonuc = PsArrAylikHesaplananSubat(_SDMalzeme)
            Case 2 : _Sonuc = PsArrAylikHesaplananMart(_SDMalzeme)
            Case 3 : _Sonuc = PsArrAylikHesaplananNisan(_SDMalzeme)
            Case 4 : _Sonuc = PsArrAylikHesaplananMayis(_SDMalzeme)
            Case 5 : _Sonuc = PsArrAylikHesaplananHaziran(_SDMalzeme)
            Case 6 : _Sonuc = PsArrAylikHesaplananTemmuz(_SDMalzeme)
            Case 7 : _Sonuc = PsArrAylikHesaplananAgustos(_SDMalzeme)
            Case 8 : _Sonuc = PsArrAylikHesaplananEylul(_SDMalzeme)
            Case 9 : _Sonuc = PsArrAylikHesaplananEkim(_SDMalzeme)
            Case 10 : _Sonuc = PsArrAylikHesaplananKasim(_SDMalzeme)
            Case 11 : _Sonuc = PsArrAylikHesaplananAralik(_SDMalzeme)
        End Select

        Return _Sonuc
    End Function


#End Region


    ''' <summary>
    ''' "PD" reads the first dtNoktalar row and "PI" reads the last one, both at column 2*AyID+1;
    ''' for example, AyID 5 reads column 11. Any other string matches neither test, and the function
    ''' returns 0.
    ''' </summary>
    Public Function HesaplananPI_PDGetir(ByVal AyID As Integer, ByVal PID As String) As Double
        'Dışarı aktarıldığında hangi ayın yağmur ve kar verilerini gönderecek onu ayarlıyor bu fonksiyon

        Dim dblPI As Double
        If PID = "PD" Then
            dblPI = CDbl(dtNoktalar.Rows.Item(0).Item(AyID + AyID + 1).ToString)
        End If

        If PID = "PI" Then
            dblPI = CDbl(dtNoktalar.Rows.Item(dtNoktalar.Rows.Count - 1).Item(AyID + AyID + 1).ToString)
        End If

        Return dblPI
    End Function

    ''' <summary>
    ''' Returns a Double used as a flag: 0 on the first qualifying month, -1 when none qualifies.
    ''' Months whose SatirIndeks is 1 or less are skipped without calling NoktaYuzeyselMI.
    ''' </summary>
    Public Function TekCiftDondur() As Double
        Dim i As Integer

        For i = 0 To 11
            If SatirIndeks(i) > 1 Then
                If NoktaYuzeyselMI(i) Then Return 0
            End If
        Next

        Return -1

    End Function


    ''' <summary>
    ''' Reads the month's two SD values from columns 1 and 2 of AylikSuKutlesiParametreleri and
    ''' compares their positions in KumalatifSD. For example, positions 3 and 4 give False and
    ''' positions 3 and 5 give True. If SD1 is missing (1000) and SD2 is at position 2, the
    ''' difference is -998, so the result is True.
    ''' </summary>
    Public Function NoktaYuzeyselMI(ByVal AyIndis As Integer) As Boolean
        'True -> SD=0 Tek Nokta 
        'False -> SD>0 veya Nokta>1

        Dim SD1Indis, SD2Indis As Integer
        Dim _SD1, _SD2 As Double
        Dim Noktadurumu As Boolean


        _SD1 = AylikSuKutlesiParametreleri(AyIndis, 1)
        _SD2 = AylikSuKutlesiParametreleri(AyIndis, 2)

        SD1Indis = SDIndisDegeriDondur(_SD1)
        SD2Indis = SDIndisDegeriDondur(_SD2)

        ' When SD2 is not found, Noktadurumu keeps its default value of False, whatever SD1 is.
        If SD2Indis <> 1000 Then
            If SD2Indis - SD1Indis = 1 Then
                Noktadurumu = False
            Else
                Noktadurumu = True
            End If
        Else
        End If

        Return Noktadurumu

    End Function

    ''' <summary>
    ''' Returns element index of the month's TdArrAylikHesaplanan array. An AyID outside 0 to 11
    ''' reaches the end of the function without a Return, so it yields 0, while an index outside a
    ''' valid month's array throws.
    ''' </summary>
    Public Function TAraDegeriGetir(ByVal AyID As Integer, ByVal index As Integer) As Double

        Select Case AyID
            Case 0 : Return TdArrAylikHesaplananOcak(index)
            Case 1 : Return TdArrAylikHesaplananSubat(index)
            Case 2 : Return TdArrAylikHesaplananMart(index)
            Case 3 : Return TdArrAylikHesaplananNisan(index)
            Case 4 : Return TdArrAylikHesaplananMayis(index)
            Case 5 : Return TdArrAylikHesaplananHaziran(index)
            Case 6 : Return TdArrAylikHesaplananTemmuz(index)
            Case 7 : Return TdArrAylikHesaplananAgustos(index)
            Case 8 : Return TdArrAylikHesaplananEylul(index)
            Case 9 : Return TdArrAylikHesaplananEkim(index)
            Case 10 : Return TdArrAylikHesaplananKasim(index)
            Case 11 : Return TdArrAylikHesaplananAralik(index)

        End Select

    End Function


    ''' <summary>
    ''' Position of SD in KumalatifSD, with 0 returned when there is no match. That makes a missing
    ''' SD look the same as the first entry, whereas SDIndisDegeriDondur returns 1000 instead.
    ''' </summary>
    Public Function MalzemeSirasiGetir(ByVal SD As Double) As Integer
        Dim i, _SDMalzeme As Integer

        For i = 0 To UBound(KumalatifSD)
            If KumalatifSD(i) = SD Then
                _SDMalzeme = i
                Exit For
            End If
        Next

        Return _SDMalzeme
    End Function

    ''' <summary>
    ''' Scans month indexes in the order 8, 9, 10, 11, 0, 1, 2 (Eylül through Mart by AyAdiGetirTR)
    ''' and returns the first one whose SatirIndeks is positive. Months 3 to 7 are never checked.
    ''' For example, if SatirIndeks(8)=0 and SatirIndeks(9)=2, it returns 9.
    ''' </summary>
    Public Function BaslangicAyiDondur() As Integer
        If SatirIndeks(8) > 0 Then Return 8
        If SatirIndeks(9) > 0 Then Return 9
        If SatirIndeks(10) > 0 Then Return 10
        If SatirIndeks(11) > 0 Then Return 11
        If SatirIndeks(0) > 0 Then Return 0
        If SatirIndeks(1) > 0 Then Return 1
        If SatirIndeks(2) > 0 Then Return 2

        'Yağmuırsuz bir yıl olduğunu bildiren durum..
        Return 100

    End Function

    ' The last condensation month: BaslangicAyiDondur's months scanned from the other end.
    Public Function YogusmaBitisAyiGetir() As Integer
        ' Returns the same 100 value when nothing is found. For example, if only months 10 and 0
        ' are positive, the start month is 10 and this returns 0.
        If SatirIndeks(2) > 0 Then Return 2
        If SatirIndeks(1) > 0 Then Return 1
        If SatirIndeks(0) > 0 Then Return 0
        If SatirIndeks(11) > 0 Then Return 11
        If SatirIndeks(10) > 0 Then Return 10
        If SatirIndeks(9) > 0 Then Return 9
        If SatirIndeks(8) > 0 Then Return 8

        Return 100

    End Function

    ' Index of the SD in KumalatifSD; 1000 when it is not there.
    Public Function SDIndisDegeriDondur(ByVal SD As Double) As Integer
        ' The first exact match is returned. The 1000 below is the value NoktaYuzeyselMI tests for
        ' "not found".
        For i As Integer = 0 To UBound(KumalatifSD)
            If KumalatifSD(i) = SD Then Return i
        Next
        Return 1000
    End Function

    ''' <summary>
    ''' Index 0 is Ocak. An AyID outside 0 to 11 throws IndexOutOfRangeException.
    ''' </summary>
    Public Function AyAdiGetirTR(ByVal AyID As Integer) As String
        Return Split("Ocak|Şubat|Mart|Nisan|Mayıs|Haziran|Temmuz|Ağustos|Eylül|Ekim|Kasım|Aralık", "|")(AyID)
    End Function

    ' The month's temperature and saturation pressure at a surface.
    Public Function TdGetir(ByVal AyID As Integer, ByVal Yuzey As Integer) As Double
        ' Builds a new jagged array of the twelve month arrays on each call. An AyID or Yuzey out
        ' of range throws here, whereas TAraDegeriGetir returns 0 for a bad month.
        Dim TdAy()() As Double = {TdArrAylikHesaplananOcak, TdArrAylikHesaplananSubat, TdArrAylikHesaplananMart, TdArrAylikHesaplananNisan, TdArrAylikHesaplananMayis, TdArrAylikHesaplananHaziran, _
                                  TdArrAylikHesaplananTemmuz, TdArrAylikHesaplananAgustos, TdArrAylikHesaplananEylul, TdArrAylikHesaplananEkim, TdArrAylikHesaplananKasim, TdArrAylikHesaplananAralik}
        Return TdAy(AyID)(Yuzey)
    End Function

    ''' <summary>
    ''' For valid indexes, PsGetir(AyID, k) returns the same value as
    ''' PIBuharlasmaGetir(KumalatifSD(k), AyID) whenever k is the first position holding that SD.
    ''' </summary>
    Public Function PsGetir(ByVal AyID As Integer, ByVal Yuzey As Integer) As Double
        Dim PsAy()() As Double = {PsArrAylikHesaplananOcak, PsArrAylikHesaplananSubat, PsArrAylikHesaplananMart, PsArrAylikHesaplananNisan, PsArrAylikHesaplananMayis, PsArrAylikHesaplananHaziran, _
                                  PsArrAylikHesaplananTemmuz, PsArrAylikHesaplananAgustos, PsArrAylikHesaplananEylul, PsArrAylikHesaplananEkim, PsArrAylikHesaplananKasim, PsArrAylikHesaplananAralik}
        Return PsAy(AyID)(Yuzey)
    End Function


#Region "Hesaplamalar.."


    ''' <summary>
    ''' Returns SabitCarpan times the inflow term minus the outflow term, written
    ''' (PI-P)/(SDToplam-SD1) minus (P-PD)/SD1. For example, PI=1200, PD=600, SD1=2, SDToplam=10 and
    ''' P=800 give 400/8 - 200/2 = -50, times SabitCarpan.
    ''' </summary>
    Public Function TekNoktaHesaplamaFormulu(ByVal _PI As Double, ByVal _PD As Double, ByVal _SD1 As Double, ByVal _SDToplam As Double, ByVal _P As Double) As Double
        'SD1 ve SD2 leriş hesaplamak için de bu formul kullanılmalıdır

        Dim Sonuc As Double
        Dim x, y As Double

        x = _SD1            '-> Bir Noktalı Yağmur .. 
        y = _SDToplam - _SD1     '-> Veya Bir Noktalı Kar ..

        ' A zero right-hand span, which happens when SD1 is the total, is replaced by 0.01 so the
        ' division stays finite.
        If y = 0 Then y = 0.01

        Sonuc = SabitCarpan * (((_PI - _P) / y) - ((_P - _PD) / x))

        Return Sonuc
    End Function

    ''' <summary>
    ''' Computes SabitCarpan*((PI-Psw2)/(SDtoplam-SD2) - (Psw1-PD)/SD1). The span between SD1 and
    ''' SD2 is not used. For example, PI=1200, PD=600, SD1=2, SD2=6, total=10, Psw1=800 and
    ''' Psw2=1000 give 200/4 - 200/2 = -50, times SabitCarpan.
    ''' </summary>
    Public Function YuzeyselYogusmaHesaplamaFormulu(ByVal _PI As Double, ByVal _PD As Double, ByVal _SD1 As Double, ByVal _SD2 As Double, ByVal _SDtoplam As Double, ByVal _Psw1 As Double, ByVal _Psw2 As Double) As Double


        Dim Sonuc As Double
        Dim d, c As Double

        d = _SD1            'Kısa Yağmurlu dönem für yırtık damla yağmur ..
        c = _SDtoplam - _SD2     'Kar ...

        ' Each zero span is replaced by 0.01, so equal SD values give a very large term instead of
        ' a division by zero.
        If d = 0 Then d = 0.01
        If c = 0 Then c = 0.01


        Sonuc = SabitCarpan * (((_PI - _Psw2) / c) - ((_Psw1 - _PD) / d))

        Return Sonuc
    End Function

    ''' <summary>
    ''' Splits the construction into three spans: d from the start to SD1, e between SD1 and SD2,
    ''' and c from SD2 to the total. Each span is guarded against zero in the same way.
    ''' </summary>
    Public Function IkiNoktaYogusmaFormulu(ByVal BirMiIkiMi As Boolean, ByVal _SD1 As Double, ByVal _SD2 As Double, ByVal _PI As Double, ByVal _PD As Double, ByVal _SDToplam As Double, ByVal _Psw1 As Double, ByVal _Psw2 As Double) As Double
        Dim Sonuc As Double
        Dim d, c, e As Double

        d = _SD1            'Kısa Yağmurlu dönem ..
        c = _SDToplam - _SD2     'Kısa Karlı dönem ..
        e = _SD2 - _SD1

        If d = 0 Then d = 0.01
        If c = 0 Then c = 0.01
        If e = 0 Then e = 0.01

        ' True balances the first point using e and d. False balances the second point using c and
        ' e. The middle term appears in both with opposite sign, so the two results add up to the
        ' surface result. For example, SD1=2, SD2=6, total=10, PD=600, PI=1200, Psw1=800 and
        ' Psw2=1000 give -50 and 0, times SabitCarpan.
        If BirMiIkiMi Then
            Sonuc = SabitCarpan * (((_Psw2 - _Psw1) / e) - ((_Psw1 - _PD) / d))
        Else
            Sonuc = SabitCarpan * (((_PI - _Psw2) / c) - ((_Psw2 - _Psw1) / e))
        End If

        Return Sonuc
    End Function

    ''' <summary>
    ''' These are the same two expressions as IkiNoktaYogusmaFormulu but without the 0.01
    ''' substitution. Equal SD values therefore produce Infinity or NaN through Double division
    ''' rather than an exception.
    ''' </summary>
    Public Function YogusmaBuharlasmaFormulu(ByVal HangiNokta As Boolean, ByVal _SD1 As Double, ByVal _SD2 As Double, ByVal _PI As Double, ByVal _PD As Double, ByVal _SDToplam As Double, ByVal _Psw1 As Double, ByVal _Psw2 As Double) As Double
        'HangiNokta = True Birinci Nokta
        'HangiNokta = False ikinci nokta

        Dim Sonuc As Double

        If HangiNokta Then
            Sonuc = SabitCarpan * (((_Psw2 - _Psw1) / (_SD2 - _SD1)) - ((_Psw1 - _PD) / _SD1))
        Else
            Sonuc = SabitCarpan * (((_PI - _Psw2) / (_SDToplam - _SD2)) - ((_Psw2 - _Psw1) / (_SD2 - _SD1)))
        End If

        Return Sonuc
    End Function

#End Region

    'Çizelge 3 Rapor Parametreleri....
#Region "Yıllık Yeni Tablo Oluşturular... "

    ''' <summary>
    ''' Each table for N months gets a YuzeyAdi column plus 2N string AySatir columns, from 6 for 3
    ''' months up to 24 for 12 months. Columns.Add throws DuplicateNameException if this runs twice
    ''' on the same tables, so it must run once, before any rows are added.
    ''' </summary>
    Public Sub Cizelge3RPTTableOlustur()

        'Cizelge 3 tablosu oluşturuluyor
        dtCizelge3RPT3Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT3Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT3Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT3Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT3Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT3Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT3Ay.Columns.Add("AySatir6", Type.GetType("System.String"))

        dtCizelge3RPT4Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT4Ay.Columns.Add("AySatir8", Type.GetType("System.String"))


        dtCizelge3RPT5Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT5Ay.Columns.Add("AySatir10", Type.GetType("System.String"))


        dtCizelge3RPT6Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT6Ay.Columns.Add("AySatir12", Type.GetType("System.String"))

        dtCizelge3RPT7Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir12", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir13", Type.GetType("System.String"))
        dtCizelge3RPT7Ay.Columns.Add("AySatir14", Type.GetType("System.String"))

        dtCizelge3RPT8Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir12", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir13", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir14", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir15", Type.GetType("System.String"))
        dtCizelge3RPT8Ay.Columns.Add("AySatir16", Type.GetType("System.String"))


        dtCizelge3RPT9Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir12", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir13", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir14", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir15", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir16", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir17", Type.GetType("System.String"))
        dtCizelge3RPT9Ay.Columns.Add("AySatir18", Type.GetType("System.String"))

        dtCizelge3RPT10Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir12", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir13", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir14", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir15", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir16", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir17", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir18", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir19", Type.GetType("System.String"))
        dtCizelge3RPT10Ay.Columns.Add("AySatir20", Type.GetType("System.String"))

        dtCizelge3RPT11Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir12", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir13", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir14", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir15", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir16", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir17", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir18", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir19", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir20", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir21", Type.GetType("System.String"))
        dtCizelge3RPT11Ay.Columns.Add("AySatir22", Type.GetType("System.String"))


        dtCizelge3RPT12Ay.Columns.Add("YuzeyAdi", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir1", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir2", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir3", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir4", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir5", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir6", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir7", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir8", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir9", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir10", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir11", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir12", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir13", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir14", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir15", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir16", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir17", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir18", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir19", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir20", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir21", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir22", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir23", Type.GetType("System.String"))
        dtCizelge3RPT12Ay.Columns.Add("AySatir24", Type.GetType("System.String"))
    End Sub


#End Region

    ''' <summary>
    ''' Defines six string columns. Like the Çizelge 3 builder, it throws on a second call against
    ''' the same table.
    ''' </summary>
    Public Sub Cizelge4RPTTableOlustur()

        'Cizelge 4 tablosu oluşturuluyor
        dtCizelge4RPT.Columns.Add("SD", Type.GetType("System.String"))
        dtCizelge4RPT.Columns.Add("AyAdi", Type.GetType("System.String"))
        dtCizelge4RPT.Columns.Add("Td", Type.GetType("System.String"))
        dtCizelge4RPT.Columns.Add("NemOrani", Type.GetType("System.String"))
        dtCizelge4RPT.Columns.Add("Miktar", Type.GetType("System.String"))
        dtCizelge4RPT.Columns.Add("KumMiktar", Type.GetType("System.String"))
    End Sub

#Region "Aylık KODLAR BURADA BAŞLAMAKTADIR...."

#End Region


End Class
