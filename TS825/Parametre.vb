' Shows an indoor temperature and humidity pair, which is stored as one pipe-separated string,
' along with two pressure values derived from it and a four-by-twelve grid of monthly values for
' each region. On Load, FormDoldur splits the stored pair into the two text boxes, computes the
' pressures, loads the monthly table from TanimFonksiyonlari, fills each region's row of labels
' and highlights one row. Key filters, the TextChanged range check and the Leave handler keep both
' boxes numeric, recompute the pressures and write the pair back to YogusmaSabitleri. FormDoldur
' and the Leave, VisibleChanged and TextChanged handlers split that string again to recover the
' last accepted values. Showing or hiding the form looks up the region from IlceID again and
' redraws the highlight.
Imports System.Data.OleDb
Imports IK_TNM
Imports IK_GNL

''' <summary>
''' The handlers share three pieces of state: the region in BolgeNumarasi, the monthly table in
''' dtTDTemp and the pair in _YogusmaStr. Grid label names are lbl, then the region digit, then a
''' cell number: cell 0 gets no month value and turns red when its region is selected, and cells 1
''' to 12 take the month columns.
''' </summary>
Public Class Parametre
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        EnableDoubleBuffering()
    End Sub

    ''' <summary>
    ''' Routes the form's own painting through an off-screen buffer and does all of it in the paint
    ''' message; UpdateStyles reapplies the style bits so they take effect on the form that
    ''' InitializeComponent has already set up.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(ControlStyles.DoubleBuffer Or _
        ControlStyles.UserPaint Or _
        ControlStyles.AllPaintingInWmPaint, _
        True)

        Me.UpdateStyles()
    End Sub
#End Region

