' Fills a twelve-row results table from a two-dimensional array and then prepares it for printing.
' Each row holds a month label in column 0, two values shown as they are in columns 1 and 2, and
' two per-month amounts in columns 3 and 4, one for each interface. The form's Load event binds
' the row labels into indexable arrays, writes the texts, builds running totals and shades cells,
' then calls SonucDegerleriYaz. Helper functions total the positive amounts, list the months that
' have them, and test whether a column's signed total is at most zero.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class SonucCizelgesiCift
    Inherits System.Windows.Forms.Form


#Region "======================Properties======================"

    Public Property p_TicValue() As String
        Get
            Return s_TicValue
        End Get
        Set(ByVal Value As String)
            s_TicValue = Value
        End Set
    End Property

    ''' <summary>
    ''' The array is indexed as (row, column) for rows 0 to 11 and columns 0 to 4, so it must be
    ''' assigned before the form loads and must have at least that shape.
    ''' </summary>
    Public Property p_YogusmaSuKutlesi() As Array
        Get
            Return d_SonucDizisi
        End Get
        Set(ByVal Value As Array)
            d_SonucDizisi = Value
        End Set
    End Property

    Public Property p_UserData2() As String
        Get
            Return s_UserData2
        End Get
        Set(ByVal Value As String)
            s_UserData2 = Value
        End Set
    End Property

    Public Property p_UserData1() As String
        Get
            Return s_UserData1
        End Get
        Set(ByVal Value As String)
            s_UserData1 = Value
        End Set
    End Property

#End Region

#Region "======================_Load======================"

    ''' <summary>
    ''' LabelAktar must run first, because DataAktar reaches every label only through the arrays it
    ''' fills.
    ''' </summary>
    Private Sub SonucCizelgesiCift_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelAktar()
        DataAktar()
        SonucDegerleriYaz()
    End Sub

#End Region

