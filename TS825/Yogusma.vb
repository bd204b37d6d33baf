' Declares the state of a Windows Forms window: inputs, working tables, twelve-entry arrays and
' report data, plus its designer-declared controls. Properties with defaults take values from
' outside. Private DataTables and arrays hold the working state. Of the public DataSets, those
' whose names end in Sonuc are created empty and the rest start as Nothing. The constructor builds
' the controls before anything else, and Dispose releases the component container before handing
' off to the base form.
Partial Public Class Yogusma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pipe-delimited default with four fields, so a Split on "|" yields four strings; replacing it
    ''' through the property must keep that shape for any code that indexes the parts.
    ''' </summary>
    Dim _YogusmaDegerleri As String = "20|10|100|100"
    Public Property YogusmaDegerleri() As String
        Get
            Return _YogusmaDegerleri
        End Get
        Set(ByVal Value As String)
            _YogusmaDegerleri = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 0 until the property is set, so 0 means "not yet assigned".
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

    ''' <summary>
    ''' Backs KokIndeks even though the names differ, so a search for either name alone misses half
    ''' the uses; starts at 100.
    ''' </summary>
    Private _KokNo As Integer = 100
    Public Property KokIndeks() As Integer
        Get
            Return _KokNo
        End Get
        Set(ByVal Value As Integer)
            _KokNo = Value
        End Set
    End Property


    ''' <summary>
    ''' Backs DugumIndeks under a different name, with the same default of 100 as _KokNo.
    ''' </summary>
    Private _DugumNo As Integer = 100
    Public Property DugumIndeks() As Integer
        Get
            Return _DugumNo
        End Get
        Set(ByVal Value As Integer)
            _DugumNo = Value
        End Set
    End Property

    ''' <summary>
    ''' Public field rather than a property, so writes to it skip any validation or change
    ''' notification.
    ''' </summary>
    Public YogusmaTi As Integer
    Dim YogusmaArr() As String
    Dim BuharlasmaArr() As String
    ''' <summary>
    ''' Both tables are created empty with no columns; code that reads them must add columns first.
    ''' </summary>
    Dim dtSinirDegerleri As New DataTable
    Dim dtTdYogusma As New DataTable
    ''' <summary>
    ''' Both default to 0 on the form instance.
    ''' </summary>
    Dim BilesenSayisi, AltSatirSinirDegeri As Integer
    ''' <summary>
    ''' The TableName is fixed here and differs from dtNoktalar's, which matters because a DataSet
    ''' rejects two tables with the same name.
    ''' </summary>
    Dim dtTablo2 As New DataTable("AraCizelge")

    Dim dtNoktalar As New DataTable("dtKoordinatlar")
    Dim dtNoktalar2 As New DataTable("dtKoordinatlar2")

    ''' <summary>
    ''' VB gives the upper bound, so this holds 12 elements, indices 0 through 11.
    ''' </summary>
    Dim YogusmaKutlesi(11) As Double


    Private YuzeyAdi As String = "Dış Ortam"

    ''' <summary>
    ''' The two messages are the alternative outcomes of comparing the inner surface temperature
    ''' against 17 °C; exactly one of them applies to a given result.
    ''' </summary>
    Dim RPTMesaji1 As String = "* İç Yüzey Sıcaklığı 17 °C'nin üzerinde olduğundan iç yüzeyde küf oluşma riski yoktur."
    Dim RPTMesaji2 As String = "* İç Yüzey Sıcaklığı 17 °C'nin altında olduğundan iç yüzeyde küf oluşma riski vardır.Standarta uygun değildir."

    ''' <summary>
    ''' Starts at 1, not 0, so any loop or label numbering based on it counts from one.
    ''' </summary>
    Dim Kacinci As Integer = 1

    Dim dtCizelge1RPT As New DataTable
    Dim dtCizelge3RPT3Ay As New DataTable
    Dim dtCizelge3RPT4Ay As New DataTable
    ''' <summary>
    ''' These input sets have no New and stay Nothing until assigned; being Public, they can be set
    ''' from outside the form before use.
    ''' </summary>
    Public dsDuvarDisHavayaAcikY As System.Data.DataSet
    ''' <summary>
    ''' Each result set is instantiated here, so it is never Nothing but begins with no tables.
    ''' </summary>
    Public dsDuvarDisHavayaAcikSonuc As New System.Data.DataSet
    Public dsDuvarTopragaTemasEdenY As System.Data.DataSet
    Public dsDuvarTopragaTemasEdenSonuc As New System.Data.DataSet
    Public dsTavanCatiliKullanilanY As System.Data.DataSet
    Public dsTavanCatiliKullanilanASMY As System.Data.DataSet
    Public dsTavanCatiliKullanilanSonuc As New System.Data.DataSet
    Public dsTavanCatiliKullanilmayanY As System.Data.DataSet
    Public dsTavanCatiliKullanilmayanASMY As System.Data.DataSet
    Public dsTavanCatiliKullanilmayanSonuc As New System.Data.DataSet
    Public dsTavanUzeriAcikY As System.Data.DataSet
    Public dsTavanUzeriAcikASMY As System.Data.DataSet
    Public dsTavanUzeriAcikSonuc As New System.Data.DataSet
    Public dsTabanTopragaTemasEdenY As System.Data.DataSet
    Public dsTabanTopragaTemasEdenASMY As System.Data.DataSet
    Public dsTabanTopragaTemasEdenSonuc As New System.Data.DataSet
    Public dsTabanIsititilmayanIcOrtamaBitisikY As System.Data.DataSet
    Public dsTabanIsititilmayanIcOrtamaBitisikASMY As System.Data.DataSet
    Public dsTabanIsititilmayanIcOrtamaBitisikSonuc As New System.Data.DataSet
    Public dsTabanAcikGecitUzeriY As System.Data.DataSet
    Public dsTabanAcikGecitUzeriASMY As System.Data.DataSet
    Public dsTabanAcikGecitUzeriSonuc As New System.Data.DataSet

    ''' <summary>
    ''' With As New on a comma list, VB creates a separate DataTable for every name, so these eight
    ''' month tables do not share an instance.
    ''' </summary>
    Dim dtCizelge3RPT5Ay, dtCizelge3RPT6Ay, dtCizelge3RPT7Ay, dtCizelge3RPT8Ay, dtCizelge3RPT9Ay As New DataTable
    Dim dtCizelge3RPT10Ay, dtCizelge3RPT11Ay, dtCizelge3RPT12Ay As New DataTable
    Dim dtCizelge4RPT As New DataTable
    ''' <summary>
    ''' Upper bounds 11 and 1 give a 12-by-2 grid: twelve rows, each with two values.
    ''' </summary>
    Dim YogusanSuKutlesi(11, 1) As Double
    ''' <summary>
    ''' Twelve integer slots, all 0 until written.
    ''' </summary>
    Dim SatirIndeks(11) As Integer
    Dim SabitCarpan As Double = 0.0005184
    ''' <summary>
    ''' Both default to 0, which is outside a one-based month range, so 0 shows that no value has
    ''' been set.
    ''' </summary>
    Dim YogusmaBaslangicAyi, YogusmaBitisAyi As Integer
    Private TekNoktaMiCiftNoktaMi As Boolean
    ''' <summary>
    ''' Two rows by four columns of strings, all Nothing initially.
    ''' </summary>
    Dim TempArrCizelge4(1, 3) As String
    ''' <summary>
    ''' Starts True, so the state reads as positive until code clears it.
    ''' </summary>
    Private YogusmaVarMi As Boolean = True
    Private TiKontrol As String
    Private Mesaj As String = ""
    ''' <summary>
    ''' Arrays of Label references, 2-by-9 and 2-by-4; every slot is Nothing until filled, so
    ''' indexing before setup gives a null reference.
    ''' </summary>
    Public lblArrOcak(1, 8), lblArrAltAyToplamlari(1, 3) As Label


    ''' <summary>
    ''' qArr and TdArr hold 12 doubles each, and ArrBilesenler is a 2-by-9 string grid.
    ''' </summary>
    Public qArr(11), TdArr(11) As Double, ArrBilesenler(1, 8) As String
    ''' <summary>
    ''' KumalatifSD has two elements; AylikSuKutlesiParametreleri is 12 rows by 7 columns.
    ''' </summary>
    Public KumalatifSD(1), AylikSuKutlesiParametreleri(11, 6) As Double

    ''' <summary>
    ''' Container the designer fills with non-control components; Dispose relies on it to free them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must come first so that the WithEvents fields below refer to real
    ''' controls before EnableDoubleBuffering runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        EnableDoubleBuffering()
    End Sub

    ''' <summary>
    ''' Standard dispose pattern: disposing is True on an explicit Dispose and False from
    ''' finalization, when managed objects must not be touched.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Guards against a form whose designer code created no components, leaving the
            ' container Nothing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Called last so the base form tears down its own handle only after the owned components
        ' are released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses attach handlers; assigning a new control to any of
    ''' these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblDSBYic As System.Windows.Forms.Label
    Friend WithEvents trvYapiBilesenleri As System.Windows.Forms.TreeView
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblTYic As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblSBKBYic As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lblNemYic As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents tbpGrafik As System.Windows.Forms.TabPage
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBolgeNe As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbpCizelge As System.Windows.Forms.TabPage
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents tbpSonuc As System.Windows.Forms.TabPage
    Friend WithEvents tbpYapiSec As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Report viewer controls show the report output on their tab pages.
    ''' </summary>
    Friend WithEvents CryRptCizelge1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbYogusma As System.Windows.Forms.TabControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblBaslik As System.Windows.Forms.Label
    Friend WithEvents tbpCizelge3 As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CryRptCizelge3 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnTamam As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblNem5 As System.Windows.Forms.Label
    Friend WithEvents lblNem6 As System.Windows.Forms.Label
    Friend WithEvents lblNem3 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblNem4 As System.Windows.Forms.Label
    Friend WithEvents lblNem1 As System.Windows.Forms.Label
    Friend WithEvents lblNem2 As System.Windows.Forms.Label
    Friend WithEvents lblNem11 As System.Windows.Forms.Label
    Friend WithEvents lblNem12 As System.Windows.Forms.Label
    Friend WithEvents lblNem9 As System.Windows.Forms.Label
    Friend WithEvents lblNem10 As System.Windows.Forms.Label
    Friend WithEvents lblNem7 As System.Windows.Forms.Label
    Friend WithEvents lblNem8 As System.Windows.Forms.Label
    Friend WithEvents chkSelect As System.Windows.Forms.CheckBox
    Friend WithEvents btnGraphicReport As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the images that controls such as the tree view can refer to by index or key.
    ''' </summary>
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lbl5 As System.Windows.Forms.Label
End Class
