' Defines a Windows form that keeps input-type, section, index and district state in properties,
' each backed by a private field, alongside public layout arrays and two fixed ventilation
' description strings. The parameterless constructor builds the controls, then turns on double
' buffering, fills the image index table and prepares the copied-material table. The typed
' constructor only builds the controls and sets GirdiTipi. The Friend WithEvents fields are the
' designer's group boxes, labels, button and panel.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports IK_TNM.MalzemeFonksiyonlari

Partial Public Class Malzeme
    Inherits System.Windows.Forms.Form

#Region " Tanımlamalar "
    '----------Tanımlamalar----------------
    Private _YapiGirdileri As YapiGirdileri
    Private _GirdiKisimlari As GirdiKisimlari
    Public Property GirdiTipi() As YapiGirdileri ' _YapiGirdileri
        Get
            Return _YapiGirdileri
        End Get
        Set(ByVal Value As YapiGirdileri)
            _YapiGirdileri = Value
        End Set
    End Property
    Public Property YapiKismi() As GirdiKisimlari
        Get
            Return _GirdiKisimlari
        End Get
        Set(ByVal Value As GirdiKisimlari)
            _GirdiKisimlari = Value
        End Set
    End Property
    ''' <summary>
    ''' Starts at 1 rather than 0, so any reader of ekIndex sees 1 until the property is assigned.
    ''' </summary>
    Private _ekIndex As Integer = 1
    Public Property ekIndex() As Integer
        Get
            Return _ekIndex
        End Get
        Set(ByVal Value As Integer)
            _ekIndex = Value
        End Set
    End Property
    Private _prdugumIndex As Integer
    Public Property prdugumIndex() As Integer
        Get
            Return _prdugumIndex
        End Get
        Set(ByVal Value As Integer)
            _prdugumIndex = Value
        End Set
    End Property

    Public dtTempRow As DataRow
    Public OldHitRow As Integer = 1
    Public style1 As Boolean = True
    Public style2 As Boolean = True
    ''' <summary>
    ''' VB array bounds are upper indices, so this is 24 rows by 2 columns (0–23, 0–1).
    ''' </summary>
    Public ImgIndeks(23, 1) As String
    ''' <summary>
    ''' Holds 13 boxes (indices 0–12); picDikey below holds 11 (0–10).
    ''' </summary>
    Public picYatay(12) As System.Windows.Forms.PictureBox
    Public picDikey(10) As System.Windows.Forms.PictureBox
    Public dtKopyalananMlz As New DataTable
    Public HavalandirmaDuvar As String = "Dış cephede havalandırılan hava boşluğu ve dış cephe kaplaması var."
    Public HavalandirmaTavan As String = "Çatıda havalandırılan hava boşluğu ve çatı kaplaması var."
    Private IlceNo As Integer = 1

    Dim AsmolenVarMi As Boolean = False
    ''' <summary>
    ''' Reads and writes IlceNo, which defaults to 1.
    ''' </summary>
    Public Property IlceID() As Integer
        Get
            Return IlceNo
        End Get
        Set(ByVal Value As Integer)
            IlceNo = Value
        End Set
    End Property
    ''' <summary>
    ''' The property is Integer but its field is Boolean; with Option Strict Off, any nonzero value
    ''' stores True, and True reads back as -1, not 1, while False reads back as 0.
    ''' </summary>
    Public Property AsmolenMi() As Integer ' asmolenin arka plan rengini belirte değişkenin kullanır,       
        '0=beyaz;1=gri  
        Get
            Return AsmolenVarMi
        End Get
        Set(ByVal Value As Integer)
            AsmolenVarMi = Value
        End Set
    End Property
#End Region


#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Assigns GirdiTipi only after InitializeComponent has built the controls, and skips the
    ''' double-buffering, image-index and copy-table setup that the parameterless constructor runs.
    ''' </summary>
    Public Sub New(ByVal _YapiGirdileri As YapiGirdileri)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        Me.GirdiTipi = _YapiGirdileri
    End Sub

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        EnableDoubleBuffering()
        ' ImgIndeks must already exist as a field before this fill runs, which field
        ' initialization guarantees.
        ImageIndeksDoldur()
        KopyalaTableOlustur()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is released only on an explicit Dispose, while the base Dispose
        ' runs in every case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpHesapMalzemeleri As System.Windows.Forms.GroupBox
    Friend WithEvents grpBolgeUDegerleri As System.Windows.Forms.GroupBox
    Friend WithEvents grpMalzeme As System.Windows.Forms.GroupBox
    Friend WithEvents grpKesit As System.Windows.Forms.GroupBox
    Friend WithEvents lblListeAdi As System.Windows.Forms.Label
    Friend WithEvents btnListeEkle As System.Windows.Forms.Button
    Friend WithEvents lblAlan As System.Windows.Forms.Label
    Friend WithEvents lblUDegeri As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblBolge As System.Windows.Forms.Label


#End Region


End Class