#Region "======================LabelAktar,DataAktar fonksiyonları======================"

    ''' <summary>
    ''' Index k of each array holds the label numbered k+1, so each table column can be walked by
    ''' row number.
    ''' </summary>
    Private Sub LabelAktar()
        ArrAy(0) = lblAy1
        ArrAy(1) = lblAy2
        ArrAy(2) = lblAy3
        ArrAy(3) = lblAy4
        ArrAy(4) = lblAy5
        ArrAy(5) = lblAy6
        ArrAy(6) = lblAy7
        ArrAy(7) = lblAy8
        ArrAy(8) = lblAy9
        ArrAy(9) = lblAy10
        ArrAy(10) = lblAy11
        ArrAy(11) = lblAy12

        ArrT(0) = lblT1
        ArrT(1) = lblT2
        ArrT(2) = lblT3
        ArrT(3) = lblT4
        ArrT(4) = lblT5
        ArrT(5) = lblT6
        ArrT(6) = lblT7
        ArrT(7) = lblT8
        ArrT(8) = lblT9
        ArrT(9) = lblT10
        ArrT(10) = lblT11
        ArrT(11) = lblT12

        ArrN(0) = lblN1
        ArrN(1) = lblN2
        ArrN(2) = lblN3
        ArrN(3) = lblN4
        ArrN(4) = lblN5
        ArrN(5) = lblN6
        ArrN(6) = lblN7
        ArrN(7) = lblN8
        ArrN(8) = lblN9
        ArrN(9) = lblN10
        ArrN(10) = lblN11
        ArrN(11) = lblN12

        ArrMy(0) = lblmy1
        ArrMy(1) = lblmy2
        ArrMy(2) = lblmy3
        ArrMy(3) = lblmy4
        ArrMy(4) = lblmy5
        ArrMy(5) = lblmy6
        ArrMy(6) = lblmy7
        ArrMy(7) = lblmy8
        ArrMy(8) = lblmy9
        ArrMy(9) = lblmy10
        ArrMy(10) = lblmy11
        ArrMy(11) = lblmy12

        ArrMyT(0) = lblmyT1
        ArrMyT(1) = lblmyT2
        ArrMyT(2) = lblmyT3
        ArrMyT(3) = lblmyT4
        ArrMyT(4) = lblmyT5
        ArrMyT(5) = lblmyT6
        ArrMyT(6) = lblmyT7
        ArrMyT(7) = lblmyT8
        ArrMyT(8) = lblmyT9
        ArrMyT(9) = lblmyT10
        ArrMyT(10) = lblmyT11
        ArrMyT(11) = lblmyT12

        ArrMy2(0) = lblmyII1
        ArrMy2(1) = lblmyII2
        ArrMy2(2) = lblmyII3
        ArrMy2(3) = lblmyII4
        ArrMy2(4) = lblmyII5
        ArrMy2(5) = lblmyII6
        ArrMy2(6) = lblmyII7
        ArrMy2(7) = lblmyII8
        ArrMy2(8) = lblmyII9
        ArrMy2(9) = lblmyII10
        ArrMy2(10) = lblmyII11
        ArrMy2(11) = lblmyII12

        ArrMyT2(0) = lblmyTII1
        ArrMyT2(1) = lblmyTII2
        ArrMyT2(2) = lblmyTII3
        ArrMyT2(3) = lblmyTII4
        ArrMyT2(4) = lblmyTII5
        ArrMyT2(5) = lblmyTII6
        ArrMyT2(6) = lblmyTII7
        ArrMyT2(7) = lblmyTII8
        ArrMyT2(8) = lblmyTII9
        ArrMyT2(9) = lblmyTII10
        ArrMyT2(10) = lblmyTII11
        ArrMyT2(11) = lblmyTII12
    End Sub

    Private Sub DataAktar()
        Dim i As Integer
        ' Columns 0 to 2 are copied unchanged, while the two amounts are cut to a short display
        ' width by FormatAyarla.
        For i = 0 To 11
            ArrAy(i).Text = p_YogusmaSuKutlesi(i, 0)
            ArrT(i).Text = p_YogusmaSuKutlesi(i, 1)
            ArrN(i).Text = p_YogusmaSuKutlesi(i, 2)
            ArrMy(i).Text = FormatAyarla(p_YogusmaSuKutlesi(i, 3))
            ArrMy2(i).Text = FormatAyarla(p_YogusmaSuKutlesi(i, 4))
        Next

        ' Each running total adds the raw amount for row i to the previous row's cumulative text,
        ' parsed back to a number. Because that text was already cut short, the result builds on
        ' the displayed value rather than the exact sum. For example, amounts 1.5, -0.7 and -2
        ' give 1.5, 0.8 and -1.2.
        For i = 0 To 11
            If i = 0 Then
                ArrMyT(i).Text = ArrMy(i).Text
                ArrMyT2(i).Text = ArrMy2(i).Text
            Else
                ArrMyT(i).Text = FormatAyarla(CDbl(ArrMyT(i - 1).Text) + CDbl(p_YogusmaSuKutlesi(i, 3)))
                ArrMyT2(i).Text = FormatAyarla(CDbl(ArrMyT2(i - 1).Text) + CDbl(p_YogusmaSuKutlesi(i, 4)))
            End If
        Next

        Dim BuharlasmadanDolayiNegatif As Boolean = False
        Dim ToplamNegatif As Boolean = False
        Dim BuharlasmaBaslangic As Integer
        Dim ToplamBaslangic As Integer
        ' This finds the first month whose cumulative value is below zero. The flag records
        ' whether any month was, since the index alone would stay 0 either way.
        For i = 0 To 11
            If CType(ArrMyT(i).Text, Double) < 0 Then
                BuharlasmaBaslangic = i
                BuharlasmadanDolayiNegatif = True
                Exit For
            End If
        Next
        For i = 0 To 11
            If CType(ArrMyT2(i).Text, Double) < 0 Then
                ToplamBaslangic = i
                ToplamNegatif = True
                Exit For
            End If
        Next

        ' Rows after the first negative total are forced to "0", while that row keeps its negative
        ' value. In the example above, row 2 shows -1.2 and rows 3 to 11 show "0".
        If BuharlasmadanDolayiNegatif Then
            For i = BuharlasmaBaslangic + 1 To 11
                ArrMyT(i).Text = "0"
            Next
        End If
        If ToplamNegatif Then
            For i = ToplamBaslangic + 1 To 11
                ArrMyT2(i).Text = "0"
            Next
        End If

        ' Row shading follows column 3; the second-interface cell follows column 4.
        For i = 0 To 11
            ' Only strictly positive amounts shade a row, so zero and negative months stay
            ' unshaded.
            If CDbl(p_YogusmaSuKutlesi(i, 3)) > 0 Then
                ArrAy(i).BackColor = Color.LightGray
                ArrT(i).BackColor = Color.LightGray
                ArrN(i).BackColor = Color.LightGray
                ArrMy(i).BackColor = Color.LightGray
            End If
            If CDbl(p_YogusmaSuKutlesi(i, 4)) > 0 Then
                ArrMy2(i).BackColor = Color.LightGray
            End If
        Next

        ' The cumulative column is shaded down to and including the first negative row, or over
        ' all twelve rows when none went negative.
        If BuharlasmadanDolayiNegatif Then
            For i = 0 To BuharlasmaBaslangic
                ArrMyT(i).BackColor = Color.LightGray
            Next
        Else
            For i = 0 To 11
                ArrMyT(i).BackColor = Color.LightGray
            Next
        End If

        If ToplamNegatif Then
            For i = 0 To ToplamBaslangic
                ArrMyT2(i).BackColor = Color.LightGray
            Next
        Else
            For i = 0 To 11
                ArrMyT2(i).BackColor = Color.LightGray
            Next
        End If

    End Sub

