' Holds the main window's state and setup. Simple properties wrap private fields for the page
' number, open file name, project id, project type and calculation and project flags, so other
' code reads and writes them without range checks. The constructor must run its steps in order:
' build the designer controls, turn on double buffering, then hand tlBarAna to a toolbar manager
' docked at the top. Dispose releases the designer component container before the base form cleans
' up. The remaining fields hold controls, child forms, data sets, tables and fixed-size arrays for
' the form's lifetime.
Imports System.Drawing.Printing
Imports XPToolsControl
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraCharts

Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Created in the constructor with this form passed as both arguments; it stays Nothing if
    ''' setup throws before that line and the user chooses to continue.
    ''' </summary>
    Private tolmanager As XPToolsControl.rpaulo.toolbar.ToolBarManager
    ''' <summary>
    ''' Starts as Nothing, unlike _OpenFileName, which starts as an empty string; it is reached
    ''' through DosyaAdiGetir.
    ''' </summary>
    Private _DosyaAdi As String 'microsoft asistanı asasr yapmak için.
    Private _OpenFileName As String = ""
    ''' <summary>
    ''' Starts as Nothing; no instance is created in the code shown.
    ''' </summary>
    Private _SaveFile As SaveProjects.SaveFile = Nothing
    ''' <summary>
    ''' Page numbering starts at 1.
    ''' </summary>
    Private _PageID As Integer = 1
    Public AmortismanPencereDegeri As Double
    ''' <summary>
    ''' Defaults mean no calculation has run, the project id is 0, the project type is 1 and no
    ''' project is open.
    ''' </summary>
    Private _HesaplamaOK As Boolean = False
    Private _ProjeID As Integer = 0
    Private _ProjeTuru As Short = 1
    Private _ProjeOK As Boolean = False

    ''' <summary>
    ''' Passes straight through to _PageID, so any integer, including zero or a negative number, is
    ''' stored unchanged.
    ''' </summary>
    Public Property __Page() As Integer
        Get
            Return _PageID
        End Get
        Set(ByVal Value As Integer)
            _PageID = Value
        End Set
    End Property

    ''' <summary>
    ''' Stores whatever it is given, including Nothing, which replaces the empty-string default.
    ''' </summary>
    Public Property OpenFileName() As String
        Get
            Return _OpenFileName
        End Get
        Set(ByVal Value As String)
            _OpenFileName = Value
        End Set
    End Property


    Public Property DosyaAdiGetir() As String

        Get
            Return _DosyaAdi
        End Get
        Set(ByVal Value As String)
            _DosyaAdi = Value
        End Set

    End Property
    ''' <summary>
    ''' Only records a flag; setting it to True does not run a calculation.
    ''' </summary>
    Public Property HesaplamaYapilmisMi() As Boolean

        Get
            Return _HesaplamaOK
        End Get
        Set(ByVal Value As Boolean)
            _HesaplamaOK = Value
        End Set

    End Property

    Public Property ProjeIDs() As Integer

        Get
            Return _ProjeID
        End Get
        Set(ByVal Value As Integer)
            _ProjeID = Value
        End Set

    End Property


    ''' <summary>
    ''' Short holds values from -32768 to 32767; the default is 1.
    ''' </summary>
    Public Property ProjeTuruNedir() As Short

        Get
            Return _ProjeTuru
        End Get
        Set(ByVal Value As Short)
            _ProjeTuru = Value
        End Set

    End Property
    Public Property ProjeAcilmisMi() As Boolean

        Get
            Return _ProjeOK
        End Get
        Set(ByVal Value As Boolean)
            _ProjeOK = Value
        End Set

    End Property

    ''' <summary>
    ''' Setup errors are caught and shown in a message box. Cancel ends the program. If the user
    ''' chooses to continue, construction still finishes and the form is returned even if the
    ''' toolbar was never attached.
    ''' </summary>
    Public Sub New()
        ' The base form must be constructed before InitializeComponent adds controls to it.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Try
            InitializeComponent()

            'Enable buffering to stop control flicker
            EnableDoubleBuffering()

            ' tlBarAna is declared without New, so it holds a control only after
            ' InitializeComponent has run; this line must therefore come after that call.
            tolmanager = New XPToolsControl.rpaulo.toolbar.ToolBarManager(Me, Me)
            ' The caption is set before the toolbar is handed to the manager.
            tlBarAna.Text = "Solrarex ToolBar"
            tolmanager.AddControl(tlBarAna, DockStyle.Top)

        Catch ex As Exception
            ' Chr(13) & Chr(10) puts the error text on its own line. DefaultDesktopOnly shows the
            ' box on the active desktop because the form is not yet visible. OK is the default
            ' button and lets construction finish; Cancel runs End.
            If MessageBox.Show("Program yüklenirken bir hata oluştu. Devam etmek istiyor musunuz?" & Chr(13) & Chr(10) & "Hata : " & ex.Message, "Dikkat", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly) = DialogResult.Cancel Then
                End
            End If
        End Try


    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only when disposing is True, not on the finalizer
        ' path where it is False.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Always runs, whatever the value of disposing, so the base form releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets handler methods bind to their events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents ilTreeview As System.Windows.Forms.ImageList
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents tlBarAna As System.Windows.Forms.ToolBar
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents NavigationPane1 As TD.Eyefinder.NavigationPane
    Friend WithEvents NavigationPane2 As TD.Eyefinder.NavigationPane
    Friend WithEvents NavigationPane3 As TD.Eyefinder.NavigationPane
    Friend WithEvents NavigationPane4 As TD.Eyefinder.NavigationPane
    Friend WithEvents NavigationPane5 As TD.Eyefinder.NavigationPane
    Friend WithEvents NavigationBar1 As TD.Eyefinder.NavigationBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents trvHesaplama As System.Windows.Forms.TreeView
    Friend WithEvents trvParametre As System.Windows.Forms.TreeView
    Friend WithEvents trvAmortisman As System.Windows.Forms.TreeView
    Friend WithEvents hlpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents OfficeMenus1 As Dev4Arabs.OfficeMenus
    Friend WithEvents mnAnaDosya As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents mnProjeOlustur As System.Windows.Forms.MenuItem
    Friend WithEvents mnAc As System.Windows.Forms.MenuItem
    Friend WithEvents mnKapat As System.Windows.Forms.MenuItem
    Friend WithEvents mnTumunuYazdir As System.Windows.Forms.MenuItem
    Friend WithEvents trvCizelgeler As System.Windows.Forms.TreeView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnDuzen As System.Windows.Forms.MenuItem
    Friend WithEvents mnKopyala As System.Windows.Forms.MenuItem
    Friend WithEvents mnMalzemeSil As System.Windows.Forms.MenuItem
    Friend WithEvents mnBilesenEkle As System.Windows.Forms.MenuItem
    Friend WithEvents mnBilesenkaydet As System.Windows.Forms.MenuItem
    Friend WithEvents mnHelpdosyasi As System.Windows.Forms.MenuItem
    Friend WithEvents mnHakkinda As System.Windows.Forms.MenuItem
    Friend WithEvents mnYapistir As System.Windows.Forms.MenuItem
    Friend WithEvents mnSatirEkle As System.Windows.Forms.MenuItem
    Friend WithEvents mnOzelFonksiyonlar As System.Windows.Forms.MenuItem
    Friend WithEvents mnYardim As System.Windows.Forms.MenuItem
    Friend WithEvents mnVeriGuncelle As System.Windows.Forms.MenuItem
    Friend WithEvents mnCikis As System.Windows.Forms.MenuItem
    Friend WithEvents tlbBtnProjeOlsutur As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblBtnDosyadanOku As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblSeperator1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblBtnTumunuYazdir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblSeperator2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblBtnKopyala As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblBtnYapistir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblSeperator3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents tblSatirEkle As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblMlzSil As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblMlzBilesenEkle As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblMlzBilesenKaydet As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Raised with no arguments. Its delegate type is declared just below, which VB allows because
    ''' member order within a class does not matter.
    ''' </summary>
    Public Event SplashOver As SplashOverEventHandler
    Public Delegate Sub SplashOverEventHandler()
    Friend WithEvents tblBtnTumunuSil As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblSeperator4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblBtnVeriTGuncelle As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblSeperator5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tblBtnHelp As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlbKaydet As System.Windows.Forms.ToolBarButton
    Friend WithEvents mnToolBar As System.Windows.Forms.MenuItem
    Friend WithEvents mnIpucu As System.Windows.Forms.MenuItem
    Friend WithEvents ImgYatay As System.Windows.Forms.ImageList
    Friend WithEvents ImgDikey As System.Windows.Forms.ImageList
    Friend WithEvents mnKesitYazdir As System.Windows.Forms.MenuItem
    Friend WithEvents mnKes As System.Windows.Forms.MenuItem
    Friend WithEvents mnProje1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnProje2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnProje3 As System.Windows.Forms.MenuItem
    Friend WithEvents trvVeriGirisi As System.Windows.Forms.TreeView
    Friend WithEvents mnKaydet As System.Windows.Forms.MenuItem
    Friend WithEvents mnTumunuSil As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents SplitX As System.Windows.Forms.Splitter
    Friend WithEvents mnFarkliKaydet As System.Windows.Forms.MenuItem
