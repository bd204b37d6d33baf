' Computes a payback comparison for insulation from two heat values, the insulated QYli and the
' uninsulated QYsiz (or _QRDB2). Their difference is an energy saving. Dividing it by the product
' of NKDegeri and HUDegeri gives a fuel amount, and multiplying that by BirimFiyatDegeri gives a
' money saving. Showing the form fills the text boxes, and their TextChanged handlers pass each
' result on to the next box. On Raporla, a ten-row table of inflated insulation cost against
' cumulative saving is built and handed to a Crystal Reports viewer.
Imports TS825.ds_amortisman
Imports TS825.rpt_amortisman
Imports CrystalDecisions.CrystalReports.Engine
Public Class Amortisman
    Inherits System.Windows.Forms.Form
    Protected DefaultGridBorderStyle As BorderStyle
    ''' <summary>
    ''' Holds the rows for the report graph. Its three columns are added once on Load, and its rows
    ''' are cleared and rebuilt on each Raporla click.
    ''' </summary>
    Dim dtGrafik As New DataTable
    Private ProjeID As Long
    Private dtt As DataTable
#Region "Windows Form Designer generated code"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Scaled to a wider system font (Mono), the tab page's right-anchored group grows past the
        ' page and takes Raporla out of sight: the form keeps its designed size.
        Me.AutoScaleMode = AutoScaleMode.None
        EnableDoubleBuffering()
    End Sub
    Public Sub EnableDoubleBuffering()
        ' Painting goes through an off-screen buffer in the form's own paint handling, which keeps
        ' redraws from flickering.
        Me.SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        Me.UpdateStyles()
    End Sub