#End Region

#Region "======================btnYazdır_Click======================"

    ''' <summary>
    ''' The button and the window border are hidden so that SayfayiBastir captures the form without
    ''' them. Because the Catch only shows a message, both are restored whether or not printing
    ''' fails.
    ''' </summary>
    Private Sub btnYazdir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYazdir.Click
        btnYazdir.Visible = False
        Me.FormBorderStyle = FormBorderStyle.None
        Try
            SayfayiBastir()
        Catch ex As Exception
            MessageBox.Show("Yazdırma işlemi sırasında hata oluştu.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        btnYazdir.Visible = True
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
    End Sub

#End Region

    ''' <summary>
    ''' Cuts the number's string form without rounding. A negative value keeps 7 characters, the
    ''' sign included, and a positive value keeps 6 unless it is in exponent form. For example,
    ''' 0.1234567 gives "0.1234" and -0.1234567 gives "-0.1234". CStr follows the current culture,
    ''' which matches the CDbl parsing used in DataAktar.
    ''' </summary>
    Private Function FormatAyarla(ByVal value As Double) As String
        If value < 0 Then
            If CStr(value).Length > 6 Then
                Return CStr(value).Substring(0, 7)
            Else
                Return CStr(value)
            End If
        Else
            If CStr(value).Length > 5 AndAlso Not CStr(value).Contains("E") Then
                Return CStr(value).Substring(0, 6)
            Else
                Return CStr(value)
            End If
        End If
    End Function

    ''' <summary>
    ''' Only entries above zero are added, using column 3 when Arayuz is 1 and column 4 for any
    ''' other value. The result is 0 when no month is positive.
    ''' </summary>
    Private Function ToplamYogusmaMiktari(ByVal Arayuz As Integer) As Double
        Dim i As Integer, ToplamDeger As Double = 0
        If Arayuz = 1 Then
            For i = 0 To 11
                If p_YogusmaSuKutlesi(i, 3) > 0 Then
                    ToplamDeger += CDbl(p_YogusmaSuKutlesi(i, 3))
                End If
            Next
        Else
            For i = 0 To 11
                If p_YogusmaSuKutlesi(i, 4) > 0 Then
                    ToplamDeger += CDbl(p_YogusmaSuKutlesi(i, 4))
                End If
            Next
        End If
        Return ToplamDeger
    End Function

    ''' <summary>
    ''' Builds a comma-joined list of the month labels from column 0 for rows with a positive
    ''' amount. The trailing comma is trimmed, and the result is an empty string when no month
    ''' qualifies.
    ''' </summary>
    Private Function YogusmaAylari(ByVal Arayuz As Integer) As String
        Dim YogusmaAylariString As String = ""
        Dim i As Integer
        If Arayuz = 1 Then
            For i = 0 To 11
                If CDbl(p_YogusmaSuKutlesi(i, 3)) > 0 Then
                    YogusmaAylariString = YogusmaAylariString + p_YogusmaSuKutlesi(i, 0) + ","
                End If
            Next
            YogusmaAylariString = YogusmaAylariString.TrimEnd(","c)
        Else
            For i = 0 To 11
                If CDbl(p_YogusmaSuKutlesi(i, 4)) > 0 Then
                    YogusmaAylariString = YogusmaAylariString + p_YogusmaSuKutlesi(i, 0) + ","
                End If
            Next
            YogusmaAylariString = YogusmaAylariString.TrimEnd(","c)

        End If
        Return YogusmaAylariString
    End Function

    ''' <summary>
    ''' Adds every signed amount, negatives included, and returns True only when the total is not
    ''' above zero. For example, amounts 2 and -3 give -1, which returns True. Any Arayuz other than
    ''' 1 uses column 4.
    ''' </summary>
    Private Function TumSuBuharlastimi(ByVal Arayuz As Integer) As Boolean
        Dim ToplamYogusma As Double = 0
        Dim sonuc As Boolean = True
        Dim i As Integer
        If Arayuz = 1 Then
            For i = 0 To 11
                ToplamYogusma += CDbl(p_YogusmaSuKutlesi(i, 3))
            Next
            If ToplamYogusma > 0 Then
                sonuc = False
            End If
        Else
            For i = 0 To 11
                ToplamYogusma += CDbl(p_YogusmaSuKutlesi(i, 4))
            Next
            If ToplamYogusma > 0 Then
                sonuc = False
            End If
        End If
        Return sonuc
    End Function
End Class
