Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing.Printing
Imports System.Windows.Forms.ToolBarButton
Imports System.Text
Imports System.Drawing.Color
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports System.ComponentModel.Design
Imports DevExpress.XtraCharts
Imports System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.VisualBasic.DateAndTime
Imports TD.Eyefinder
Partial Public Class AnaForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AnaForm))
        Me.ilTreeview = New System.Windows.Forms.ImageList(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnAnaDosya = New System.Windows.Forms.MenuItem
        Me.mnProjeOlustur = New System.Windows.Forms.MenuItem
        Me.mnAc = New System.Windows.Forms.MenuItem
        Me.mnKapat = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.mnKaydet = New System.Windows.Forms.MenuItem
        Me.mnFarkliKaydet = New System.Windows.Forms.MenuItem
        Me.mnTumunuYazdir = New System.Windows.Forms.MenuItem
        Me.mnKesitYazdir = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnCikis = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnProje1 = New System.Windows.Forms.MenuItem
        Me.mnProje2 = New System.Windows.Forms.MenuItem
        Me.mnProje3 = New System.Windows.Forms.MenuItem
        Me.mnDuzen = New System.Windows.Forms.MenuItem
        Me.mnKes = New System.Windows.Forms.MenuItem
        Me.mnKopyala = New System.Windows.Forms.MenuItem
        Me.mnYapistir = New System.Windows.Forms.MenuItem
        Me.mnTumunuSil = New System.Windows.Forms.MenuItem
        Me.mnSatirEkle = New System.Windows.Forms.MenuItem
        Me.mnToolBar = New System.Windows.Forms.MenuItem
        Me.mnOzelFonksiyonlar = New System.Windows.Forms.MenuItem
        Me.mnMalzemeSil = New System.Windows.Forms.MenuItem
        Me.mnBilesenEkle = New System.Windows.Forms.MenuItem
        Me.mnBilesenkaydet = New System.Windows.Forms.MenuItem
        Me.mnVeriGuncelle = New System.Windows.Forms.MenuItem
        Me.mnYardim = New System.Windows.Forms.MenuItem
        Me.mnHelpdosyasi = New System.Windows.Forms.MenuItem
        Me.mnHakkinda = New System.Windows.Forms.MenuItem
        Me.mnIpucu = New System.Windows.Forms.MenuItem
        Me.tlBarAna = New System.Windows.Forms.ToolBar
        Me.tlbBtnProjeOlsutur = New System.Windows.Forms.ToolBarButton
        Me.tblBtnDosyadanOku = New System.Windows.Forms.ToolBarButton
        Me.tblSeperator1 = New System.Windows.Forms.ToolBarButton
        Me.tlbKaydet = New System.Windows.Forms.ToolBarButton
        Me.tblBtnTumunuYazdir = New System.Windows.Forms.ToolBarButton
        Me.tblSeperator2 = New System.Windows.Forms.ToolBarButton
        Me.tblBtnKopyala = New System.Windows.Forms.ToolBarButton
        Me.tblBtnYapistir = New System.Windows.Forms.ToolBarButton
        Me.tblSeperator3 = New System.Windows.Forms.ToolBarButton
        Me.tblSatirEkle = New System.Windows.Forms.ToolBarButton
        Me.tblMlzSil = New System.Windows.Forms.ToolBarButton
        Me.tblMlzBilesenEkle = New System.Windows.Forms.ToolBarButton
        Me.tblMlzBilesenKaydet = New System.Windows.Forms.ToolBarButton
        Me.tblBtnTumunuSil = New System.Windows.Forms.ToolBarButton
        Me.tblSeperator4 = New System.Windows.Forms.ToolBarButton
        Me.tblBtnVeriTGuncelle = New System.Windows.Forms.ToolBarButton
        Me.tblSeperator5 = New System.Windows.Forms.ToolBarButton
        Me.tblBtnHelp = New System.Windows.Forms.ToolBarButton
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.NavigationPane1 = New TD.Eyefinder.NavigationPane
        Me.trvCizelgeler = New System.Windows.Forms.TreeView
        Me.NavigationPane2 = New TD.Eyefinder.NavigationPane
        Me.trvHesaplama = New System.Windows.Forms.TreeView
        Me.NavigationPane3 = New TD.Eyefinder.NavigationPane
        Me.trvAmortisman = New System.Windows.Forms.TreeView
        Me.trvParametre = New System.Windows.Forms.TreeView
        Me.NavigationPane4 = New TD.Eyefinder.NavigationPane
        Me.NavigationPane5 = New TD.Eyefinder.NavigationPane
        Me.trvVeriGirisi = New System.Windows.Forms.TreeView
        Me.NavigationBar1 = New TD.Eyefinder.NavigationBar
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.hlpProvider1 = New System.Windows.Forms.HelpProvider
        Me.SplitX = New System.Windows.Forms.Splitter
        Me.OfficeMenus1 = New Dev4Arabs.OfficeMenus(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ImgYatay = New System.Windows.Forms.ImageList(Me.components)
        Me.ImgDikey = New System.Windows.Forms.ImageList(Me.components)
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.NavigationPane1.SuspendLayout()
        Me.NavigationPane2.SuspendLayout()
        Me.NavigationPane3.SuspendLayout()
        Me.NavigationPane4.SuspendLayout()
        Me.NavigationPane5.SuspendLayout()
        Me.NavigationBar1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ilTreeview
        '
        Me.ilTreeview.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ilTreeview.ImageSize = CType(resources.GetObject("ilTreeview.ImageSize"), System.Drawing.Size)
        Me.ilTreeview.ImageStream = CType(resources.GetObject("ilTreeview.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilTreeview.TransparentColor = System.Drawing.Color.Transparent
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnAnaDosya, Me.mnDuzen, Me.mnOzelFonksiyonlar, Me.mnYardim})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnAnaDosya
        '
        Me.mnAnaDosya.Enabled = CType(resources.GetObject("mnAnaDosya.Enabled"), Boolean)
        Me.mnAnaDosya.Index = 0
        Me.mnAnaDosya.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnProjeOlustur, Me.mnAc, Me.mnKapat, Me.MenuItem25, Me.mnKaydet, Me.mnFarkliKaydet, Me.mnTumunuYazdir, Me.mnKesitYazdir, Me.MenuItem8, Me.mnCikis, Me.MenuItem1})
        Me.mnAnaDosya.Shortcut = CType(resources.GetObject("mnAnaDosya.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnAnaDosya.ShowShortcut = CType(resources.GetObject("mnAnaDosya.ShowShortcut"), Boolean)
        Me.mnAnaDosya.Text = resources.GetString("mnAnaDosya.Text")
        Me.mnAnaDosya.Visible = CType(resources.GetObject("mnAnaDosya.Visible"), Boolean)
        '
        'mnProjeOlustur
        '
        Me.mnProjeOlustur.Enabled = CType(resources.GetObject("mnProjeOlustur.Enabled"), Boolean)
        Me.mnProjeOlustur.Index = 0
        Me.mnProjeOlustur.Shortcut = CType(resources.GetObject("mnProjeOlustur.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnProjeOlustur.ShowShortcut = CType(resources.GetObject("mnProjeOlustur.ShowShortcut"), Boolean)
        Me.mnProjeOlustur.Text = resources.GetString("mnProjeOlustur.Text")
        Me.mnProjeOlustur.Visible = CType(resources.GetObject("mnProjeOlustur.Visible"), Boolean)
        '
        'mnAc
        '
        Me.mnAc.Enabled = CType(resources.GetObject("mnAc.Enabled"), Boolean)
        Me.mnAc.Index = 1
        Me.mnAc.Shortcut = CType(resources.GetObject("mnAc.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnAc.ShowShortcut = CType(resources.GetObject("mnAc.ShowShortcut"), Boolean)
        Me.mnAc.Text = resources.GetString("mnAc.Text")
        Me.mnAc.Visible = CType(resources.GetObject("mnAc.Visible"), Boolean)
        '
        'mnKapat
        '
        Me.mnKapat.Enabled = CType(resources.GetObject("mnKapat.Enabled"), Boolean)
        Me.mnKapat.Index = 2
        Me.mnKapat.Shortcut = CType(resources.GetObject("mnKapat.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnKapat.ShowShortcut = CType(resources.GetObject("mnKapat.ShowShortcut"), Boolean)
        Me.mnKapat.Text = resources.GetString("mnKapat.Text")
        Me.mnKapat.Visible = CType(resources.GetObject("mnKapat.Visible"), Boolean)
        '
        'MenuItem25
        '
        Me.MenuItem25.Enabled = CType(resources.GetObject("MenuItem25.Enabled"), Boolean)
        Me.MenuItem25.Index = 3
        Me.MenuItem25.Shortcut = CType(resources.GetObject("MenuItem25.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem25.ShowShortcut = CType(resources.GetObject("MenuItem25.ShowShortcut"), Boolean)
        Me.MenuItem25.Text = resources.GetString("MenuItem25.Text")
        Me.MenuItem25.Visible = CType(resources.GetObject("MenuItem25.Visible"), Boolean)
        '
        'mnKaydet
        '
        Me.mnKaydet.Enabled = CType(resources.GetObject("mnKaydet.Enabled"), Boolean)
        Me.mnKaydet.Index = 4
        Me.mnKaydet.Shortcut = CType(resources.GetObject("mnKaydet.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnKaydet.ShowShortcut = CType(resources.GetObject("mnKaydet.ShowShortcut"), Boolean)
        Me.mnKaydet.Text = resources.GetString("mnKaydet.Text")
        Me.mnKaydet.Visible = CType(resources.GetObject("mnKaydet.Visible"), Boolean)
        '
        'mnFarkliKaydet
        '
        Me.mnFarkliKaydet.Enabled = CType(resources.GetObject("mnFarkliKaydet.Enabled"), Boolean)
        Me.mnFarkliKaydet.Index = 5
        Me.mnFarkliKaydet.Shortcut = CType(resources.GetObject("mnFarkliKaydet.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnFarkliKaydet.ShowShortcut = CType(resources.GetObject("mnFarkliKaydet.ShowShortcut"), Boolean)
        Me.mnFarkliKaydet.Text = resources.GetString("mnFarkliKaydet.Text")
        Me.mnFarkliKaydet.Visible = CType(resources.GetObject("mnFarkliKaydet.Visible"), Boolean)
        '
        'mnTumunuYazdir
        '
        Me.mnTumunuYazdir.Enabled = CType(resources.GetObject("mnTumunuYazdir.Enabled"), Boolean)
        Me.mnTumunuYazdir.Index = 6
        Me.mnTumunuYazdir.Shortcut = CType(resources.GetObject("mnTumunuYazdir.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnTumunuYazdir.ShowShortcut = CType(resources.GetObject("mnTumunuYazdir.ShowShortcut"), Boolean)
        Me.mnTumunuYazdir.Text = resources.GetString("mnTumunuYazdir.Text")
        Me.mnTumunuYazdir.Visible = CType(resources.GetObject("mnTumunuYazdir.Visible"), Boolean)
        '
        'mnKesitYazdir
        '
        Me.mnKesitYazdir.Enabled = CType(resources.GetObject("mnKesitYazdir.Enabled"), Boolean)
        Me.mnKesitYazdir.Index = 7
        Me.mnKesitYazdir.Shortcut = CType(resources.GetObject("mnKesitYazdir.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnKesitYazdir.ShowShortcut = CType(resources.GetObject("mnKesitYazdir.ShowShortcut"), Boolean)
        Me.mnKesitYazdir.Text = resources.GetString("mnKesitYazdir.Text")
        Me.mnKesitYazdir.Visible = CType(resources.GetObject("mnKesitYazdir.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 8
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'mnCikis
        '
        Me.mnCikis.Enabled = CType(resources.GetObject("mnCikis.Enabled"), Boolean)
        Me.mnCikis.Index = 9
        Me.mnCikis.Shortcut = CType(resources.GetObject("mnCikis.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnCikis.ShowShortcut = CType(resources.GetObject("mnCikis.ShowShortcut"), Boolean)
        Me.mnCikis.Text = resources.GetString("mnCikis.Text")
        Me.mnCikis.Visible = CType(resources.GetObject("mnCikis.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 10
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnProje1, Me.mnProje2, Me.mnProje3})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'mnProje1
        '
        Me.mnProje1.Enabled = CType(resources.GetObject("mnProje1.Enabled"), Boolean)
        Me.mnProje1.Index = 0
        Me.mnProje1.Shortcut = CType(resources.GetObject("mnProje1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnProje1.ShowShortcut = CType(resources.GetObject("mnProje1.ShowShortcut"), Boolean)
        Me.mnProje1.Text = resources.GetString("mnProje1.Text")
        Me.mnProje1.Visible = CType(resources.GetObject("mnProje1.Visible"), Boolean)
        '
        'mnProje2
        '
        Me.mnProje2.Enabled = CType(resources.GetObject("mnProje2.Enabled"), Boolean)
        Me.mnProje2.Index = 1
        Me.mnProje2.Shortcut = CType(resources.GetObject("mnProje2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnProje2.ShowShortcut = CType(resources.GetObject("mnProje2.ShowShortcut"), Boolean)
        Me.mnProje2.Text = resources.GetString("mnProje2.Text")
        Me.mnProje2.Visible = CType(resources.GetObject("mnProje2.Visible"), Boolean)
        '
        'mnProje3
        '
        Me.mnProje3.Enabled = CType(resources.GetObject("mnProje3.Enabled"), Boolean)
        Me.mnProje3.Index = 2
        Me.mnProje3.Shortcut = CType(resources.GetObject("mnProje3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnProje3.ShowShortcut = CType(resources.GetObject("mnProje3.ShowShortcut"), Boolean)
        Me.mnProje3.Text = resources.GetString("mnProje3.Text")
        Me.mnProje3.Visible = CType(resources.GetObject("mnProje3.Visible"), Boolean)
        '
        'mnDuzen
        '
        Me.mnDuzen.Enabled = CType(resources.GetObject("mnDuzen.Enabled"), Boolean)
        Me.mnDuzen.Index = 1
        Me.mnDuzen.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnKes, Me.mnKopyala, Me.mnYapistir, Me.mnTumunuSil, Me.mnSatirEkle, Me.mnToolBar})
        Me.mnDuzen.Shortcut = CType(resources.GetObject("mnDuzen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnDuzen.ShowShortcut = CType(resources.GetObject("mnDuzen.ShowShortcut"), Boolean)
        Me.mnDuzen.Text = resources.GetString("mnDuzen.Text")
        Me.mnDuzen.Visible = CType(resources.GetObject("mnDuzen.Visible"), Boolean)
        '
        'mnKes
        '
        Me.mnKes.Enabled = CType(resources.GetObject("mnKes.Enabled"), Boolean)
        Me.mnKes.Index = 0
        Me.mnKes.Shortcut = CType(resources.GetObject("mnKes.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnKes.ShowShortcut = CType(resources.GetObject("mnKes.ShowShortcut"), Boolean)
        Me.mnKes.Text = resources.GetString("mnKes.Text")
        Me.mnKes.Visible = CType(resources.GetObject("mnKes.Visible"), Boolean)
        '
        'mnKopyala
        '
        Me.mnKopyala.Enabled = CType(resources.GetObject("mnKopyala.Enabled"), Boolean)
        Me.mnKopyala.Index = 1
        Me.mnKopyala.Shortcut = CType(resources.GetObject("mnKopyala.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnKopyala.ShowShortcut = CType(resources.GetObject("mnKopyala.ShowShortcut"), Boolean)
        Me.mnKopyala.Text = resources.GetString("mnKopyala.Text")
        Me.mnKopyala.Visible = CType(resources.GetObject("mnKopyala.Visible"), Boolean)
        '
        'mnYapistir
        '
        Me.mnYapistir.Enabled = CType(resources.GetObject("mnYapistir.Enabled"), Boolean)
        Me.mnYapistir.Index = 2
        Me.mnYapistir.Shortcut = CType(resources.GetObject("mnYapistir.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnYapistir.ShowShortcut = CType(resources.GetObject("mnYapistir.ShowShortcut"), Boolean)
        Me.mnYapistir.Text = resources.GetString("mnYapistir.Text")
        Me.mnYapistir.Visible = CType(resources.GetObject("mnYapistir.Visible"), Boolean)
        '
        'mnTumunuSil
        '
        Me.mnTumunuSil.Enabled = CType(resources.GetObject("mnTumunuSil.Enabled"), Boolean)
        Me.mnTumunuSil.Index = 3
        Me.mnTumunuSil.Shortcut = CType(resources.GetObject("mnTumunuSil.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnTumunuSil.ShowShortcut = CType(resources.GetObject("mnTumunuSil.ShowShortcut"), Boolean)
        Me.mnTumunuSil.Text = resources.GetString("mnTumunuSil.Text")
        Me.mnTumunuSil.Visible = CType(resources.GetObject("mnTumunuSil.Visible"), Boolean)
        '
        'mnSatirEkle
        '
        Me.mnSatirEkle.Enabled = CType(resources.GetObject("mnSatirEkle.Enabled"), Boolean)
        Me.mnSatirEkle.Index = 4
        Me.mnSatirEkle.Shortcut = CType(resources.GetObject("mnSatirEkle.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnSatirEkle.ShowShortcut = CType(resources.GetObject("mnSatirEkle.ShowShortcut"), Boolean)
        Me.mnSatirEkle.Text = resources.GetString("mnSatirEkle.Text")
        Me.mnSatirEkle.Visible = CType(resources.GetObject("mnSatirEkle.Visible"), Boolean)
        '
        'mnToolBar
        '
        Me.mnToolBar.Checked = True
        Me.mnToolBar.Enabled = CType(resources.GetObject("mnToolBar.Enabled"), Boolean)
        Me.mnToolBar.Index = 5
        Me.mnToolBar.Shortcut = CType(resources.GetObject("mnToolBar.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnToolBar.ShowShortcut = CType(resources.GetObject("mnToolBar.ShowShortcut"), Boolean)
        Me.mnToolBar.Text = resources.GetString("mnToolBar.Text")
        Me.mnToolBar.Visible = CType(resources.GetObject("mnToolBar.Visible"), Boolean)
        '
        'mnOzelFonksiyonlar
        '
        Me.mnOzelFonksiyonlar.Enabled = CType(resources.GetObject("mnOzelFonksiyonlar.Enabled"), Boolean)
        Me.mnOzelFonksiyonlar.Index = 2
        Me.mnOzelFonksiyonlar.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnMalzemeSil, Me.mnBilesenEkle, Me.mnBilesenkaydet, Me.mnVeriGuncelle})
        Me.mnOzelFonksiyonlar.Shortcut = CType(resources.GetObject("mnOzelFonksiyonlar.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnOzelFonksiyonlar.ShowShortcut = CType(resources.GetObject("mnOzelFonksiyonlar.ShowShortcut"), Boolean)
        Me.mnOzelFonksiyonlar.Text = resources.GetString("mnOzelFonksiyonlar.Text")
        Me.mnOzelFonksiyonlar.Visible = CType(resources.GetObject("mnOzelFonksiyonlar.Visible"), Boolean)
        '
        'mnMalzemeSil
        '
        Me.mnMalzemeSil.Enabled = CType(resources.GetObject("mnMalzemeSil.Enabled"), Boolean)
        Me.mnMalzemeSil.Index = 0
        Me.mnMalzemeSil.Shortcut = CType(resources.GetObject("mnMalzemeSil.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnMalzemeSil.ShowShortcut = CType(resources.GetObject("mnMalzemeSil.ShowShortcut"), Boolean)
        Me.mnMalzemeSil.Text = resources.GetString("mnMalzemeSil.Text")
        Me.mnMalzemeSil.Visible = CType(resources.GetObject("mnMalzemeSil.Visible"), Boolean)
        '
        'mnBilesenEkle
        '
        Me.mnBilesenEkle.Enabled = CType(resources.GetObject("mnBilesenEkle.Enabled"), Boolean)
        Me.mnBilesenEkle.Index = 1
        Me.mnBilesenEkle.Shortcut = CType(resources.GetObject("mnBilesenEkle.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnBilesenEkle.ShowShortcut = CType(resources.GetObject("mnBilesenEkle.ShowShortcut"), Boolean)
        Me.mnBilesenEkle.Text = resources.GetString("mnBilesenEkle.Text")
        Me.mnBilesenEkle.Visible = CType(resources.GetObject("mnBilesenEkle.Visible"), Boolean)
        '
        'mnBilesenkaydet
        '
        Me.mnBilesenkaydet.Enabled = CType(resources.GetObject("mnBilesenkaydet.Enabled"), Boolean)
        Me.mnBilesenkaydet.Index = 2
        Me.mnBilesenkaydet.Shortcut = CType(resources.GetObject("mnBilesenkaydet.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnBilesenkaydet.ShowShortcut = CType(resources.GetObject("mnBilesenkaydet.ShowShortcut"), Boolean)
        Me.mnBilesenkaydet.Text = resources.GetString("mnBilesenkaydet.Text")
        Me.mnBilesenkaydet.Visible = CType(resources.GetObject("mnBilesenkaydet.Visible"), Boolean)
        '
        'mnVeriGuncelle
        '
        Me.mnVeriGuncelle.Enabled = CType(resources.GetObject("mnVeriGuncelle.Enabled"), Boolean)
        Me.mnVeriGuncelle.Index = 3
        Me.mnVeriGuncelle.Shortcut = CType(resources.GetObject("mnVeriGuncelle.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnVeriGuncelle.ShowShortcut = CType(resources.GetObject("mnVeriGuncelle.ShowShortcut"), Boolean)
        Me.mnVeriGuncelle.Text = resources.GetString("mnVeriGuncelle.Text")
        Me.mnVeriGuncelle.Visible = CType(resources.GetObject("mnVeriGuncelle.Visible"), Boolean)
        '
        'mnYardim
        '
        Me.mnYardim.Enabled = CType(resources.GetObject("mnYardim.Enabled"), Boolean)
        Me.mnYardim.Index = 3
        Me.mnYardim.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnHelpdosyasi, Me.mnHakkinda, Me.mnIpucu})
        Me.mnYardim.Shortcut = CType(resources.GetObject("mnYardim.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnYardim.ShowShortcut = CType(resources.GetObject("mnYardim.ShowShortcut"), Boolean)
        Me.mnYardim.Text = resources.GetString("mnYardim.Text")
        Me.mnYardim.Visible = CType(resources.GetObject("mnYardim.Visible"), Boolean)
        '
        'mnHelpdosyasi
        '
        Me.mnHelpdosyasi.Enabled = CType(resources.GetObject("mnHelpdosyasi.Enabled"), Boolean)
        Me.mnHelpdosyasi.Index = 0
        Me.mnHelpdosyasi.Shortcut = CType(resources.GetObject("mnHelpdosyasi.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnHelpdosyasi.ShowShortcut = CType(resources.GetObject("mnHelpdosyasi.ShowShortcut"), Boolean)
        Me.mnHelpdosyasi.Text = resources.GetString("mnHelpdosyasi.Text")
        Me.mnHelpdosyasi.Visible = CType(resources.GetObject("mnHelpdosyasi.Visible"), Boolean)
        '
        'mnHakkinda
        '
        Me.mnHakkinda.Enabled = CType(resources.GetObject("mnHakkinda.Enabled"), Boolean)
        Me.mnHakkinda.Index = 1
        Me.mnHakkinda.Shortcut = CType(resources.GetObject("mnHakkinda.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnHakkinda.ShowShortcut = CType(resources.GetObject("mnHakkinda.ShowShortcut"), Boolean)
        Me.mnHakkinda.Text = resources.GetString("mnHakkinda.Text")
        Me.mnHakkinda.Visible = CType(resources.GetObject("mnHakkinda.Visible"), Boolean)
        '
        'mnIpucu
        '
        Me.mnIpucu.Enabled = CType(resources.GetObject("mnIpucu.Enabled"), Boolean)
        Me.mnIpucu.Index = 2
        Me.mnIpucu.Shortcut = CType(resources.GetObject("mnIpucu.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnIpucu.ShowShortcut = CType(resources.GetObject("mnIpucu.ShowShortcut"), Boolean)
        Me.mnIpucu.Text = resources.GetString("mnIpucu.Text")
        Me.mnIpucu.Visible = CType(resources.GetObject("mnIpucu.Visible"), Boolean)
        '
        'tlBarAna
        '
        Me.tlBarAna.AccessibleDescription = resources.GetString("tlBarAna.AccessibleDescription")
        Me.tlBarAna.AccessibleName = resources.GetString("tlBarAna.AccessibleName")
        Me.tlBarAna.AllowDrop = True
        Me.tlBarAna.Anchor = CType(resources.GetObject("tlBarAna.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tlBarAna.Appearance = CType(resources.GetObject("tlBarAna.Appearance"), System.Windows.Forms.ToolBarAppearance)
        Me.tlBarAna.AutoSize = CType(resources.GetObject("tlBarAna.AutoSize"), Boolean)
        Me.tlBarAna.BackgroundImage = CType(resources.GetObject("tlBarAna.BackgroundImage"), System.Drawing.Image)
        Me.tlBarAna.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tlbBtnProjeOlsutur, Me.tblBtnDosyadanOku, Me.tblSeperator1, Me.tlbKaydet, Me.tblBtnTumunuYazdir, Me.tblSeperator2, Me.tblBtnKopyala, Me.tblBtnYapistir, Me.tblSeperator3, Me.tblSatirEkle, Me.tblMlzSil, Me.tblMlzBilesenEkle, Me.tblMlzBilesenKaydet, Me.tblBtnTumunuSil, Me.tblSeperator4, Me.tblBtnVeriTGuncelle, Me.tblSeperator5, Me.tblBtnHelp})
        Me.tlBarAna.ButtonSize = CType(resources.GetObject("tlBarAna.ButtonSize"), System.Drawing.Size)
        Me.tlBarAna.Cursor = System.Windows.Forms.Cursors.Default
        Me.tlBarAna.Dock = CType(resources.GetObject("tlBarAna.Dock"), System.Windows.Forms.DockStyle)
        Me.tlBarAna.DropDownArrows = CType(resources.GetObject("tlBarAna.DropDownArrows"), Boolean)
        Me.tlBarAna.Enabled = CType(resources.GetObject("tlBarAna.Enabled"), Boolean)
        Me.tlBarAna.Font = CType(resources.GetObject("tlBarAna.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.tlBarAna, resources.GetString("tlBarAna.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.tlBarAna, CType(resources.GetObject("tlBarAna.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.tlBarAna, resources.GetString("tlBarAna.HelpString"))
        Me.tlBarAna.ImageList = Me.imgList
        Me.tlBarAna.ImeMode = CType(resources.GetObject("tlBarAna.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tlBarAna.Location = CType(resources.GetObject("tlBarAna.Location"), System.Drawing.Point)
        Me.tlBarAna.Name = "tlBarAna"
        Me.tlBarAna.RightToLeft = CType(resources.GetObject("tlBarAna.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.tlBarAna, CType(resources.GetObject("tlBarAna.ShowHelp"), Boolean))
        Me.tlBarAna.ShowToolTips = CType(resources.GetObject("tlBarAna.ShowToolTips"), Boolean)
        Me.tlBarAna.Size = CType(resources.GetObject("tlBarAna.Size"), System.Drawing.Size)
        Me.tlBarAna.TabIndex = CType(resources.GetObject("tlBarAna.TabIndex"), Integer)
        Me.tlBarAna.TextAlign = CType(resources.GetObject("tlBarAna.TextAlign"), System.Windows.Forms.ToolBarTextAlign)
        Me.tlBarAna.Visible = CType(resources.GetObject("tlBarAna.Visible"), Boolean)
        Me.tlBarAna.Wrappable = CType(resources.GetObject("tlBarAna.Wrappable"), Boolean)
        '
        'tlbBtnProjeOlsutur
        '
        Me.tlbBtnProjeOlsutur.Enabled = CType(resources.GetObject("tlbBtnProjeOlsutur.Enabled"), Boolean)
        Me.tlbBtnProjeOlsutur.ImageIndex = CType(resources.GetObject("tlbBtnProjeOlsutur.ImageIndex"), Integer)
        Me.tlbBtnProjeOlsutur.Text = resources.GetString("tlbBtnProjeOlsutur.Text")
        Me.tlbBtnProjeOlsutur.ToolTipText = resources.GetString("tlbBtnProjeOlsutur.ToolTipText")
        Me.tlbBtnProjeOlsutur.Visible = CType(resources.GetObject("tlbBtnProjeOlsutur.Visible"), Boolean)
        '
        'tblBtnDosyadanOku
        '
        Me.tblBtnDosyadanOku.Enabled = CType(resources.GetObject("tblBtnDosyadanOku.Enabled"), Boolean)
        Me.tblBtnDosyadanOku.ImageIndex = CType(resources.GetObject("tblBtnDosyadanOku.ImageIndex"), Integer)
        Me.tblBtnDosyadanOku.Text = resources.GetString("tblBtnDosyadanOku.Text")
        Me.tblBtnDosyadanOku.ToolTipText = resources.GetString("tblBtnDosyadanOku.ToolTipText")
        Me.tblBtnDosyadanOku.Visible = CType(resources.GetObject("tblBtnDosyadanOku.Visible"), Boolean)
        '
        'tblSeperator1
        '
        Me.tblSeperator1.Enabled = CType(resources.GetObject("tblSeperator1.Enabled"), Boolean)
        Me.tblSeperator1.ImageIndex = CType(resources.GetObject("tblSeperator1.ImageIndex"), Integer)
        Me.tblSeperator1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tblSeperator1.Text = resources.GetString("tblSeperator1.Text")
        Me.tblSeperator1.ToolTipText = resources.GetString("tblSeperator1.ToolTipText")
        Me.tblSeperator1.Visible = CType(resources.GetObject("tblSeperator1.Visible"), Boolean)
        '
        'tlbKaydet
        '
        Me.tlbKaydet.Enabled = CType(resources.GetObject("tlbKaydet.Enabled"), Boolean)
        Me.tlbKaydet.ImageIndex = CType(resources.GetObject("tlbKaydet.ImageIndex"), Integer)
        Me.tlbKaydet.Text = resources.GetString("tlbKaydet.Text")
        Me.tlbKaydet.ToolTipText = resources.GetString("tlbKaydet.ToolTipText")
        Me.tlbKaydet.Visible = CType(resources.GetObject("tlbKaydet.Visible"), Boolean)
        '
        'tblBtnTumunuYazdir
        '
        Me.tblBtnTumunuYazdir.Enabled = CType(resources.GetObject("tblBtnTumunuYazdir.Enabled"), Boolean)
        Me.tblBtnTumunuYazdir.ImageIndex = CType(resources.GetObject("tblBtnTumunuYazdir.ImageIndex"), Integer)
        Me.tblBtnTumunuYazdir.Text = resources.GetString("tblBtnTumunuYazdir.Text")
        Me.tblBtnTumunuYazdir.ToolTipText = resources.GetString("tblBtnTumunuYazdir.ToolTipText")
        Me.tblBtnTumunuYazdir.Visible = CType(resources.GetObject("tblBtnTumunuYazdir.Visible"), Boolean)
        '
        'tblSeperator2
        '
        Me.tblSeperator2.Enabled = CType(resources.GetObject("tblSeperator2.Enabled"), Boolean)
        Me.tblSeperator2.ImageIndex = CType(resources.GetObject("tblSeperator2.ImageIndex"), Integer)
        Me.tblSeperator2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tblSeperator2.Text = resources.GetString("tblSeperator2.Text")
        Me.tblSeperator2.ToolTipText = resources.GetString("tblSeperator2.ToolTipText")
        Me.tblSeperator2.Visible = CType(resources.GetObject("tblSeperator2.Visible"), Boolean)
        '
        'tblBtnKopyala
        '
        Me.tblBtnKopyala.Enabled = CType(resources.GetObject("tblBtnKopyala.Enabled"), Boolean)
        Me.tblBtnKopyala.ImageIndex = CType(resources.GetObject("tblBtnKopyala.ImageIndex"), Integer)
        Me.tblBtnKopyala.Text = resources.GetString("tblBtnKopyala.Text")
        Me.tblBtnKopyala.ToolTipText = resources.GetString("tblBtnKopyala.ToolTipText")
        Me.tblBtnKopyala.Visible = CType(resources.GetObject("tblBtnKopyala.Visible"), Boolean)
        '
        'tblBtnYapistir
        '
        Me.tblBtnYapistir.Enabled = CType(resources.GetObject("tblBtnYapistir.Enabled"), Boolean)
        Me.tblBtnYapistir.ImageIndex = CType(resources.GetObject("tblBtnYapistir.ImageIndex"), Integer)
        Me.tblBtnYapistir.Text = resources.GetString("tblBtnYapistir.Text")
        Me.tblBtnYapistir.ToolTipText = resources.GetString("tblBtnYapistir.ToolTipText")
        Me.tblBtnYapistir.Visible = CType(resources.GetObject("tblBtnYapistir.Visible"), Boolean)
        '
        'tblSeperator3
        '
        Me.tblSeperator3.Enabled = CType(resources.GetObject("tblSeperator3.Enabled"), Boolean)
        Me.tblSeperator3.ImageIndex = CType(resources.GetObject("tblSeperator3.ImageIndex"), Integer)
        Me.tblSeperator3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tblSeperator3.Text = resources.GetString("tblSeperator3.Text")
        Me.tblSeperator3.ToolTipText = resources.GetString("tblSeperator3.ToolTipText")
        Me.tblSeperator3.Visible = CType(resources.GetObject("tblSeperator3.Visible"), Boolean)
        '
        'tblSatirEkle
        '
        Me.tblSatirEkle.Enabled = CType(resources.GetObject("tblSatirEkle.Enabled"), Boolean)
        Me.tblSatirEkle.ImageIndex = CType(resources.GetObject("tblSatirEkle.ImageIndex"), Integer)
        Me.tblSatirEkle.Text = resources.GetString("tblSatirEkle.Text")
        Me.tblSatirEkle.ToolTipText = resources.GetString("tblSatirEkle.ToolTipText")
        Me.tblSatirEkle.Visible = CType(resources.GetObject("tblSatirEkle.Visible"), Boolean)
        '
        'tblMlzSil
        '
        Me.tblMlzSil.Enabled = CType(resources.GetObject("tblMlzSil.Enabled"), Boolean)
        Me.tblMlzSil.ImageIndex = CType(resources.GetObject("tblMlzSil.ImageIndex"), Integer)
        Me.tblMlzSil.Text = resources.GetString("tblMlzSil.Text")
        Me.tblMlzSil.ToolTipText = resources.GetString("tblMlzSil.ToolTipText")
        Me.tblMlzSil.Visible = CType(resources.GetObject("tblMlzSil.Visible"), Boolean)
        '
        'tblMlzBilesenEkle
        '
        Me.tblMlzBilesenEkle.Enabled = CType(resources.GetObject("tblMlzBilesenEkle.Enabled"), Boolean)
        Me.tblMlzBilesenEkle.ImageIndex = CType(resources.GetObject("tblMlzBilesenEkle.ImageIndex"), Integer)
        Me.tblMlzBilesenEkle.Text = resources.GetString("tblMlzBilesenEkle.Text")
        Me.tblMlzBilesenEkle.ToolTipText = resources.GetString("tblMlzBilesenEkle.ToolTipText")
        Me.tblMlzBilesenEkle.Visible = CType(resources.GetObject("tblMlzBilesenEkle.Visible"), Boolean)
        '
        'tblMlzBilesenKaydet
        '
        Me.tblMlzBilesenKaydet.Enabled = CType(resources.GetObject("tblMlzBilesenKaydet.Enabled"), Boolean)
        Me.tblMlzBilesenKaydet.ImageIndex = CType(resources.GetObject("tblMlzBilesenKaydet.ImageIndex"), Integer)
        Me.tblMlzBilesenKaydet.Text = resources.GetString("tblMlzBilesenKaydet.Text")
        Me.tblMlzBilesenKaydet.ToolTipText = resources.GetString("tblMlzBilesenKaydet.ToolTipText")
        Me.tblMlzBilesenKaydet.Visible = CType(resources.GetObject("tblMlzBilesenKaydet.Visible"), Boolean)
        '
        'tblBtnTumunuSil
        '
        Me.tblBtnTumunuSil.Enabled = CType(resources.GetObject("tblBtnTumunuSil.Enabled"), Boolean)
        Me.tblBtnTumunuSil.ImageIndex = CType(resources.GetObject("tblBtnTumunuSil.ImageIndex"), Integer)
        Me.tblBtnTumunuSil.Text = resources.GetString("tblBtnTumunuSil.Text")
        Me.tblBtnTumunuSil.ToolTipText = resources.GetString("tblBtnTumunuSil.ToolTipText")
        Me.tblBtnTumunuSil.Visible = CType(resources.GetObject("tblBtnTumunuSil.Visible"), Boolean)
        '
        'tblSeperator4
        '
        Me.tblSeperator4.Enabled = CType(resources.GetObject("tblSeperator4.Enabled"), Boolean)
        Me.tblSeperator4.ImageIndex = CType(resources.GetObject("tblSeperator4.ImageIndex"), Integer)
        Me.tblSeperator4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tblSeperator4.Text = resources.GetString("tblSeperator4.Text")
        Me.tblSeperator4.ToolTipText = resources.GetString("tblSeperator4.ToolTipText")
        Me.tblSeperator4.Visible = CType(resources.GetObject("tblSeperator4.Visible"), Boolean)
        '
        'tblBtnVeriTGuncelle
        '
        Me.tblBtnVeriTGuncelle.Enabled = CType(resources.GetObject("tblBtnVeriTGuncelle.Enabled"), Boolean)
        Me.tblBtnVeriTGuncelle.ImageIndex = CType(resources.GetObject("tblBtnVeriTGuncelle.ImageIndex"), Integer)
        Me.tblBtnVeriTGuncelle.Text = resources.GetString("tblBtnVeriTGuncelle.Text")
        Me.tblBtnVeriTGuncelle.ToolTipText = resources.GetString("tblBtnVeriTGuncelle.ToolTipText")
        Me.tblBtnVeriTGuncelle.Visible = CType(resources.GetObject("tblBtnVeriTGuncelle.Visible"), Boolean)
        '
        'tblSeperator5
        '
        Me.tblSeperator5.Enabled = CType(resources.GetObject("tblSeperator5.Enabled"), Boolean)
        Me.tblSeperator5.ImageIndex = CType(resources.GetObject("tblSeperator5.ImageIndex"), Integer)
        Me.tblSeperator5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tblSeperator5.Text = resources.GetString("tblSeperator5.Text")
        Me.tblSeperator5.ToolTipText = resources.GetString("tblSeperator5.ToolTipText")
        Me.tblSeperator5.Visible = CType(resources.GetObject("tblSeperator5.Visible"), Boolean)
        '
        'tblBtnHelp
        '
        Me.tblBtnHelp.Enabled = CType(resources.GetObject("tblBtnHelp.Enabled"), Boolean)
        Me.tblBtnHelp.ImageIndex = CType(resources.GetObject("tblBtnHelp.ImageIndex"), Integer)
        Me.tblBtnHelp.Text = resources.GetString("tblBtnHelp.Text")
        Me.tblBtnHelp.ToolTipText = resources.GetString("tblBtnHelp.ToolTipText")
        Me.tblBtnHelp.Visible = CType(resources.GetObject("tblBtnHelp.Visible"), Boolean)
        '
        'imgList
        '
        Me.imgList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgList.ImageSize = CType(resources.GetObject("imgList.ImageSize"), System.Drawing.Size)
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Enabled = CType(resources.GetObject("ToolBarButton1.Enabled"), Boolean)
        Me.ToolBarButton1.ImageIndex = CType(resources.GetObject("ToolBarButton1.ImageIndex"), Integer)
        Me.ToolBarButton1.Text = resources.GetString("ToolBarButton1.Text")
        Me.ToolBarButton1.ToolTipText = resources.GetString("ToolBarButton1.ToolTipText")
        Me.ToolBarButton1.Visible = CType(resources.GetObject("ToolBarButton1.Visible"), Boolean)
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Enabled = CType(resources.GetObject("ToolBarButton2.Enabled"), Boolean)
        Me.ToolBarButton2.ImageIndex = CType(resources.GetObject("ToolBarButton2.ImageIndex"), Integer)
        Me.ToolBarButton2.Text = resources.GetString("ToolBarButton2.Text")
        Me.ToolBarButton2.ToolTipText = resources.GetString("ToolBarButton2.ToolTipText")
        Me.ToolBarButton2.Visible = CType(resources.GetObject("ToolBarButton2.Visible"), Boolean)
        '
        'NavigationPane1
        '
        Me.NavigationPane1.AccessibleDescription = resources.GetString("NavigationPane1.AccessibleDescription")
        Me.NavigationPane1.AccessibleName = resources.GetString("NavigationPane1.AccessibleName")
        Me.NavigationPane1.Anchor = CType(resources.GetObject("NavigationPane1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NavigationPane1.AutoScroll = CType(resources.GetObject("NavigationPane1.AutoScroll"), Boolean)
        Me.NavigationPane1.AutoScrollMargin = CType(resources.GetObject("NavigationPane1.AutoScrollMargin"), System.Drawing.Size)
        Me.NavigationPane1.AutoScrollMinSize = CType(resources.GetObject("NavigationPane1.AutoScrollMinSize"), System.Drawing.Size)
        Me.NavigationPane1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NavigationPane1.BackgroundImage = CType(resources.GetObject("NavigationPane1.BackgroundImage"), System.Drawing.Image)
        Me.NavigationPane1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavigationPane1.Controls.Add(Me.trvCizelgeler)
        Me.NavigationPane1.Dock = CType(resources.GetObject("NavigationPane1.Dock"), System.Windows.Forms.DockStyle)
        Me.NavigationPane1.Enabled = CType(resources.GetObject("NavigationPane1.Enabled"), Boolean)
        Me.NavigationPane1.Font = CType(resources.GetObject("NavigationPane1.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.NavigationPane1, resources.GetString("NavigationPane1.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.NavigationPane1, CType(resources.GetObject("NavigationPane1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.NavigationPane1, resources.GetString("NavigationPane1.HelpString"))
        Me.NavigationPane1.ImeMode = CType(resources.GetObject("NavigationPane1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NavigationPane1.LargeImage = CType(resources.GetObject("NavigationPane1.LargeImage"), System.Drawing.Image)
        Me.NavigationPane1.Location = CType(resources.GetObject("NavigationPane1.Location"), System.Drawing.Point)
        Me.NavigationPane1.Name = "NavigationPane1"
        Me.NavigationPane1.RightToLeft = CType(resources.GetObject("NavigationPane1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.NavigationPane1, CType(resources.GetObject("NavigationPane1.ShowHelp"), Boolean))
        Me.NavigationPane1.Size = CType(resources.GetObject("NavigationPane1.Size"), System.Drawing.Size)
        Me.NavigationPane1.SmallImage = CType(resources.GetObject("NavigationPane1.SmallImage"), System.Drawing.Image)
        Me.NavigationPane1.TabIndex = CType(resources.GetObject("NavigationPane1.TabIndex"), Integer)
        Me.NavigationPane1.TabStop = True
        Me.NavigationPane1.Text = resources.GetString("NavigationPane1.Text")
        Me.NavigationPane1.Visible = CType(resources.GetObject("NavigationPane1.Visible"), Boolean)
        '
        'trvCizelgeler
        '
        Me.trvCizelgeler.AccessibleDescription = resources.GetString("trvCizelgeler.AccessibleDescription")
        Me.trvCizelgeler.AccessibleName = resources.GetString("trvCizelgeler.AccessibleName")
        Me.trvCizelgeler.Anchor = CType(resources.GetObject("trvCizelgeler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.trvCizelgeler.BackgroundImage = CType(resources.GetObject("trvCizelgeler.BackgroundImage"), System.Drawing.Image)
        Me.trvCizelgeler.Dock = CType(resources.GetObject("trvCizelgeler.Dock"), System.Windows.Forms.DockStyle)
        Me.trvCizelgeler.Enabled = CType(resources.GetObject("trvCizelgeler.Enabled"), Boolean)
        Me.trvCizelgeler.Font = CType(resources.GetObject("trvCizelgeler.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.trvCizelgeler, resources.GetString("trvCizelgeler.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.trvCizelgeler, CType(resources.GetObject("trvCizelgeler.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.trvCizelgeler, resources.GetString("trvCizelgeler.HelpString"))
        Me.trvCizelgeler.ImageIndex = CType(resources.GetObject("trvCizelgeler.ImageIndex"), Integer)
        Me.trvCizelgeler.ImageList = Me.imgList
        Me.trvCizelgeler.ImeMode = CType(resources.GetObject("trvCizelgeler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.trvCizelgeler.Indent = CType(resources.GetObject("trvCizelgeler.Indent"), Integer)
        Me.trvCizelgeler.ItemHeight = CType(resources.GetObject("trvCizelgeler.ItemHeight"), Integer)
        Me.trvCizelgeler.Location = CType(resources.GetObject("trvCizelgeler.Location"), System.Drawing.Point)
        Me.trvCizelgeler.Name = "trvCizelgeler"
        Me.trvCizelgeler.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trvCizelgeler.Nodes"), System.Windows.Forms.TreeNode)})
        Me.trvCizelgeler.RightToLeft = CType(resources.GetObject("trvCizelgeler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.trvCizelgeler.Scrollable = False
        Me.trvCizelgeler.SelectedImageIndex = CType(resources.GetObject("trvCizelgeler.SelectedImageIndex"), Integer)
        Me.hlpProvider1.SetShowHelp(Me.trvCizelgeler, CType(resources.GetObject("trvCizelgeler.ShowHelp"), Boolean))
        Me.trvCizelgeler.Size = CType(resources.GetObject("trvCizelgeler.Size"), System.Drawing.Size)
        Me.trvCizelgeler.TabIndex = CType(resources.GetObject("trvCizelgeler.TabIndex"), Integer)
        Me.trvCizelgeler.Text = resources.GetString("trvCizelgeler.Text")
        Me.trvCizelgeler.Visible = CType(resources.GetObject("trvCizelgeler.Visible"), Boolean)
        '
        'NavigationPane2
        '
        Me.NavigationPane2.AccessibleDescription = resources.GetString("NavigationPane2.AccessibleDescription")
        Me.NavigationPane2.AccessibleName = resources.GetString("NavigationPane2.AccessibleName")
        Me.NavigationPane2.Anchor = CType(resources.GetObject("NavigationPane2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NavigationPane2.AutoScroll = CType(resources.GetObject("NavigationPane2.AutoScroll"), Boolean)
        Me.NavigationPane2.AutoScrollMargin = CType(resources.GetObject("NavigationPane2.AutoScrollMargin"), System.Drawing.Size)
        Me.NavigationPane2.AutoScrollMinSize = CType(resources.GetObject("NavigationPane2.AutoScrollMinSize"), System.Drawing.Size)
        Me.NavigationPane2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NavigationPane2.BackgroundImage = CType(resources.GetObject("NavigationPane2.BackgroundImage"), System.Drawing.Image)
        Me.NavigationPane2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavigationPane2.Controls.Add(Me.trvHesaplama)
        Me.NavigationPane2.Dock = CType(resources.GetObject("NavigationPane2.Dock"), System.Windows.Forms.DockStyle)
        Me.NavigationPane2.Enabled = CType(resources.GetObject("NavigationPane2.Enabled"), Boolean)
        Me.NavigationPane2.Font = CType(resources.GetObject("NavigationPane2.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.NavigationPane2, resources.GetString("NavigationPane2.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.NavigationPane2, CType(resources.GetObject("NavigationPane2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.NavigationPane2, resources.GetString("NavigationPane2.HelpString"))
        Me.NavigationPane2.ImeMode = CType(resources.GetObject("NavigationPane2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NavigationPane2.LargeImage = CType(resources.GetObject("NavigationPane2.LargeImage"), System.Drawing.Image)
        Me.NavigationPane2.Location = CType(resources.GetObject("NavigationPane2.Location"), System.Drawing.Point)
        Me.NavigationPane2.Name = "NavigationPane2"
        Me.NavigationPane2.RightToLeft = CType(resources.GetObject("NavigationPane2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.NavigationPane2, CType(resources.GetObject("NavigationPane2.ShowHelp"), Boolean))
        Me.NavigationPane2.Size = CType(resources.GetObject("NavigationPane2.Size"), System.Drawing.Size)
        Me.NavigationPane2.SmallImage = CType(resources.GetObject("NavigationPane2.SmallImage"), System.Drawing.Image)
        Me.NavigationPane2.TabIndex = CType(resources.GetObject("NavigationPane2.TabIndex"), Integer)
        Me.NavigationPane2.TabStop = True
        Me.NavigationPane2.Text = resources.GetString("NavigationPane2.Text")
        Me.NavigationPane2.Visible = CType(resources.GetObject("NavigationPane2.Visible"), Boolean)
        '
        'trvHesaplama
        '
        Me.trvHesaplama.AccessibleDescription = resources.GetString("trvHesaplama.AccessibleDescription")
        Me.trvHesaplama.AccessibleName = resources.GetString("trvHesaplama.AccessibleName")
        Me.trvHesaplama.Anchor = CType(resources.GetObject("trvHesaplama.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.trvHesaplama.BackgroundImage = CType(resources.GetObject("trvHesaplama.BackgroundImage"), System.Drawing.Image)
        Me.trvHesaplama.Dock = CType(resources.GetObject("trvHesaplama.Dock"), System.Windows.Forms.DockStyle)
        Me.trvHesaplama.Enabled = CType(resources.GetObject("trvHesaplama.Enabled"), Boolean)
        Me.trvHesaplama.Font = CType(resources.GetObject("trvHesaplama.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.trvHesaplama, resources.GetString("trvHesaplama.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.trvHesaplama, CType(resources.GetObject("trvHesaplama.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.trvHesaplama, resources.GetString("trvHesaplama.HelpString"))
        Me.trvHesaplama.ImageIndex = CType(resources.GetObject("trvHesaplama.ImageIndex"), Integer)
        Me.trvHesaplama.ImageList = Me.ilTreeview
        Me.trvHesaplama.ImeMode = CType(resources.GetObject("trvHesaplama.ImeMode"), System.Windows.Forms.ImeMode)
        Me.trvHesaplama.Indent = CType(resources.GetObject("trvHesaplama.Indent"), Integer)
        Me.trvHesaplama.ItemHeight = CType(resources.GetObject("trvHesaplama.ItemHeight"), Integer)
        Me.trvHesaplama.Location = CType(resources.GetObject("trvHesaplama.Location"), System.Drawing.Point)
        Me.trvHesaplama.Name = "trvHesaplama"
        Me.trvHesaplama.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trvHesaplama.Nodes"), System.Windows.Forms.TreeNode)})
        Me.trvHesaplama.RightToLeft = CType(resources.GetObject("trvHesaplama.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.trvHesaplama.SelectedImageIndex = CType(resources.GetObject("trvHesaplama.SelectedImageIndex"), Integer)
        Me.hlpProvider1.SetShowHelp(Me.trvHesaplama, CType(resources.GetObject("trvHesaplama.ShowHelp"), Boolean))
        Me.trvHesaplama.Size = CType(resources.GetObject("trvHesaplama.Size"), System.Drawing.Size)
        Me.trvHesaplama.TabIndex = CType(resources.GetObject("trvHesaplama.TabIndex"), Integer)
        Me.trvHesaplama.Text = resources.GetString("trvHesaplama.Text")
        Me.trvHesaplama.Visible = CType(resources.GetObject("trvHesaplama.Visible"), Boolean)
        '
        'NavigationPane3
        '
        Me.NavigationPane3.AccessibleDescription = resources.GetString("NavigationPane3.AccessibleDescription")
        Me.NavigationPane3.AccessibleName = resources.GetString("NavigationPane3.AccessibleName")
        Me.NavigationPane3.Anchor = CType(resources.GetObject("NavigationPane3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NavigationPane3.AutoScroll = CType(resources.GetObject("NavigationPane3.AutoScroll"), Boolean)
        Me.NavigationPane3.AutoScrollMargin = CType(resources.GetObject("NavigationPane3.AutoScrollMargin"), System.Drawing.Size)
        Me.NavigationPane3.AutoScrollMinSize = CType(resources.GetObject("NavigationPane3.AutoScrollMinSize"), System.Drawing.Size)
        Me.NavigationPane3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NavigationPane3.BackgroundImage = CType(resources.GetObject("NavigationPane3.BackgroundImage"), System.Drawing.Image)
        Me.NavigationPane3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavigationPane3.Controls.Add(Me.trvAmortisman)
        Me.NavigationPane3.Dock = CType(resources.GetObject("NavigationPane3.Dock"), System.Windows.Forms.DockStyle)
        Me.NavigationPane3.Enabled = CType(resources.GetObject("NavigationPane3.Enabled"), Boolean)
        Me.NavigationPane3.Font = CType(resources.GetObject("NavigationPane3.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.NavigationPane3, resources.GetString("NavigationPane3.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.NavigationPane3, CType(resources.GetObject("NavigationPane3.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.NavigationPane3, resources.GetString("NavigationPane3.HelpString"))
        Me.NavigationPane3.ImeMode = CType(resources.GetObject("NavigationPane3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NavigationPane3.LargeImage = CType(resources.GetObject("NavigationPane3.LargeImage"), System.Drawing.Image)
        Me.NavigationPane3.Location = CType(resources.GetObject("NavigationPane3.Location"), System.Drawing.Point)
        Me.NavigationPane3.Name = "NavigationPane3"
        Me.NavigationPane3.RightToLeft = CType(resources.GetObject("NavigationPane3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.NavigationPane3, CType(resources.GetObject("NavigationPane3.ShowHelp"), Boolean))
        Me.NavigationPane3.Size = CType(resources.GetObject("NavigationPane3.Size"), System.Drawing.Size)
        Me.NavigationPane3.SmallImage = CType(resources.GetObject("NavigationPane3.SmallImage"), System.Drawing.Image)
        Me.NavigationPane3.TabIndex = CType(resources.GetObject("NavigationPane3.TabIndex"), Integer)
        Me.NavigationPane3.TabStop = True
        Me.NavigationPane3.Text = resources.GetString("NavigationPane3.Text")
        Me.NavigationPane3.Visible = CType(resources.GetObject("NavigationPane3.Visible"), Boolean)
        '
        'trvAmortisman
        '
        Me.trvAmortisman.AccessibleDescription = resources.GetString("trvAmortisman.AccessibleDescription")
        Me.trvAmortisman.AccessibleName = resources.GetString("trvAmortisman.AccessibleName")
        Me.trvAmortisman.Anchor = CType(resources.GetObject("trvAmortisman.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.trvAmortisman.BackgroundImage = CType(resources.GetObject("trvAmortisman.BackgroundImage"), System.Drawing.Image)
        Me.trvAmortisman.Dock = CType(resources.GetObject("trvAmortisman.Dock"), System.Windows.Forms.DockStyle)
        Me.trvAmortisman.Enabled = CType(resources.GetObject("trvAmortisman.Enabled"), Boolean)
        Me.trvAmortisman.Font = CType(resources.GetObject("trvAmortisman.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.trvAmortisman, resources.GetString("trvAmortisman.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.trvAmortisman, CType(resources.GetObject("trvAmortisman.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.trvAmortisman, resources.GetString("trvAmortisman.HelpString"))
        Me.trvAmortisman.ImageIndex = CType(resources.GetObject("trvAmortisman.ImageIndex"), Integer)
        Me.trvAmortisman.ImageList = Me.ilTreeview
        Me.trvAmortisman.ImeMode = CType(resources.GetObject("trvAmortisman.ImeMode"), System.Windows.Forms.ImeMode)
        Me.trvAmortisman.Indent = CType(resources.GetObject("trvAmortisman.Indent"), Integer)
        Me.trvAmortisman.ItemHeight = CType(resources.GetObject("trvAmortisman.ItemHeight"), Integer)
        Me.trvAmortisman.Location = CType(resources.GetObject("trvAmortisman.Location"), System.Drawing.Point)
        Me.trvAmortisman.Name = "trvAmortisman"
        Me.trvAmortisman.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trvAmortisman.Nodes"), System.Windows.Forms.TreeNode)})
        Me.trvAmortisman.RightToLeft = CType(resources.GetObject("trvAmortisman.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.trvAmortisman.SelectedImageIndex = CType(resources.GetObject("trvAmortisman.SelectedImageIndex"), Integer)
        Me.hlpProvider1.SetShowHelp(Me.trvAmortisman, CType(resources.GetObject("trvAmortisman.ShowHelp"), Boolean))
        Me.trvAmortisman.Size = CType(resources.GetObject("trvAmortisman.Size"), System.Drawing.Size)
        Me.trvAmortisman.TabIndex = CType(resources.GetObject("trvAmortisman.TabIndex"), Integer)
        Me.trvAmortisman.Text = resources.GetString("trvAmortisman.Text")
        Me.trvAmortisman.Visible = CType(resources.GetObject("trvAmortisman.Visible"), Boolean)
        '
        'trvParametre
        '
        Me.trvParametre.AccessibleDescription = resources.GetString("trvParametre.AccessibleDescription")
        Me.trvParametre.AccessibleName = resources.GetString("trvParametre.AccessibleName")
        Me.trvParametre.Anchor = CType(resources.GetObject("trvParametre.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.trvParametre.BackgroundImage = CType(resources.GetObject("trvParametre.BackgroundImage"), System.Drawing.Image)
        Me.trvParametre.Dock = CType(resources.GetObject("trvParametre.Dock"), System.Windows.Forms.DockStyle)
        Me.trvParametre.Enabled = CType(resources.GetObject("trvParametre.Enabled"), Boolean)
        Me.trvParametre.Font = CType(resources.GetObject("trvParametre.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.trvParametre, resources.GetString("trvParametre.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.trvParametre, CType(resources.GetObject("trvParametre.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.trvParametre, resources.GetString("trvParametre.HelpString"))
        Me.trvParametre.ImageIndex = CType(resources.GetObject("trvParametre.ImageIndex"), Integer)
        Me.trvParametre.ImageList = Me.ilTreeview
        Me.trvParametre.ImeMode = CType(resources.GetObject("trvParametre.ImeMode"), System.Windows.Forms.ImeMode)
        Me.trvParametre.Indent = CType(resources.GetObject("trvParametre.Indent"), Integer)
        Me.trvParametre.ItemHeight = CType(resources.GetObject("trvParametre.ItemHeight"), Integer)
        Me.trvParametre.Location = CType(resources.GetObject("trvParametre.Location"), System.Drawing.Point)
        Me.trvParametre.Name = "trvParametre"
        Me.trvParametre.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trvParametre.Nodes"), System.Windows.Forms.TreeNode)})
        Me.trvParametre.RightToLeft = CType(resources.GetObject("trvParametre.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.trvParametre.SelectedImageIndex = CType(resources.GetObject("trvParametre.SelectedImageIndex"), Integer)
        Me.hlpProvider1.SetShowHelp(Me.trvParametre, CType(resources.GetObject("trvParametre.ShowHelp"), Boolean))
        Me.trvParametre.Size = CType(resources.GetObject("trvParametre.Size"), System.Drawing.Size)
        Me.trvParametre.TabIndex = CType(resources.GetObject("trvParametre.TabIndex"), Integer)
        Me.trvParametre.Text = resources.GetString("trvParametre.Text")
        Me.trvParametre.Visible = CType(resources.GetObject("trvParametre.Visible"), Boolean)
        '
        'NavigationPane4
        '
        Me.NavigationPane4.AccessibleDescription = resources.GetString("NavigationPane4.AccessibleDescription")
        Me.NavigationPane4.AccessibleName = resources.GetString("NavigationPane4.AccessibleName")
        Me.NavigationPane4.Anchor = CType(resources.GetObject("NavigationPane4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NavigationPane4.AutoScroll = CType(resources.GetObject("NavigationPane4.AutoScroll"), Boolean)
        Me.NavigationPane4.AutoScrollMargin = CType(resources.GetObject("NavigationPane4.AutoScrollMargin"), System.Drawing.Size)
        Me.NavigationPane4.AutoScrollMinSize = CType(resources.GetObject("NavigationPane4.AutoScrollMinSize"), System.Drawing.Size)
        Me.NavigationPane4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NavigationPane4.BackgroundImage = CType(resources.GetObject("NavigationPane4.BackgroundImage"), System.Drawing.Image)
        Me.NavigationPane4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavigationPane4.Controls.Add(Me.trvParametre)
        Me.NavigationPane4.Dock = CType(resources.GetObject("NavigationPane4.Dock"), System.Windows.Forms.DockStyle)
        Me.NavigationPane4.Enabled = CType(resources.GetObject("NavigationPane4.Enabled"), Boolean)
        Me.NavigationPane4.Font = CType(resources.GetObject("NavigationPane4.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.NavigationPane4, resources.GetString("NavigationPane4.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.NavigationPane4, CType(resources.GetObject("NavigationPane4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.NavigationPane4, resources.GetString("NavigationPane4.HelpString"))
        Me.NavigationPane4.ImeMode = CType(resources.GetObject("NavigationPane4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NavigationPane4.LargeImage = CType(resources.GetObject("NavigationPane4.LargeImage"), System.Drawing.Image)
        Me.NavigationPane4.Location = CType(resources.GetObject("NavigationPane4.Location"), System.Drawing.Point)
        Me.NavigationPane4.Name = "NavigationPane4"
        Me.NavigationPane4.RightToLeft = CType(resources.GetObject("NavigationPane4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.NavigationPane4, CType(resources.GetObject("NavigationPane4.ShowHelp"), Boolean))
        Me.NavigationPane4.Size = CType(resources.GetObject("NavigationPane4.Size"), System.Drawing.Size)
        Me.NavigationPane4.SmallImage = CType(resources.GetObject("NavigationPane4.SmallImage"), System.Drawing.Image)
        Me.NavigationPane4.TabIndex = CType(resources.GetObject("NavigationPane4.TabIndex"), Integer)
        Me.NavigationPane4.TabStop = True
        Me.NavigationPane4.Text = resources.GetString("NavigationPane4.Text")
        Me.NavigationPane4.Visible = CType(resources.GetObject("NavigationPane4.Visible"), Boolean)
        '
        'NavigationPane5
        '
        Me.NavigationPane5.AccessibleDescription = resources.GetString("NavigationPane5.AccessibleDescription")
        Me.NavigationPane5.AccessibleName = resources.GetString("NavigationPane5.AccessibleName")
        Me.NavigationPane5.Anchor = CType(resources.GetObject("NavigationPane5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NavigationPane5.AutoScroll = CType(resources.GetObject("NavigationPane5.AutoScroll"), Boolean)
        Me.NavigationPane5.AutoScrollMargin = CType(resources.GetObject("NavigationPane5.AutoScrollMargin"), System.Drawing.Size)
        Me.NavigationPane5.AutoScrollMinSize = CType(resources.GetObject("NavigationPane5.AutoScrollMinSize"), System.Drawing.Size)
        Me.NavigationPane5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NavigationPane5.BackgroundImage = CType(resources.GetObject("NavigationPane5.BackgroundImage"), System.Drawing.Image)
        Me.NavigationPane5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavigationPane5.Controls.Add(Me.trvVeriGirisi)
        Me.NavigationPane5.Dock = CType(resources.GetObject("NavigationPane5.Dock"), System.Windows.Forms.DockStyle)
        Me.NavigationPane5.Enabled = CType(resources.GetObject("NavigationPane5.Enabled"), Boolean)
        Me.NavigationPane5.Font = CType(resources.GetObject("NavigationPane5.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.NavigationPane5, resources.GetString("NavigationPane5.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.NavigationPane5, CType(resources.GetObject("NavigationPane5.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.NavigationPane5, resources.GetString("NavigationPane5.HelpString"))
        Me.NavigationPane5.ImeMode = CType(resources.GetObject("NavigationPane5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NavigationPane5.LargeImage = CType(resources.GetObject("NavigationPane5.LargeImage"), System.Drawing.Image)
        Me.NavigationPane5.Location = CType(resources.GetObject("NavigationPane5.Location"), System.Drawing.Point)
        Me.NavigationPane5.Name = "NavigationPane5"
        Me.NavigationPane5.RightToLeft = CType(resources.GetObject("NavigationPane5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.NavigationPane5, CType(resources.GetObject("NavigationPane5.ShowHelp"), Boolean))
        Me.NavigationPane5.Size = CType(resources.GetObject("NavigationPane5.Size"), System.Drawing.Size)
        Me.NavigationPane5.SmallImage = CType(resources.GetObject("NavigationPane5.SmallImage"), System.Drawing.Image)
        Me.NavigationPane5.TabIndex = CType(resources.GetObject("NavigationPane5.TabIndex"), Integer)
        Me.NavigationPane5.TabStop = True
        Me.NavigationPane5.Text = resources.GetString("NavigationPane5.Text")
        Me.NavigationPane5.Visible = CType(resources.GetObject("NavigationPane5.Visible"), Boolean)
        '
        'trvVeriGirisi
        '
        Me.trvVeriGirisi.AccessibleDescription = resources.GetString("trvVeriGirisi.AccessibleDescription")
        Me.trvVeriGirisi.AccessibleName = resources.GetString("trvVeriGirisi.AccessibleName")
        Me.trvVeriGirisi.Anchor = CType(resources.GetObject("trvVeriGirisi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.trvVeriGirisi.BackgroundImage = CType(resources.GetObject("trvVeriGirisi.BackgroundImage"), System.Drawing.Image)
        Me.trvVeriGirisi.Dock = CType(resources.GetObject("trvVeriGirisi.Dock"), System.Windows.Forms.DockStyle)
        Me.trvVeriGirisi.Enabled = CType(resources.GetObject("trvVeriGirisi.Enabled"), Boolean)
        Me.trvVeriGirisi.Font = CType(resources.GetObject("trvVeriGirisi.Font"), System.Drawing.Font)
        Me.trvVeriGirisi.FullRowSelect = True
        Me.hlpProvider1.SetHelpKeyword(Me.trvVeriGirisi, resources.GetString("trvVeriGirisi.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.trvVeriGirisi, CType(resources.GetObject("trvVeriGirisi.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.trvVeriGirisi, resources.GetString("trvVeriGirisi.HelpString"))
        Me.trvVeriGirisi.ImageIndex = CType(resources.GetObject("trvVeriGirisi.ImageIndex"), Integer)
        Me.trvVeriGirisi.ImageList = Me.ilTreeview
        Me.trvVeriGirisi.ImeMode = CType(resources.GetObject("trvVeriGirisi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.trvVeriGirisi.Indent = CType(resources.GetObject("trvVeriGirisi.Indent"), Integer)
        Me.trvVeriGirisi.ItemHeight = CType(resources.GetObject("trvVeriGirisi.ItemHeight"), Integer)
        Me.trvVeriGirisi.Location = CType(resources.GetObject("trvVeriGirisi.Location"), System.Drawing.Point)
        Me.trvVeriGirisi.Name = "trvVeriGirisi"
        Me.trvVeriGirisi.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trvVeriGirisi.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trvVeriGirisi.Nodes1"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trvVeriGirisi.Nodes2"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trvVeriGirisi.Nodes3"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trvVeriGirisi.Nodes4"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trvVeriGirisi.Nodes5"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trvVeriGirisi.Nodes6"), System.Windows.Forms.TreeNode)})
        Me.trvVeriGirisi.RightToLeft = CType(resources.GetObject("trvVeriGirisi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.trvVeriGirisi.SelectedImageIndex = CType(resources.GetObject("trvVeriGirisi.SelectedImageIndex"), Integer)
        Me.hlpProvider1.SetShowHelp(Me.trvVeriGirisi, CType(resources.GetObject("trvVeriGirisi.ShowHelp"), Boolean))
        Me.trvVeriGirisi.Size = CType(resources.GetObject("trvVeriGirisi.Size"), System.Drawing.Size)
        Me.trvVeriGirisi.TabIndex = CType(resources.GetObject("trvVeriGirisi.TabIndex"), Integer)
        Me.trvVeriGirisi.Text = resources.GetString("trvVeriGirisi.Text")
        Me.trvVeriGirisi.Visible = CType(resources.GetObject("trvVeriGirisi.Visible"), Boolean)
        '
        'NavigationBar1
        '
        Me.NavigationBar1.AccessibleDescription = resources.GetString("NavigationBar1.AccessibleDescription")
        Me.NavigationBar1.AccessibleName = resources.GetString("NavigationBar1.AccessibleName")
        Me.NavigationBar1.AddRemoveButtonsText = "&Add or Remove Buttons"
        Me.NavigationBar1.Anchor = CType(resources.GetObject("NavigationBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NavigationBar1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.NavigationBar1.BackgroundImage = CType(resources.GetObject("NavigationBar1.BackgroundImage"), System.Drawing.Image)
        Me.NavigationBar1.Controls.Add(Me.NavigationPane1)
        Me.NavigationBar1.Controls.Add(Me.NavigationPane4)
        Me.NavigationBar1.Controls.Add(Me.NavigationPane2)
        Me.NavigationBar1.Controls.Add(Me.NavigationPane3)
        Me.NavigationBar1.Controls.Add(Me.NavigationPane5)
        Me.NavigationBar1.Dock = CType(resources.GetObject("NavigationBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.NavigationBar1.Enabled = CType(resources.GetObject("NavigationBar1.Enabled"), Boolean)
        Me.NavigationBar1.FewerButtonsText = "Show &Fewer Buttons"
        Me.NavigationBar1.Font = CType(resources.GetObject("NavigationBar1.Font"), System.Drawing.Font)
        Me.NavigationBar1.HeaderFont = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hlpProvider1.SetHelpKeyword(Me.NavigationBar1, resources.GetString("NavigationBar1.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.NavigationBar1, CType(resources.GetObject("NavigationBar1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.NavigationBar1, resources.GetString("NavigationBar1.HelpString"))
        Me.NavigationBar1.ImeMode = CType(resources.GetObject("NavigationBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NavigationBar1.Location = CType(resources.GetObject("NavigationBar1.Location"), System.Drawing.Point)
        Me.NavigationBar1.MoreButtonsText = "Show &More Buttons"
        Me.NavigationBar1.Name = "NavigationBar1"
        Me.NavigationBar1.PaneFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NavigationBar1.PaneOptionsText = "Na&vigation Pane Options..."
        Me.NavigationBar1.RightToLeft = CType(resources.GetObject("NavigationBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NavigationBar1.SelectedPane = Me.NavigationPane5
        Me.hlpProvider1.SetShowHelp(Me.NavigationBar1, CType(resources.GetObject("NavigationBar1.ShowHelp"), Boolean))
        Me.NavigationBar1.ShowPanes = 5
        Me.NavigationBar1.Size = CType(resources.GetObject("NavigationBar1.Size"), System.Drawing.Size)
        Me.NavigationBar1.TabIndex = CType(resources.GetObject("NavigationBar1.TabIndex"), Integer)
        Me.NavigationBar1.Text = resources.GetString("NavigationBar1.Text")
        Me.NavigationBar1.Visible = CType(resources.GetObject("NavigationBar1.Visible"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.NavigationBar1)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.Panel1, resources.GetString("Panel1.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.Panel1, CType(resources.GetObject("Panel1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.Panel1, resources.GetString("Panel1.HelpString"))
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.Panel1, CType(resources.GetObject("Panel1.ShowHelp"), Boolean))
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'hlpProvider1
        '
        Me.hlpProvider1.HelpNamespace = resources.GetString("hlpProvider1.HelpNamespace")
        '
        'SplitX
        '
        Me.SplitX.AccessibleDescription = resources.GetString("SplitX.AccessibleDescription")
        Me.SplitX.AccessibleName = resources.GetString("SplitX.AccessibleName")
        Me.SplitX.Anchor = CType(resources.GetObject("SplitX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SplitX.BackgroundImage = CType(resources.GetObject("SplitX.BackgroundImage"), System.Drawing.Image)
        Me.SplitX.Dock = CType(resources.GetObject("SplitX.Dock"), System.Windows.Forms.DockStyle)
        Me.SplitX.Enabled = CType(resources.GetObject("SplitX.Enabled"), Boolean)
        Me.SplitX.Font = CType(resources.GetObject("SplitX.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me.SplitX, resources.GetString("SplitX.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me.SplitX, CType(resources.GetObject("SplitX.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me.SplitX, resources.GetString("SplitX.HelpString"))
        Me.SplitX.ImeMode = CType(resources.GetObject("SplitX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SplitX.Location = CType(resources.GetObject("SplitX.Location"), System.Drawing.Point)
        Me.SplitX.MinExtra = CType(resources.GetObject("SplitX.MinExtra"), Integer)
        Me.SplitX.MinSize = CType(resources.GetObject("SplitX.MinSize"), Integer)
        Me.SplitX.Name = "SplitX"
        Me.SplitX.RightToLeft = CType(resources.GetObject("SplitX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me.SplitX, CType(resources.GetObject("SplitX.ShowHelp"), Boolean))
        Me.SplitX.Size = CType(resources.GetObject("SplitX.Size"), System.Drawing.Size)
        Me.SplitX.TabIndex = CType(resources.GetObject("SplitX.TabIndex"), Integer)
        Me.SplitX.TabStop = False
        Me.SplitX.Visible = CType(resources.GetObject("SplitX.Visible"), Boolean)
        '
        'OfficeMenus1
        '
        Me.OfficeMenus1.ImageList = Me.imgList
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = resources.GetString("OpenFileDialog1.Filter")
        Me.OpenFileDialog1.Title = resources.GetString("OpenFileDialog1.Title")
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = resources.GetString("SaveFileDialog1.Filter")
        Me.SaveFileDialog1.Title = resources.GetString("SaveFileDialog1.Title")
        '
        'ImgYatay
        '
        Me.ImgYatay.ImageSize = CType(resources.GetObject("ImgYatay.ImageSize"), System.Drawing.Size)
        Me.ImgYatay.ImageStream = CType(resources.GetObject("ImgYatay.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgYatay.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImgDikey
        '
        Me.ImgDikey.ImageSize = CType(resources.GetObject("ImgDikey.ImageSize"), System.Drawing.Size)
        Me.ImgDikey.ImageStream = CType(resources.GetObject("ImgDikey.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgDikey.TransparentColor = System.Drawing.Color.Transparent
        '
        'MainMenu2
        '
        Me.MainMenu2.RightToLeft = CType(resources.GetObject("MainMenu2.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'AnaForm
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.SplitX)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.tlBarAna)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.hlpProvider1.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.hlpProvider1.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.hlpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IsMdiContainer = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "AnaForm"
        Me.Opacity = 0
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.hlpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavigationPane2.ResumeLayout(False)
        Me.NavigationPane3.ResumeLayout(False)
        Me.NavigationPane4.ResumeLayout(False)
        Me.NavigationPane5.ResumeLayout(False)
        Me.NavigationBar1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