#Region "Property"
    ''' <summary>
    ''' Holds the temperature, a pipe, then the humidity. Index 0 and 1 of Split are read directly,
    ''' so the string must keep at least one pipe or those reads fail with an index error. The
    ''' default's trailing pipe adds an empty third element that nothing reads; the handlers write
    ''' the pair back without it, for example "22|50".
    ''' </summary>
    Private _YogusmaStr As String = "20|65|"
    ''' <summary>
    ''' Yogusma Sabitleri Tutar
    ''' </summary>
    Public Property YogusmaSabitleri() As String
        Get
            Return _YogusmaStr
        End Get
        Set(ByVal Value As String)
            _YogusmaStr = Value
        End Set
    End Property
    ''' <summary>
    ''' Read only by BolgeNumarasiBul, so it has to be set before the form becomes visible for the
    ''' matching region to be highlighted.
    ''' </summary>
    Private _IlceID As Integer
    Public Property IlceID() As Integer
        Get
            Return _IlceID
        End Get
        Set(ByVal Value As Integer)
            _IlceID = Value
        End Set
    End Property
#End Region

#Region "Global Degisken"
    ''' <summary>
    ''' Background for the rows that are not selected; the selected row uses red for cell 0 and the
    ''' system Info color for its month cells.
    ''' </summary>
    Dim DefaultColor As Color = Color.FromArgb(233, 239, 247)
    ''' <summary>
    ''' Starts at 1, so region 1 is the one highlighted until BolgeNumarasiBul has stored another
    ''' value.
    ''' </summary>
    Dim BolgeNumarasi As Integer = 1
    ''' <summary>
    ''' TempTableOlustur replaces this whole table with the one TanimFonksiyonlari returns; the four
    ''' Degerleri methods then read its BolgeID and month-name columns.
    ''' </summary>
    Dim dtTDTemp As New DataTable
#End Region

    Private Sub Parametre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FormDoldur()
    End Sub

    ''' <summary>
    ''' The split happens before the boxes are written because each assignment raises TextChanged,
    ''' which rewrites YogusmaSabitleri; with the array taken first, the humidity line still gets
    ''' the stored value. TdYogusmaBul runs before BolgeNumarasiBul here, so on load the highlight
    ''' uses BolgeNumarasi as it stands, and the VisibleChanged handler, which calls the two in the
    ''' other order, applies the region found from IlceID.
    ''' </summary>
    Public Sub FormDoldur()
        Dim arrYogusmaSabitleri() As String = Split(YogusmaSabitleri, "|")
        ''Text Dolduruluyor
        Me.txtTYic.Text = arrYogusmaSabitleri(0)
        Me.txtNemYIc.Text = arrYogusmaSabitleri(1)

        Call BasinclariBul()
        Call TempTableOlustur()
        Call TdYogusmaBul()
        Call BolgeNumarasiBul()

    End Sub

    ''' <summary>
    ''' Passes the temperature text to TanimFonksiyonlari.DSBFormul and shows the result in
    ''' txtDSBYic, then sets txtSBKBYic to that result times the humidity percentage as a whole
    ''' number. Example: if DSBFormul returns 2000 and humidity is 65, 2000 * 65 / 100 = 1300.
    ''' </summary>
    Public Sub BasinclariBul()
        ' Td is a String, so the empty case holds "0" and DSBFormul receives text rather than a
        ' number.
        Dim sDsb, udsbNmg, Td As String
        Dim arrDsb() As String

        If Me.txtTYic.Text = "" Then
            Td = 0
        Else
            Td = Me.txtTYic.Text
        End If

        ' Any exception, such as a humidity text that cannot be converted, is swallowed; txtDSBYic
        ' may already show the new value while txtSBKBYic keeps its old one.
        Try
            If IsNumeric(Td) Then
                sDsb = TanimFonksiyonlari.DSBFormul(Td)

                Me.txtDSBYic.Text = sDsb
                ' Visual Basic converts both text operands to numbers implicitly, and CInt rounds
                ' halves to the nearest even number, so 1300.5 gives 1300 and 1301.5 gives 1302.
                Me.txtSBKBYic.Text = CInt(Me.txtDSBYic.Text * (Me.txtNemYIc.Text / 100))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Refills all four rows from dtTDTemp before applying the highlight; if BolgeNumarasi is
    ''' outside 1 to 4, every row keeps the colors it already had.
    ''' </summary>
    Public Sub TdYogusmaBul()
        Call Bolge1Degerleri()
        Call Bolge2Degerleri()
        Call Bolge3Degerleri()
        Call Bolge4Degerleri()

        If BolgeNumarasi = 1 Then
            Call Bolge1Ayarla()
        ElseIf BolgeNumarasi = 2 Then
            Call Bolge2Ayarla()
        ElseIf BolgeNumarasi = 3 Then
            Call Bolge3Ayarla()
        ElseIf BolgeNumarasi = 4 Then
            Call Bolge4Ayarla()
        End If

    End Sub

    ''' <summary>
    ''' Called from FormDoldur and VisibleChanged; TdYogusmaBul has to run after it for a new IlceID
    ''' to move the highlight.
    ''' </summary>
    Public Sub BolgeNumarasiBul()
        ' The highlight keys on the value BolgeGetir returns, not on IlceID itself.
        BolgeNumarasi = TanimFonksiyonlari.BolgeGetir(Me.IlceID)
    End Sub

    ''' <summary>
    ''' The thirteen columns added here belong to the first table object only, because the final
    ''' assignment replaces dtTDTemp with the table from YogusmaTdDegerleriAl. The Degerleri methods
    ''' therefore rely on that returned table having BolgeID and the twelve month columns under
    ''' these names. This method is called only from FormDoldur, on Load.
    ''' </summary>
    Public Sub TempTableOlustur()
        dtTDTemp.Columns.Add("BolgeID", System.Type.GetType("System.Int32"))
        dtTDTemp.Columns.Add("Ocak", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Subat", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Mart", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Nisan", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Mayis", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Haziran", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Temmuz", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Agustos", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Eylul", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Ekim", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Kasim", System.Type.GetType("System.Double"))
        dtTDTemp.Columns.Add("Aralik", System.Type.GetType("System.Double"))

        dtTDTemp = TanimFonksiyonlari.YogusmaTdDegerleriAl()

    End Sub

#Region " Control Events "
    ''' <summary>
    ''' T Ic Leavinde End Kontrolll yapiyoruz.
    ''' </summary>
    Private Sub txtTYic_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTYic.Leave, txtNemYIc.Leave
        ' Handles the Leave event of both boxes. Because of the ElseIf, at most one box is
        ' restored per call: an invalid temperature is put back from the stored pair and the
        ' humidity is not checked that time. After the pressures are recomputed, the two boxes
        ' become the new stored pair.
        Dim arrYogusmaSabitleri() As String = Split(YogusmaSabitleri, "|")

        If Me.txtTYic.Text = "" Or IsNumeric(Me.txtTYic.Text) = False Then
            Me.txtTYic.Text = arrYogusmaSabitleri(0)
        ElseIf Me.txtNemYIc.Text = "" Or IsNumeric(Me.txtNemYIc.Text) = False Then
            Me.txtNemYIc.Text = arrYogusmaSabitleri(1)
        End If
        Call BasinclariBul()

        YogusmaSabitleri = Me.txtTYic.Text & "|" & Me.txtNemYIc.Text

    End Sub

    ''' <summary>
    ''' Writes all 52 grid labels: region 1's cell 0 turns red, its twelve month cells get the Info
    ''' color and the other three rows get DefaultColor. Any Ayarla call therefore fully replaces
    ''' the previous highlight, whichever region held it.
    ''' </summary>
    Public Sub Bolge1Ayarla()
        Me.lbl10.BackColor = Color.FromName("Red")
        Me.lbl11.BackColor = Color.FromName("Info")
        Me.lbl12.BackColor = Color.FromName("Info")
        Me.lbl13.BackColor = Color.FromName("Info")
        Me.lbl14.BackColor = Color.FromName("Info")
        Me.lbl15.BackColor = Color.FromName("Info")
        Me.lbl16.BackColor = Color.FromName("Info")
        Me.lbl17.BackColor = Color.FromName("Info")
        Me.lbl18.BackColor = Color.FromName("Info")
        Me.lbl19.BackColor = Color.FromName("Info")
        Me.lbl110.BackColor = Color.FromName("Info")
        Me.lbl111.BackColor = Color.FromName("Info")
        Me.lbl112.BackColor = Color.FromName("Info")

        Me.lbl20.BackColor = DefaultColor
        Me.lbl21.BackColor = DefaultColor
        Me.lbl22.BackColor = DefaultColor
        Me.lbl23.BackColor = DefaultColor
        Me.lbl24.BackColor = DefaultColor
        Me.lbl25.BackColor = DefaultColor
        Me.lbl26.BackColor = DefaultColor
        Me.lbl27.BackColor = DefaultColor
        Me.lbl28.BackColor = DefaultColor
        Me.lbl29.BackColor = DefaultColor
        Me.lbl210.BackColor = DefaultColor
        Me.lbl211.BackColor = DefaultColor
        Me.lbl212.BackColor = DefaultColor

        Me.lbl30.BackColor = DefaultColor
        Me.lbl31.BackColor = DefaultColor
        Me.lbl32.BackColor = DefaultColor
        Me.lbl33.BackColor = DefaultColor
        Me.lbl34.BackColor = DefaultColor
        Me.lbl35.BackColor = DefaultColor
        Me.lbl36.BackColor = DefaultColor
        Me.lbl37.BackColor = DefaultColor
        Me.lbl38.BackColor = DefaultColor
        Me.lbl39.BackColor = DefaultColor
        Me.lbl310.BackColor = DefaultColor
        Me.lbl311.BackColor = DefaultColor
        Me.lbl312.BackColor = DefaultColor

        Me.lbl40.BackColor = DefaultColor
        Me.lbl41.BackColor = DefaultColor
        Me.lbl42.BackColor = DefaultColor
        Me.lbl43.BackColor = DefaultColor
        Me.lbl44.BackColor = DefaultColor
        Me.lbl45.BackColor = DefaultColor
        Me.lbl46.BackColor = DefaultColor
        Me.lbl47.BackColor = DefaultColor
        Me.lbl48.BackColor = DefaultColor
        Me.lbl49.BackColor = DefaultColor
        Me.lbl410.BackColor = DefaultColor
        Me.lbl411.BackColor = DefaultColor
        Me.lbl412.BackColor = DefaultColor
    End Sub

    ''' <summary>
    ''' Same coloring as Bolge1Ayarla with row 2 selected; rows 1, 3 and 4 are reset to
    ''' DefaultColor.
    ''' </summary>
    Public Sub Bolge2Ayarla()
        Me.lbl20.BackColor = Color.FromName("Red")
        Me.lbl21.BackColor = Color.FromName("Info")
        Me.lbl22.BackColor = Color.FromName("Info")
        Me.lbl23.BackColor = Color.FromName("Info")
        Me.lbl24.BackColor = Color.FromName("Info")
        Me.lbl25.BackColor = Color.FromName("Info")
        Me.lbl26.BackColor = Color.FromName("Info")
        Me.lbl27.BackColor = Color.FromName("Info")
        Me.lbl28.BackColor = Color.FromName("Info")
        Me.lbl29.BackColor = Color.FromName("Info")
        Me.lbl210.BackColor = Color.FromName("Info")
        Me.lbl211.BackColor = Color.FromName("Info")
        Me.lbl212.BackColor = Color.FromName("Info")

        Me.lbl10.BackColor = DefaultColor
        Me.lbl11.BackColor = DefaultColor
        Me.lbl12.BackColor = DefaultColor
        Me.lbl13.BackColor = DefaultColor
        Me.lbl14.BackColor = DefaultColor
        Me.lbl15.BackColor = DefaultColor
        Me.lbl16.BackColor = DefaultColor
        Me.lbl17.BackColor = DefaultColor
        Me.lbl18.BackColor = DefaultColor
        Me.lbl19.BackColor = DefaultColor
        Me.lbl110.BackColor = DefaultColor
        Me.lbl111.BackColor = DefaultColor
        Me.lbl112.BackColor = DefaultColor

        Me.lbl30.BackColor = DefaultColor
        Me.lbl31.BackColor = DefaultColor
        Me.lbl32.BackColor = DefaultColor
        Me.lbl33.BackColor = DefaultColor
        Me.lbl34.BackColor = DefaultColor
        Me.lbl35.BackColor = DefaultColor
        Me.lbl36.BackColor = DefaultColor
        Me.lbl37.BackColor = DefaultColor
        Me.lbl38.BackColor = DefaultColor
        Me.lbl39.BackColor = DefaultColor
        Me.lbl310.BackColor = DefaultColor
        Me.lbl311.BackColor = DefaultColor
        Me.lbl312.BackColor = DefaultColor

        Me.lbl40.BackColor = DefaultColor
        Me.lbl41.BackColor = DefaultColor
        Me.lbl42.BackColor = DefaultColor
        Me.lbl43.BackColor = DefaultColor
        Me.lbl44.BackColor = DefaultColor
        Me.lbl45.BackColor = DefaultColor
        Me.lbl46.BackColor = DefaultColor
        Me.lbl47.BackColor = DefaultColor
        Me.lbl48.BackColor = DefaultColor
        Me.lbl49.BackColor = DefaultColor
        Me.lbl410.BackColor = DefaultColor
        Me.lbl411.BackColor = DefaultColor
        Me.lbl412.BackColor = DefaultColor
    End Sub

    ''' <summary>
    ''' Same coloring with row 3 selected; rows 1, 2 and 4 are reset.
    ''' </summary>
    Public Sub Bolge3Ayarla()
        Me.lbl30.BackColor = Color.FromName("Red")
        Me.lbl31.BackColor = Color.FromName("Info")
        Me.lbl32.BackColor = Color.FromName("Info")
        Me.lbl33.BackColor = Color.FromName("Info")
        Me.lbl34.BackColor = Color.FromName("Info")
        Me.lbl35.BackColor = Color.FromName("Info")
        Me.lbl36.BackColor = Color.FromName("Info")
        Me.lbl37.BackColor = Color.FromName("Info")
        Me.lbl38.BackColor = Color.FromName("Info")
        Me.lbl39.BackColor = Color.FromName("Info")
        Me.lbl310.BackColor = Color.FromName("Info")
        Me.lbl311.BackColor = Color.FromName("Info")
        Me.lbl312.BackColor = Color.FromName("Info")

        Me.lbl10.BackColor = DefaultColor
        Me.lbl11.BackColor = DefaultColor
        Me.lbl12.BackColor = DefaultColor
        Me.lbl13.BackColor = DefaultColor
        Me.lbl14.BackColor = DefaultColor
        Me.lbl15.BackColor = DefaultColor
        Me.lbl16.BackColor = DefaultColor
        Me.lbl17.BackColor = DefaultColor
        Me.lbl18.BackColor = DefaultColor
        Me.lbl19.BackColor = DefaultColor
        Me.lbl110.BackColor = DefaultColor
        Me.lbl111.BackColor = DefaultColor
        Me.lbl112.BackColor = DefaultColor

        Me.lbl20.BackColor = DefaultColor
        Me.lbl21.BackColor = DefaultColor
        Me.lbl22.BackColor = DefaultColor
        Me.lbl23.BackColor = DefaultColor
        Me.lbl24.BackColor = DefaultColor
        Me.lbl25.BackColor = DefaultColor
        Me.lbl26.BackColor = DefaultColor
        Me.lbl27.BackColor = DefaultColor
        Me.lbl28.BackColor = DefaultColor
        Me.lbl29.BackColor = DefaultColor
        Me.lbl210.BackColor = DefaultColor
        Me.lbl211.BackColor = DefaultColor
        Me.lbl212.BackColor = DefaultColor

        Me.lbl40.BackColor = DefaultColor
        Me.lbl41.BackColor = DefaultColor
        Me.lbl42.BackColor = DefaultColor
        Me.lbl43.BackColor = DefaultColor
        Me.lbl44.BackColor = DefaultColor
        Me.lbl45.BackColor = DefaultColor
        Me.lbl46.BackColor = DefaultColor
        Me.lbl47.BackColor = DefaultColor
        Me.lbl48.BackColor = DefaultColor
        Me.lbl49.BackColor = DefaultColor
        Me.lbl410.BackColor = DefaultColor
        Me.lbl411.BackColor = DefaultColor
        Me.lbl412.BackColor = DefaultColor
    End Sub

    ''' <summary>
    ''' Same coloring with row 4 selected; rows 1, 3 and 2 are reset.
    ''' </summary>
    Public Sub Bolge4Ayarla()
        Me.lbl40.BackColor = Color.FromName("Red")
        Me.lbl41.BackColor = Color.FromName("Info")
        Me.lbl42.BackColor = Color.FromName("Info")
        Me.lbl43.BackColor = Color.FromName("Info")
        Me.lbl44.BackColor = Color.FromName("Info")
        Me.lbl45.BackColor = Color.FromName("Info")
        Me.lbl46.BackColor = Color.FromName("Info")
        Me.lbl47.BackColor = Color.FromName("Info")
        Me.lbl48.BackColor = Color.FromName("Info")
        Me.lbl49.BackColor = Color.FromName("Info")
        Me.lbl410.BackColor = Color.FromName("Info")
        Me.lbl411.BackColor = Color.FromName("Info")
        Me.lbl412.BackColor = Color.FromName("Info")

        Me.lbl10.BackColor = DefaultColor
        Me.lbl11.BackColor = DefaultColor
        Me.lbl12.BackColor = DefaultColor
        Me.lbl13.BackColor = DefaultColor
        Me.lbl14.BackColor = DefaultColor
        Me.lbl15.BackColor = DefaultColor
        Me.lbl16.BackColor = DefaultColor
        Me.lbl17.BackColor = DefaultColor
        Me.lbl18.BackColor = DefaultColor
        Me.lbl19.BackColor = DefaultColor
        Me.lbl110.BackColor = DefaultColor
        Me.lbl111.BackColor = DefaultColor
        Me.lbl112.BackColor = DefaultColor

        Me.lbl30.BackColor = DefaultColor
        Me.lbl31.BackColor = DefaultColor
        Me.lbl32.BackColor = DefaultColor
        Me.lbl33.BackColor = DefaultColor
        Me.lbl34.BackColor = DefaultColor
        Me.lbl35.BackColor = DefaultColor
        Me.lbl36.BackColor = DefaultColor
        Me.lbl37.BackColor = DefaultColor
        Me.lbl38.BackColor = DefaultColor
        Me.lbl39.BackColor = DefaultColor
        Me.lbl310.BackColor = DefaultColor
        Me.lbl311.BackColor = DefaultColor
        Me.lbl312.BackColor = DefaultColor

        Me.lbl20.BackColor = DefaultColor
        Me.lbl21.BackColor = DefaultColor
        Me.lbl22.BackColor = DefaultColor
        Me.lbl23.BackColor = DefaultColor
        Me.lbl24.BackColor = DefaultColor
        Me.lbl25.BackColor = DefaultColor
        Me.lbl26.BackColor = DefaultColor
        Me.lbl27.BackColor = DefaultColor
        Me.lbl28.BackColor = DefaultColor
        Me.lbl29.BackColor = DefaultColor
        Me.lbl210.BackColor = DefaultColor
        Me.lbl211.BackColor = DefaultColor
        Me.lbl212.BackColor = DefaultColor
    End Sub

    ''' <summary>
    ''' Scans every row of dtTDTemp and copies the month values of each row whose BolgeID is 1 into
    ''' lbl11 through lbl112, with Ekim, Kasim and Aralik going to lbl110, lbl111 and lbl112. If
    ''' several rows match, the last one's values remain; if none matches, the labels keep their
    ''' earlier text. Each Double is turned into text in the current culture's number format.
    ''' </summary>
    Public Sub Bolge1Degerleri()
        For Each dr As DataRow In dtTDTemp.Rows
            If dr("BolgeID") = 1 Then
                Me.lbl11.Text = dr("Ocak")
                Me.lbl12.Text = dr("Subat")
                Me.lbl13.Text = dr("Mart")
                Me.lbl14.Text = dr("Nisan")
                Me.lbl15.Text = dr("Mayis")
                Me.lbl16.Text = dr("Haziran")
                Me.lbl17.Text = dr("Temmuz")
                Me.lbl18.Text = dr("Agustos")
                Me.lbl19.Text = dr("Eylul")
                Me.lbl110.Text = dr("Ekim")
                Me.lbl111.Text = dr("Kasim")
                Me.lbl112.Text = dr("Aralik")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as Bolge1Degerleri for BolgeID 2, filling lbl21 through lbl212.
    ''' </summary>
    Public Sub Bolge2Degerleri()
        For Each dr As DataRow In dtTDTemp.Rows
            If dr("BolgeID") = 2 Then
                Me.lbl21.Text = dr("Ocak")
                Me.lbl22.Text = dr("Subat")
                Me.lbl23.Text = dr("Mart")
                Me.lbl24.Text = dr("Nisan")
                Me.lbl25.Text = dr("Mayis")
                Me.lbl26.Text = dr("Haziran")
                Me.lbl27.Text = dr("Temmuz")
                Me.lbl28.Text = dr("Agustos")
                Me.lbl29.Text = dr("Eylul")
                Me.lbl210.Text = dr("Ekim")
                Me.lbl211.Text = dr("Kasim")
                Me.lbl212.Text = dr("Aralik")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as Bolge1Degerleri for BolgeID 3, filling lbl31 through lbl312.
    ''' </summary>
    Public Sub Bolge3Degerleri()
        For Each dr As DataRow In dtTDTemp.Rows
            If dr("BolgeID") = 3 Then
                Me.lbl31.Text = dr("Ocak")
                Me.lbl32.Text = dr("Subat")
                Me.lbl33.Text = dr("Mart")
                Me.lbl34.Text = dr("Nisan")
                Me.lbl35.Text = dr("Mayis")
                Me.lbl36.Text = dr("Haziran")
                Me.lbl37.Text = dr("Temmuz")
                Me.lbl38.Text = dr("Agustos")
                Me.lbl39.Text = dr("Eylul")
                Me.lbl310.Text = dr("Ekim")
                Me.lbl311.Text = dr("Kasim")
                Me.lbl312.Text = dr("Aralik")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as Bolge1Degerleri for BolgeID 4, filling lbl41 through lbl412.
    ''' </summary>
    Public Sub Bolge4Degerleri()
        For Each dr As DataRow In dtTDTemp.Rows
            If dr("BolgeID") = 4 Then
                Me.lbl41.Text = dr("Ocak")
                Me.lbl42.Text = dr("Subat")
                Me.lbl43.Text = dr("Mart")
                Me.lbl44.Text = dr("Nisan")
                Me.lbl45.Text = dr("Mayis")
                Me.lbl46.Text = dr("Haziran")
                Me.lbl47.Text = dr("Temmuz")
                Me.lbl48.Text = dr("Agustos")
                Me.lbl49.Text = dr("Eylul")
                Me.lbl410.Text = dr("Ekim")
                Me.lbl411.Text = dr("Kasim")
                Me.lbl412.Text = dr("Aralik")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs each time the form is shown or hidden. The region is looked up before TdYogusmaBul so
    ''' the highlight follows the current IlceID. The pair is split before the boxes are written:
    ''' writing the temperature raises TextChanged, which stores it with the old humidity text, and
    ''' the next line then writes the humidity captured here, whose own TextChanged stores the pair
    ''' taken on entry.
    ''' </summary>
    Private Sub Parametre_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Dim arrYogusmaSabitleri() As String = Split(YogusmaSabitleri, "|")

        TanimFonksiyonlari.SetFormPosition(Me)

        Call BolgeNumarasiBul()
        Call TdYogusmaBul()

        Me.txtTYic.Text = arrYogusmaSabitleri(0)
        Me.txtNemYIc.Text = arrYogusmaSabitleri(1)
    End Sub

    Private Sub txtNemYIc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNemYIc.KeyPress
        Dim keycode As Integer = Asc(e.KeyChar)
        ' Digits and Backspace drop through to GoTo exitsub and are accepted; every other key
        ' jumps to the checks below.
        Select Case keycode
            Case 48 To 57, Keys.Back
            Case Else
                GoTo [continue]
        End Select
        GoTo exitsub
[continue]:
        ' Enter is let through; a comma is accepted only while the box has none, so after "6,5" a
        ' second comma is refused, even if it would replace a selected comma. All other keys are
        ' marked handled and never reach the box.
        Select Case keycode
            Case Keys.Enter
                GoTo exitsub
        End Select
        Select Case keycode
            Case 44
                If InStr(txtNemYIc.Text, ",") = 0 Then e.Handled = False Else e.Handled = True
            Case Else
                e.Handled = True
        End Select
        Exit Sub
exitsub:
        e.Handled = False
    End Sub

    Private Sub txtTYic_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTYic.KeyPress
        Dim keycode As Integer = Asc(e.KeyChar)
        ' Same key flow as the humidity box, with one addition below for the minus sign.
        Select Case keycode
            Case 48 To 57, Keys.Back
            Case Else
                GoTo [continue]
        End Select
        GoTo exitsub
[continue]:
        Select Case keycode
            Case Keys.Enter
                GoTo exitsub
        End Select
        Select Case keycode
            Case 44
                If InStr(txtTYic.Text, ",") = 0 Then e.Handled = False Else e.Handled = True
            ' A minus is accepted only while the box is empty, so it can only be typed as the
            ' first character; once "5" is present, a minus is refused even with the caret at the
            ' start.
            Case 45
                'Eksi Olabilir...
                If Me.txtTYic.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Case Else
                e.Handled = True
        End Select
        Exit Sub
exitsub:
        e.Handled = False
    End Sub

    'So now to prevent hackers from entering other invalid characters through the clipboards or drops

    Private Sub txtNemYIc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNemYIc.TextChanged, txtTYic.TextChanged

        ' Handles TextChanged for both boxes. Putting a stored value back raises TextChanged
        ' again, so the nested call checks and stores the pair before this one continues. Because
        ' each accepted change rewrites the stored pair, a revert returns to the last accepted
        ' text: typing 2 then 5 stores 25, and a further 3 giving "253" reverts to "25".
        Dim arrYogusmaSabitleri() As String = Split(YogusmaSabitleri, "|")

        ' An empty temperature is left empty. The code below then neither recalculates nor stores
        ' the pair until the box holds a value again.
        If Me.txtTYic.Text = "" Then
            Me.txtTYic.Text = ""
        ElseIf IsNumeric(Me.txtTYic.Text) = True AndAlso (CDbl(Me.txtTYic.Text) >= 31 Or CDbl(Me.txtTYic.Text) <= -21) Then
            Me.txtTYic.Text = arrYogusmaSabitleri(0)
        ElseIf IsNumeric(Me.txtTYic.Text) = False Then
            ' A lone "-" fails IsNumeric but is kept so that a negative value can be typed one
            ' character at a time.
            If Me.txtTYic.Text = "-" Then
                Me.txtTYic.Text = "-"
            Else
                Me.txtTYic.Text = arrYogusmaSabitleri(0)
            End If
        End If

        ' The humidity box cannot be emptied: clearing it puts back the last stored humidity, and
        ' a value above 100 or below 0 reverts, so a third digit turning "65" into "650" gives
        ' back "65".
        If Me.txtNemYIc.Text = "" Then
            Me.txtNemYIc.Text = arrYogusmaSabitleri(1)
        ElseIf IsNumeric(Me.txtNemYIc.Text) = False Then
            Me.txtNemYIc.Text = arrYogusmaSabitleri(1)
        ElseIf CDbl(Me.txtNemYIc.Text) > 100 Or CDbl(Me.txtNemYIc.Text) < 0 Then
            Me.txtNemYIc.Text = arrYogusmaSabitleri(1)
        End If

        ' Recalculation and saving wait while the temperature is only "-" or empty, so the stored
        ' pair never holds a bare minus or an empty temperature.
        If Me.txtTYic.Text <> "-" AndAlso Me.txtTYic.Text <> "" Then
            Call BasinclariBul()
            YogusmaSabitleri = Me.txtTYic.Text & "|" & Me.txtNemYIc.Text
        End If
    End Sub
#End Region

End Class