#End Region
#Region "Degerler"
    Private _YalitimsizQ As Double = 0
    Private _YalitimliQ As Double = 0
    ''' <summary>
    ''' These are the defaults used until a caller sets the matching properties. NKDegeri and
    ''' HUDegeri divide the energy saving, BirimFiyatDegeri prices the fuel, and EnflasyonDegeri is
    ''' a yearly percent.
    ''' </summary>
    Private _NK As Double = 0.85
    Private _HU As Double = 9.595
    Private _BirimFiyat As Double = 0.27
    Private _Enflasyon As Double = 12
    ''' <summary>
    ''' When _QRDB2 is nonzero, it replaces QYsiz as the uninsulated value on show, and _UP is
    ''' quoted in the note text.
    ''' </summary>
    Public _QRDB1 As Double = 0
    Public _QRDB2 As Double = 0
    Public _UP As Double = 0
    Public Property NKDegeri() As Double
        Get
            Return _NK
        End Get
        Set(ByVal Value As Double)
            _NK = Value
        End Set
    End Property
    Public Property HUDegeri() As Double
        Get
            Return _HU
        End Get
        Set(ByVal Value As Double)
            _HU = Value
        End Set
    End Property
    Public Property BirimFiyatDegeri() As Double
        Get
            Return _BirimFiyat
        End Get
        Set(ByVal Value As Double)
            _BirimFiyat = Value
        End Set
    End Property
    Public Property EnflasyonDegeri() As Double
        Get
            Return _Enflasyon
        End Get
        Set(ByVal Value As Double)
            _Enflasyon = Value
        End Set
    End Property
    Public Property QYli() As Double
        Get
            Return _YalitimliQ
        End Get
        Set(ByVal Value As Double)
            _YalitimliQ = Value
        End Set
    End Property
    Public Property QYsiz() As Double
        Get
            Return _YalitimsizQ
        End Get
        Set(ByVal Value As Double)
            _YalitimsizQ = Value
        End Set
    End Property
#End Region
    Private Sub Amortisman_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SETOPENFORM()
        DataTableOlustur()
    End Sub
    Public Sub SETOPENFORM()

    End Sub
    Public Sub YakitMiktariHesapla()
        ' Thousand-separator dots are removed and the decimal comma stays, so "1.234,5" is
        ' passed as "1234,5". A negative saving keeps its sign.
        txtmy.Text = Format(CDbl(Myhesapla(NKDegeri, HUDegeri, Replace(txtDQ.Text, ".", ""))), "+0.###;-0.###")
        AmortismanHesabiYapildi = True
    End Sub
    Private Sub Amortisman_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        IK_TNM.TanimFonksiyonlari.SetFormPosition(Me)
        ' Setting these texts fires their TextChanged handlers, which refresh txtDQ.
        ' YakitMiktariHesapla must run after both so it reads the updated difference.
        txtQyalitimli.Text = Format(QYli, "#,###.##")
        ' A nonzero _QRDB2 takes the place of QYsiz, and the note then names the window U value
        ' used; otherwise the note says windows are left out.
        If _QRDB2 = 0 Then
            txtQyalitimsiz.Text = Format(QYsiz, "#,###.##")
            lblNot.Text = "Geri Ödeme Hesaplamalarında pencerenin etkisi göz ardı edilmiştir."
        Else
            txtQyalitimsiz.Text = Format(_QRDB2, "#,###.##")
            lblNot.Text = "Yalıtımsız durumdaki pencerenin U değeri " & _UP & " W/m²K olarak alınmıştır."
        End If
        Call YakitMiktariHesapla()
        ' The viewer stays hidden until btnRaporla_Click fills it and shows it.
        CryRpViewer.Visible = False
    End Sub
    Private Function YakitToplam(ByVal A1 As String, ByVal A2 As String)
        Dim y As String
        y = Val(A1) * Val(A2)
        Return y
    End Function
    ' The energy saved: Q2 (uninsulated) less Q1 (insulated).
    Private Function Dqhesapla(ByVal Q1 As String, ByVal Q2 As String)
        Dim y As String
        y = Val(Q2) - Val(Q1)
        Return y
    End Function
    ''' <summary>
    ''' Returns the fuel amount as text: dq divided by the product of nk and Hu, cut to three
    ''' decimals by fixDeger. With dq 1000 and the defaults 0.85 and 9.595, the product is 8.15575,
    ''' and 122.6129... becomes 122,612. A failed conversion shows a message and returns 0, as does
    ''' a call with all three arguments empty.
    ''' </summary>
    Public Function Myhesapla(ByVal nk As String, ByVal Hu As String, ByVal dq As String)
        Dim z As Double
        Dim l As Double
        Try
            If Not (nk = "" And Hu = "" And dq = "") Then
                l = CDbl(nk) * CDbl(Hu)
                l = CDbl(dq) / l
                z = fixDeger(l)
            End If
        Catch ex As Exception
            MessageBox.Show("Girmiş olduğunuz veriler eksik veya hatalıdır. Lütfen kontrol ediniz.", "Dikkat !", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
        Return CStr(z)
    End Function
    ''' <summary>
    ''' Truncates rather than rounds, cutting the CStr text three digits after the comma, so only
    ''' text that uses a comma as the decimal separator gets shortened: 2,71828 becomes 2,718. Zero
    ''' returns 0 directly.
    ''' </summary>
    Public Shared Function fixDeger(ByVal d As Double) As Double
        Dim x As Integer
        Dim s As String
        If d <> 0 Then
            s = CStr(d)
            x = InStr(s, ",")
            If x <> 0 Then
                If Len(s) - x > 3 Then
                    s = Mid(s, 1, x + 3)
                End If
            End If
            Return CDbl(s)
        Else
            Return 0
        End If
    End Function
    Private Sub txtQyalitimli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQyalitimli.TextChanged
        Try
            ' Both texts go from "1.234,5" to "1234.5" because Val reads only a dot as the decimal
            ' point. Any conversion failure leaves txtDQ as it was.
            Dim x As Double = Dqhesapla(Replace(Replace(txtQyalitimli.Text, ".", ""), ",", "."), Replace(Replace(txtQyalitimsiz.Text, ".", ""), ",", "."))
            txtDQ.Text = Format(x, "#,###.##")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtQyalitimsiz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQyalitimsiz.TextChanged
        Try
            ' This is the same computation as the insulated-box handler, so editing either box
            ' refreshes txtDQ.
            Dim x As Double = Dqhesapla(Replace(Replace(txtQyalitimli.Text, ".", ""), ",", "."), Replace(Replace(txtQyalitimsiz.Text, ".", ""), ",", "."))
            txtDQ.Text = Format(x, "#,###.##")
        Catch ex As Exception

        End Try
    End Sub
    Public Sub DataTableOlustur()
        dtGrafik.Columns.Add("Yil", Type.GetType("System.Int32"))
        dtGrafik.Columns.Add("Yalitim", Type.GetType("System.Double"))
        dtGrafik.Columns.Add("Tasarruf", Type.GetType("System.Double"))
    End Sub
    Public Sub GrafikVerileriKaydet(ByVal Yil As Integer, ByVal Yalitim As Double, ByVal Tasarruf As Double)
        Dim dr As DataRow
        dr = dtGrafik.NewRow
        dr("Yil") = Yil
        dr("Yalitim") = Yalitim
        dr("Tasarruf") = Tasarruf
        dtGrafik.Rows.Add(dr)
        dr = Nothing
    End Sub
    Private Sub GrafikVerileriOlustur()
        Dim Tasarruf As Double
        Dim Yalitim As Double
        Dim Enf As String
        ' Inflation is stored as a percent (12) and used as a rate (0.12). At zero inflation Enf
        ' is zero and ToplamTasarruf below becomes 0/0, giving NaN.
        Enf = EnflasyonDegeri / 100
        dtGrafik.Rows.Clear()

        ' Val stops at the comma, so only the whole part is read: "1.234,56" gives 1234.
        Tasarruf = Val(Replace(txtToplamFiyat.Text, ".", ""))
        Yalitim = Val(Replace(txtMYalitim.Text, ".", ""))

        For I As Integer = 0 To 9
            Dim YalitimMaliyeti As Double
            Dim ToplamTasarruf As Double
            YalitimMaliyeti = Yalitim * ((1 + Enf) ^ I)
            ToplamTasarruf = Tasarruf * (((1 + Enf) ^ (I + 1)) - 1) / Enf
            GrafikVerileriKaydet(I, YalitimMaliyeti, ToplamTasarruf)
        Next
    End Sub
    Private Sub txtMYalitim_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMYalitim.KeyPress
        Dim keyascii As Integer
        keyascii = Asc(e.KeyChar)
        ' Only backspace (8), digits (48 to 57), Enter (13) and a first comma get through. Dots
        ' are not typed; CheckBasamak adds them on key up.
        Select Case keyascii
            Case 8, 48 To 57, 13
                e.Handled = False
            Case Asc(",")
                If InStr(txtMYalitim.Text, ",") = 0 Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Case Else
                e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' Regroups the whole part with a dot every three digits from the right and leaves the comma
    ''' and decimals untouched: "1234567,8" becomes "1.234.567,8". Existing dots are dropped first,
    ''' so repeated calls give the same text.
    ''' </summary>
    Public Function CheckBasamak(ByVal s As String)
        Dim ondalik As String
        Dim binlikler As String
        s = Replace(s, ".", "")
        Dim b As Integer = InStr(s, ",")
        If b <> 0 Then
            ondalik = Microsoft.VisualBasic.Right(s, Len(s) - (b - 1))
            s = Microsoft.VisualBasic.Mid(s, 1, b - 1)
        Else
            ondalik = ""
        End If
        binlikler = ""
        While Len(s) > 3
            binlikler = "." & Microsoft.VisualBasic.Right(s, 3) & binlikler
            s = Microsoft.VisualBasic.Mid(s, 1, Len(s) - 3)
        End While
        Return s & binlikler & ondalik
    End Function
    Private Sub txtMYalitim_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMYalitim.KeyUp
        txtMYalitim.Text = CheckBasamak(txtMYalitim.Text)
        ' Rewriting Text resets the caret, so it is put back at the end to let typing continue.
        txtMYalitim.SelectionStart = Len(txtMYalitim.Text)
        txtMYalitim.SelectionLength = 1
    End Sub
    Private Sub btnRaporla_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRaporla.Click
        If FormuKontrolEt() = True Then
            GrafikVerileriOlustur()
            Dim ds As New ds_amortisman
            Dim dt As DataTable
            Dim rpt As New rpt_amortisman
            'Raporlamada çift tırnak işareti kullanılabilmesi için
            Dim strTirnak As String = ControlChars.Quote
            ' A copy is handed over so the report keeps its rows when dtGrafik is cleared on the
            ' next click.
            dt = dtGrafik.Copy
            ' A table past index 0 is removed so the added copy lands at index 1, the index the
            ' report is bound to.
            If ds.Tables.Count > 1 Then
                ds.Tables.RemoveAt(1)
            End If
            ds.Tables.Add(dt)

            rpt.SetDataSource(ds.Tables(1))
            ' The note is wrapped in double quotes so the formula field reads it as a string
            ' literal.
            rpt.DataDefinition.FormulaFields("txt1").Text = strTirnak & "Not : " & lblNot.Text & strTirnak
            CryRpViewer.ReportSource = rpt
            CryRpViewer.RefreshReport()
            CryRpViewer.Visible = True
        Else
            MessageBox.Show("Lütfen raporlama için gerekli alanları eksiksiz olarak doldrunuz!", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If
    End Sub
    ''' <summary>
    ''' Allows a report only when txtDQ is numeric and txtMYalitim is numeric and not negative. The
    ''' first failing check decides the result.
    ''' </summary>
    Public Function FormuKontrolEt() As Boolean
        Dim tr As Boolean = True
        If txtDQ.Text = "" Or Not (IsNumeric(txtDQ.Text)) Then
            tr = False
        ElseIf txtMYalitim.Text = "" Or Not (IsNumeric(txtMYalitim.Text)) Then
            tr = False
        ElseIf IsNumeric(txtMYalitim.Text) Then
            If CDbl(txtMYalitim.Text) < 0 Then
                tr = False
            End If
        End If
        Return tr
    End Function
    Private Sub txtmy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmy.TextChanged
        Try
            ' The money saving is the fuel amount times BirimFiyatDegeri, shown with no decimals.
            ' Text that does not convert clears the box.
            txtToplamFiyat.Text = Format(CDbl(txtmy.Text) * BirimFiyatDegeri, "#,##")
        Catch ex As Exception
            txtToplamFiyat.Text = ""
        End Try
    End Sub
    ''' <summary>
    ''' YakitMiktariHesapla sets this to True after each computation, and nothing here sets it back
    ''' to False.
    ''' </summary>
    Public AmortismanHesabiYapildi As Boolean = False
End Class
