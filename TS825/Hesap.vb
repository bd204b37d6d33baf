''' <summary>
''' Windows Forms window that shows twelve monthly values for each of four series (KKO, Nay, FIg and
''' QAylik) plus three single values (FIi, Hi, Hh), all set by the caller through the properties
''' before the form is shown. Each time visibility changes, the form positions itself, copies the
''' property values into working fields and writes each value, rounded and formatted, into its own
''' label. The QAylik values are shown divided by 1000, together with their yearly total.
''' </summary>
Public Class Hesap

    ''' <summary>
    ''' Arrays declared with upper bound 11 hold twelve elements, indexes 0 to 11. The first group
    ''' of fields backs the properties, and the Arr/Degeri fields are the copies that FillToForm
    ''' refreshes and the label methods read.
    ''' </summary>
    Dim KKO(11), Nay(11), FIg(11), FIi, Hi, Hh, QAylik(11), KKOArr(11), Narr(11), FIiDegeri, FIgArr(11), HiDegeri, HhDegeri, QArr(11) As Double

    ''' <summary>
    ''' Each array setter must receive a Double array of at least twelve elements, because the fill
    ''' methods read indexes 0 to 11. The getter returns the stored array reference itself, so a
    ''' caller's later changes to that array appear on the next refresh.
    ''' </summary>
    Public Property KKOGetir() As System.Array
        Get
            Return KKO
        End Get
        Set(ByVal Value As System.Array)
            KKO = Value
        End Set
    End Property
    Public Property NayGetir() As System.Array
        Get
            Return Nay
        End Get
        Set(ByVal Value As System.Array)
            Nay = Value
        End Set
    End Property
    Public Property FIgGetir() As System.Array
        Get
            Return FIg
        End Get
        Set(ByVal Value As System.Array)
            FIg = Value
        End Set
    End Property

    Public Property FIiGetir() As Double
        Get
            Return FIi
        End Get
        Set(ByVal Value As Double)
            FIi = Value
        End Set
    End Property
    Public Property HiGetir() As Double
        Get
            Return Hi
        End Get
        Set(ByVal Value As Double)
            Hi = Value
        End Set
    End Property
    Public Property HhGetir() As Double
        Get
            Return Hh
        End Get
        Set(ByVal Value As Double)
            Hh = Value
        End Set
    End Property
    Public Property QGetir() As System.Array
        Get
            Return QAylik
        End Get
        Set(ByVal Value As System.Array)
            QAylik = Value
        End Set
    End Property

    ''' <summary>
    ''' Painting all layers off-screen before copying them to the screen cuts flicker when the many
    ''' labels redraw. UpdateStyles makes the new style bits take effect.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.DoubleBuffer, True)
        Me.UpdateStyles()
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Runs after InitializeComponent so the styles apply to the form once it is built.
        EnableDoubleBuffering()
        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' VisibleChanged fires when the form is hidden as well as when it is shown, so the labels are
    ''' refilled both times. The properties must be set before the first Show.
    ''' </summary>
    Private Sub Hesap_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        IK_TNM.TanimFonksiyonlari.SetFormPosition(Me)
        FillToForm()
    End Sub

    ''' <summary>
    ''' Reads every value through its property first, so the label methods below use one consistent
    ''' snapshot.
    ''' </summary>
    Sub FillToForm()

        KKOArr = KKOGetir
        Narr = NayGetir
        FIiDegeri = FIiGetir
        FIgArr = FIgGetir
        HiDegeri = HiGetir
        HhDegeri = HhGetir
        QArr = QGetir


        lblFIi1.Text = SayiYuvarla(FIiDegeri)
        lblHi1.Text = SayiYuvarla(HiDegeri)
        lblHh1.Text = SayiYuvarla(HhDegeri)
        KKODoldur()
        NarrDoldur()
        FIgDoldur()
        QarrDoldur()

    End Sub
    Sub KKODoldur()

        lblKKO1.Text = SayiYuvarla(KKOArr(0))
        lblKKO2.Text = SayiYuvarla(KKOArr(1))
        lblKKO3.Text = SayiYuvarla(KKOArr(2))
        lblKKO4.Text = SayiYuvarla(KKOArr(3))
        lblKKO5.Text = SayiYuvarla(KKOArr(4))
        lblKKO6.Text = SayiYuvarla(KKOArr(5))
        lblKKO7.Text = SayiYuvarla(KKOArr(6))
        lblKKO8.Text = SayiYuvarla(KKOArr(7))
        lblKKO9.Text = SayiYuvarla(KKOArr(8))
        lblKKO10.Text = SayiYuvarla(KKOArr(9))
        lblKKO11.Text = SayiYuvarla(KKOArr(10))
        lblKKO12.Text = SayiYuvarla(KKOArr(11))


    End Sub
    Sub NarrDoldur()

        lblN1.Text = SayiYuvarla(Narr(0))
        lblN2.Text = SayiYuvarla(Narr(1))
        lblN3.Text = SayiYuvarla(Narr(2))
        lblN4.Text = SayiYuvarla(Narr(3))
        lblN5.Text = SayiYuvarla(Narr(4))
        lblN6.Text = SayiYuvarla(Narr(5))
        lblN7.Text = SayiYuvarla(Narr(6))
        lblN8.Text = SayiYuvarla(Narr(7))
        lblN9.Text = SayiYuvarla(Narr(8))
        lblN10.Text = SayiYuvarla(Narr(9))
        lblN11.Text = SayiYuvarla(Narr(10))
        lblN12.Text = SayiYuvarla(Narr(11))
    End Sub

    Sub FIgDoldur()

        lblFi1.Text = SayiYuvarla(FIgArr(0))
        lblFi2.Text = SayiYuvarla(FIgArr(1))
        lblFi3.Text = SayiYuvarla(FIgArr(2))
        lblFi4.Text = SayiYuvarla(FIgArr(3))
        lblFi5.Text = SayiYuvarla(FIgArr(4))
        lblFi6.Text = SayiYuvarla(FIgArr(5))
        lblFi7.Text = SayiYuvarla(FIgArr(6))
        lblFi8.Text = SayiYuvarla(FIgArr(7))
        lblFi9.Text = SayiYuvarla(FIgArr(8))
        lblFi10.Text = SayiYuvarla(FIgArr(9))
        lblFi11.Text = SayiYuvarla(FIgArr(10))
        lblFi12.Text = SayiYuvarla(FIgArr(11))

    End Sub
    ''' <summary>
    ''' Each month is divided by 1000 before rounding; for example, 12345.6 becomes 12.3456 and is
    ''' shown as "12.35".
    ''' </summary>
    Sub QarrDoldur()

        lblQAylik1.Text = SayiYuvarla(QArr(0) / 1000)
        lblQAylik2.Text = SayiYuvarla(QArr(1) / 1000)
        lblQAylik3.Text = SayiYuvarla(QArr(2) / 1000)
        lblQAylik4.Text = SayiYuvarla(QArr(3) / 1000)
        lblQAylik5.Text = SayiYuvarla(QArr(4) / 1000)
        lblQAylik6.Text = SayiYuvarla(QArr(5) / 1000)
        lblQAylik7.Text = SayiYuvarla(QArr(6) / 1000)
        lblQAylik8.Text = SayiYuvarla(QArr(7) / 1000)
        lblQAylik9.Text = SayiYuvarla(QArr(8) / 1000)
        lblQAylik10.Text = SayiYuvarla(QArr(9) / 1000)
        lblQAylik11.Text = SayiYuvarla(QArr(10) / 1000)
        lblQAylik12.Text = SayiYuvarla(QArr(11) / 1000)
        ' Sums the raw monthly values first and divides once, so the total is not the sum of the
        ' rounded figures shown above it.
        lblQToplam.Text = SayiYuvarla((QArr(0) + QArr(1) + QArr(2) + QArr(3) + QArr(4) + QArr(5) + QArr(6) + QArr(7) + QArr(8) + QArr(9) + QArr(10) + QArr(11)) / 1000)

    End Sub
    ''' <summary>
    ''' Values under 1, including 0 and all negative values, use "0.##", which keeps a leading zero
    ''' (0.5 gives "0.5") but has no thousands grouping. Larger values are grouped, so 1234.567
    ''' gives "1,234.57", with separators taken from the current culture.
    ''' </summary>
    Public Shared Function SayiYuvarla(ByVal Sayi As Double) As String
        If Sayi < 1 Then
            Return Format(Sayi, "0.##")
        Else
            Return Format(Sayi, "#,###.##")
        End If
    End Function

End Class