#End Region

    ''' <summary>
    ''' A Boolean field, so it starts False even without the initializer.
    ''' </summary>
    Private m_bLayoutCalled As Boolean = False
    Private m_dt As Date
    Dim frmMalzeme As Malzeme
    Dim frmProje As Proje
    Dim frmGunesEnerjisi As GunesEnerjisi
    Dim frmKapi As Kapi
    Dim frmPencere As Pencere
    Dim frmAmortisman As Amortisman
    Dim frmAmortismanParametreleri As AmortismanParametreleri
    Dim frmParametre As Parametre
    Dim frmIsiKoprusu As IsiKoprusu
    Dim frmYogusma As Yogusma
    Dim frmTipOf As TipOfTheDay
    Dim frmCizelgeProje As CizelgeRaporlari
    Dim dsIsiEnerjisi As DsIsiIhtiyaci
    Dim dsAnaRaporu As DsAnaCizelgeSeti
    Dim dsSubReport As DsAnaSubReport
    Dim dtIsiRaporu As DataTable
    Dim dsrptAnaRapor As DataTable
    Dim DsKesitDuvar As DsDuvarKesit
    Dim DsKesitTavan As DsKesitTavanTaban
    Dim rptDKesit As rptKesitDuvar
    Dim rptTKesit As RptKesitTavan
    Dim dtFormTabloRow As DataTable
    Dim Sql As String
    Dim ToplamAUDegeri As Double
    Dim sHelpFile As String
    ''' <summary>
    ''' All four are Int16, so as counters they overflow past 32767.
    ''' </summary>
    Dim irow, iii, ii, i As Int16
    Dim AmortismanCiktiDurumu As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive, so (0, 9) gives one row of ten string cells.
    ''' </summary>
    Dim DuvarKesidiDizisi(0, 9) As String
    ''' <summary>
    ''' One row of four cells typed Object, so it can hold mixed values.
    ''' </summary>
    Dim TavanTabanKesidiDizisi(0, 3) As Object
    Dim dtKesitDuvar As DataTable
    Dim dtKesitTavan As DataTable
    Dim dtGunesBase As DataTable

    Dim frmIpucu As TipOfTheDay

    Dim HOzgulIsiKaybi As Double
    Dim FiAylikOrtIcKazanc As Double

    'Aşağıda momentan kullanılmayan değişkenler kullanılmaktadır.
    Dim RIxGIxAP(8) As Double
    ''' <summary>
    ''' Upper bound 11 gives twelve elements, indexes 0 through 11.
    ''' </summary>
    Dim gArr(11) As Double
    ''' <summary>
    ''' Upper bounds 11 and 8 give 12 by 9 = 108 cells.
    ''' </summary>
    Dim IayArr(11, 8) As Double
    Dim KKOArr(11) As Double
    Dim NayArr(11) As Double
    Dim Tic As Double
    ''' <summary>
    ''' Twelve elements each, matching gArr, KKOArr and NayArr, so one index can walk all of these
    ''' arrays together.
    ''' </summary>
    Dim Tdis(11) As Double
    Dim QAylik(11) As Double
    Dim QToplamIsitmaİhtiyacı As Double

    Dim QToplamIsitmaİhtiyaciYalitimsiz As Double
    Dim HOzgulIsiKaybiYalitimsiz As Double

    ''' <summary>
    ''' Upper bounds 11 and 17 give 12 rows by 18 columns, 216 string cells.
    ''' </summary>
    Dim SicaklikCizelgesiDegerleri(11, 17) As String
    ''' <summary>
    ''' These are public and start at 0, so any code holding the form can read or overwrite them.
    ''' </summary>
    Public AmortismanRdb1 As Double = 0
    Public AmortismanRdb2 As Double = 0
    Public AmortismanRdb3 As Double = 0
    Public AmortismanRdb4 As Double = 0
    Public QRdb1 As Double = 0
    Public QRdb2 As Double = 0
    Public QRdb3 As Double = 0
    Public QRdb4 As Double = 0
    ''' <summary>
    ''' Starts False because no initializer is given.
    ''' </summary>
    Private FormLoaded As Boolean
End Class
