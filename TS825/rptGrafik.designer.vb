Option Strict Off
Option Explicit On

Partial Public Class rptGrafik
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If


        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents Ds_yogusma1 As TS825.ds_yogusma
    Friend WithEvents cOcak As DevExpress.XtraCharts.ChartControl
    Friend WithEvents WinControlContainer4 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer2 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer5 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer6 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer7 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer8 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer9 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer10 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer11 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents WinControlContainer12 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents cSubat As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cMart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cNisan As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cHaziran As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cTemmuz As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cAgustos As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cEylul As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cEkim As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cAralik As DevExpress.XtraCharts.ChartControl
    Friend WithEvents txtNo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNo9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSatir9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSonuc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cKasim As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cMayis As DevExpress.XtraCharts.ChartControl
    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel2 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView3 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView7 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel3 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView8 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel4 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView9 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series5 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView13 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel5 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series6 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView14 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel6 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView15 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle3 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series7 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView4 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel7 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series8 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView5 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel8 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView6 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle4 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram5 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series9 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView16 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel9 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series10 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView17 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel10 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView18 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle5 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram6 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series11 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView19 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel11 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series12 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView20 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel12 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView21 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle6 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram7 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series13 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView22 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel13 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series14 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView23 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel14 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView24 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle7 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram8 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series15 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView10 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel15 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series16 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView11 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel16 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView12 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle8 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram9 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series17 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView25 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel17 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series18 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView26 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel18 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView27 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle9 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram10 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series19 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView28 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel19 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series20 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView29 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel20 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView30 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle10 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram11 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series21 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView31 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel21 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series22 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView32 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel22 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView33 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle11 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Dim XyDiagram12 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series23 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView34 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel23 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim Series24 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim LineSeriesView35 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim PointSeriesLabel24 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView36 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle12 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.txtSonuc = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.txtSatir9 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir8 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir7 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir6 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir5 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir4 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir3 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir2 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSatir1 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo9 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo8 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo7 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo6 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo5 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo4 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo3 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo2 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtNo1 = New DevExpress.XtraReports.UI.XRLabel
        Me.WinControlContainer12 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cAralik = New DevExpress.XtraCharts.ChartControl
        Me.Ds_yogusma1 = New TS825.ds_yogusma
        Me.WinControlContainer11 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cKasim = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer10 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cEkim = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer9 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cEylul = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer8 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cAgustos = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer7 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cTemmuz = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer6 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cHaziran = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer5 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cMayis = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer4 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cNisan = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cMart = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer2 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cSubat = New DevExpress.XtraCharts.ChartControl
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer
        Me.cOcak = New DevExpress.XtraCharts.ChartControl
        CType(Me.cAralik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_yogusma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cKasim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cEkim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cEylul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cAgustos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cTemmuz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cHaziran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMayis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cNisan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSubat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cOcak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSonuc, Me.XrLabel2, Me.XrLabel1, Me.XrPictureBox1})
        Me.PageHeader.Height = 152
        Me.PageHeader.Name = "PageHeader"
        '
        'txtSonuc
        '
        Me.txtSonuc.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtSonuc.Location = New System.Drawing.Point(75, 117)
        Me.txtSonuc.Name = "txtSonuc"
        Me.txtSonuc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSonuc.ParentStyleUsing.UseFont = False
        Me.txtSonuc.Size = New System.Drawing.Size(575, 25)
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.Location = New System.Drawing.Point(0, 117)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.ParentStyleUsing.UseFont = False
        Me.XrLabel2.Size = New System.Drawing.Size(67, 25)
        Me.XrLabel2.Text = "Sonuç    :"
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.Color.Red
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel1.BorderWidth = 3
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.Location = New System.Drawing.Point(0, 75)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.ParentStyleUsing.UseBorderColor = False
        Me.XrLabel1.ParentStyleUsing.UseBorders = False
        Me.XrLabel1.ParentStyleUsing.UseBorderWidth = False
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.Size = New System.Drawing.Size(650, 33)
        Me.XrLabel1.Text = "Yoğuşma Grafik ve Malzeme Sd Bilgileri"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.ImageUrl = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "images/solrarex-logo seffaf yazisiz.jpg")
        Me.XrPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(158, 50)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.Height = 28
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrPageInfo1.Location = New System.Drawing.Point(608, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.ParentStyleUsing.UseFont = False
        Me.XrPageInfo1.Size = New System.Drawing.Size(41, 25)
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSatir9, Me.txtSatir8, Me.txtSatir7, Me.txtSatir6, Me.txtSatir5, Me.txtSatir4, Me.txtSatir3, Me.txtSatir2, Me.txtSatir1, Me.txtNo9, Me.txtNo8, Me.txtNo7, Me.txtNo6, Me.txtNo5, Me.txtNo4, Me.txtNo3, Me.txtNo2, Me.txtNo1, Me.WinControlContainer12, Me.WinControlContainer11, Me.WinControlContainer10, Me.WinControlContainer9, Me.WinControlContainer8, Me.WinControlContainer7, Me.WinControlContainer6, Me.WinControlContainer5, Me.WinControlContainer4, Me.WinControlContainer3, Me.WinControlContainer2, Me.WinControlContainer1})
        Me.GroupHeader1.Height = 1702
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtSatir9
        '
        Me.txtSatir9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir9.Location = New System.Drawing.Point(117, 1675)
        Me.txtSatir9.Name = "txtSatir9"
        Me.txtSatir9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir9.ParentStyleUsing.UseFont = False
        Me.txtSatir9.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir8
        '
        Me.txtSatir8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir8.Location = New System.Drawing.Point(117, 1650)
        Me.txtSatir8.Name = "txtSatir8"
        Me.txtSatir8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir8.ParentStyleUsing.UseFont = False
        Me.txtSatir8.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir7
        '
        Me.txtSatir7.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir7.Location = New System.Drawing.Point(117, 1625)
        Me.txtSatir7.Name = "txtSatir7"
        Me.txtSatir7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir7.ParentStyleUsing.UseFont = False
        Me.txtSatir7.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir6
        '
        Me.txtSatir6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir6.Location = New System.Drawing.Point(117, 1600)
        Me.txtSatir6.Name = "txtSatir6"
        Me.txtSatir6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir6.ParentStyleUsing.UseFont = False
        Me.txtSatir6.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir5
        '
        Me.txtSatir5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir5.Location = New System.Drawing.Point(117, 1575)
        Me.txtSatir5.Name = "txtSatir5"
        Me.txtSatir5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir5.ParentStyleUsing.UseFont = False
        Me.txtSatir5.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir4
        '
        Me.txtSatir4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir4.Location = New System.Drawing.Point(117, 1550)
        Me.txtSatir4.Name = "txtSatir4"
        Me.txtSatir4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir4.ParentStyleUsing.UseFont = False
        Me.txtSatir4.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir3
        '
        Me.txtSatir3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir3.Location = New System.Drawing.Point(117, 1525)
        Me.txtSatir3.Name = "txtSatir3"
        Me.txtSatir3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir3.ParentStyleUsing.UseFont = False
        Me.txtSatir3.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir2
        '
        Me.txtSatir2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir2.Location = New System.Drawing.Point(117, 1500)
        Me.txtSatir2.Name = "txtSatir2"
        Me.txtSatir2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir2.ParentStyleUsing.UseFont = False
        Me.txtSatir2.Size = New System.Drawing.Size(525, 25)
        '
        'txtSatir1
        '
        Me.txtSatir1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtSatir1.Location = New System.Drawing.Point(117, 1475)
        Me.txtSatir1.Name = "txtSatir1"
        Me.txtSatir1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSatir1.ParentStyleUsing.UseFont = False
        Me.txtSatir1.Size = New System.Drawing.Size(525, 25)
        '
        'txtNo9
        '
        Me.txtNo9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo9.Location = New System.Drawing.Point(8, 1675)
        Me.txtNo9.Name = "txtNo9"
        Me.txtNo9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo9.ParentStyleUsing.UseFont = False
        Me.txtNo9.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo8
        '
        Me.txtNo8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo8.Location = New System.Drawing.Point(8, 1650)
        Me.txtNo8.Name = "txtNo8"
        Me.txtNo8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo8.ParentStyleUsing.UseFont = False
        Me.txtNo8.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo7
        '
        Me.txtNo7.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo7.Location = New System.Drawing.Point(8, 1625)
        Me.txtNo7.Name = "txtNo7"
        Me.txtNo7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo7.ParentStyleUsing.UseFont = False
        Me.txtNo7.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo6
        '
        Me.txtNo6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo6.Location = New System.Drawing.Point(8, 1600)
        Me.txtNo6.Name = "txtNo6"
        Me.txtNo6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo6.ParentStyleUsing.UseFont = False
        Me.txtNo6.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo5
        '
        Me.txtNo5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo5.Location = New System.Drawing.Point(8, 1575)
        Me.txtNo5.Name = "txtNo5"
        Me.txtNo5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo5.ParentStyleUsing.UseFont = False
        Me.txtNo5.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo4
        '
        Me.txtNo4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo4.Location = New System.Drawing.Point(8, 1550)
        Me.txtNo4.Name = "txtNo4"
        Me.txtNo4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo4.ParentStyleUsing.UseFont = False
        Me.txtNo4.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo3
        '
        Me.txtNo3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo3.Location = New System.Drawing.Point(8, 1525)
        Me.txtNo3.Name = "txtNo3"
        Me.txtNo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo3.ParentStyleUsing.UseFont = False
        Me.txtNo3.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo2
        '
        Me.txtNo2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo2.Location = New System.Drawing.Point(8, 1500)
        Me.txtNo2.Name = "txtNo2"
        Me.txtNo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo2.ParentStyleUsing.UseFont = False
        Me.txtNo2.Size = New System.Drawing.Size(100, 25)
        '
        'txtNo1
        '
        Me.txtNo1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtNo1.Location = New System.Drawing.Point(8, 1475)
        Me.txtNo1.Name = "txtNo1"
        Me.txtNo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNo1.ParentStyleUsing.UseFont = False
        Me.txtNo1.Size = New System.Drawing.Size(100, 25)
        '
        'WinControlContainer12
        '
        Me.WinControlContainer12.Location = New System.Drawing.Point(333, 1208)
        Me.WinControlContainer12.Name = "WinControlContainer12"
        Me.WinControlContainer12.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer12.WinControl = Me.cAralik
        '
        'cAralik
        '
        Me.cAralik.AppearanceName = "Pastel Kit"
        Me.cAralik.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram1.AxisY.MinorCount = 1
        XyDiagram1.AxisY.GridLines.MinorVisible = True
        XyDiagram1.AxisY.Interlaced = True
        XyDiagram1.AxisX.MinorCount = 1
        XyDiagram1.AxisX.GridLines.MinorVisible = True
        XyDiagram1.AxisX.GridLines.Visible = True
        XyDiagram1.AxisX.Interlaced = True
        Me.cAralik.Diagram = XyDiagram1
        Me.cAralik.Legend.Visible = False
        Me.cAralik.Location = New System.Drawing.Point(0, 0)
        Me.cAralik.Name = "cAralik"
        Series1.ValueDataMembersSerializable = "PAralik"
        Series1.View = LineSeriesView1
        PointSeriesLabel1.LineLength = 20
        PointSeriesLabel1.HiddenSerializableString = "to be serialized"
        Series1.Label = PointSeriesLabel1
        Series1.PointOptionsTypeName = "PointOptions"
        Series1.ArgumentDataMember = "Sd"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series1.Name = "Series 1"
        Series2.ValueDataMembersSerializable = "PsAralik"
        Series2.View = LineSeriesView2
        PointSeriesLabel2.LineLength = 50
        PointSeriesLabel2.HiddenSerializableString = "to be serialized"
        Series2.Label = PointSeriesLabel2
        Series2.PointOptionsTypeName = "PointOptions"
        Series2.ArgumentDataMember = "Sd"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series2.Name = "Series 2"
        Me.cAralik.Series.AddRange(New DevExpress.XtraCharts.Series() {Series1, Series2})
        Me.cAralik.SeriesTemplate.View = LineSeriesView3
        Me.cAralik.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cAralik.Size = New System.Drawing.Size(304, 218)
        Me.cAralik.TabIndex = 11
        ChartTitle1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle1.Text = "Aralık Ayı Yoğuşma Grafiği"
        ChartTitle1.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cAralik.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'Ds_yogusma1
        '
        Me.Ds_yogusma1.DataSetName = "ds_yogusma"
        Me.Ds_yogusma1.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'WinControlContainer11
        '
        Me.WinControlContainer11.Location = New System.Drawing.Point(8, 1208)
        Me.WinControlContainer11.Name = "WinControlContainer11"
        Me.WinControlContainer11.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer11.WinControl = Me.cKasim
        '
        'cKasim
        '
        Me.cKasim.AppearanceName = "Pastel Kit"
        Me.cKasim.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram2.AxisY.MinorCount = 1
        XyDiagram2.AxisY.GridLines.MinorVisible = True
        XyDiagram2.AxisY.Interlaced = True
        XyDiagram2.AxisX.MinorCount = 1
        XyDiagram2.AxisX.GridLines.MinorVisible = True
        XyDiagram2.AxisX.GridLines.Visible = True
        XyDiagram2.AxisX.Interlaced = True
        Me.cKasim.Diagram = XyDiagram2
        Me.cKasim.Legend.Visible = False
        Me.cKasim.Location = New System.Drawing.Point(0, 0)
        Me.cKasim.Name = "cKasim"
        Series3.ValueDataMembersSerializable = "PKasim"
        Series3.View = LineSeriesView7
        PointSeriesLabel3.LineLength = 20
        PointSeriesLabel3.HiddenSerializableString = "to be serialized"
        Series3.Label = PointSeriesLabel3
        Series3.PointOptionsTypeName = "PointOptions"
        Series3.ArgumentDataMember = "Sd"
        Series3.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series3.Name = "Series 1"
        Series4.ValueDataMembersSerializable = "PsKasim"
        Series4.View = LineSeriesView8
        PointSeriesLabel4.LineLength = 50
        PointSeriesLabel4.HiddenSerializableString = "to be serialized"
        Series4.Label = PointSeriesLabel4
        Series4.PointOptionsTypeName = "PointOptions"
        Series4.ArgumentDataMember = "Sd"
        Series4.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series4.Name = "Series 2"
        Me.cKasim.Series.AddRange(New DevExpress.XtraCharts.Series() {Series3, Series4})
        Me.cKasim.SeriesTemplate.View = LineSeriesView9
        Me.cKasim.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cKasim.Size = New System.Drawing.Size(304, 218)
        Me.cKasim.TabIndex = 10
        ChartTitle2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle2.Text = "Kasım Ayı Yoğuşma Grafiği"
        ChartTitle2.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cKasim.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle2})
        '
        'WinControlContainer10
        '
        Me.WinControlContainer10.Location = New System.Drawing.Point(333, 967)
        Me.WinControlContainer10.Name = "WinControlContainer10"
        Me.WinControlContainer10.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer10.WinControl = Me.cEkim
        '
        'cEkim
        '
        Me.cEkim.AppearanceName = "Pastel Kit"
        Me.cEkim.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram3.AxisY.MinorCount = 1
        XyDiagram3.AxisY.GridLines.MinorVisible = True
        XyDiagram3.AxisY.Interlaced = True
        XyDiagram3.AxisX.MinorCount = 1
        XyDiagram3.AxisX.GridLines.MinorVisible = True
        XyDiagram3.AxisX.GridLines.Visible = True
        XyDiagram3.AxisX.Interlaced = True
        Me.cEkim.Diagram = XyDiagram3
        Me.cEkim.Legend.Visible = False
        Me.cEkim.Location = New System.Drawing.Point(0, 0)
        Me.cEkim.Name = "cEkim"
        Series5.ValueDataMembersSerializable = "PEkim"
        Series5.View = LineSeriesView13
        PointSeriesLabel5.LineLength = 20
        PointSeriesLabel5.HiddenSerializableString = "to be serialized"
        Series5.Label = PointSeriesLabel5
        Series5.PointOptionsTypeName = "PointOptions"
        Series5.ArgumentDataMember = "Sd"
        Series5.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series5.Name = "Series 1"
        Series6.ValueDataMembersSerializable = "PsEkim"
        Series6.View = LineSeriesView14
        PointSeriesLabel6.LineLength = 50
        PointSeriesLabel6.HiddenSerializableString = "to be serialized"
        Series6.Label = PointSeriesLabel6
        Series6.PointOptionsTypeName = "PointOptions"
        Series6.ArgumentDataMember = "Sd"
        Series6.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series6.Name = "Series 2"
        Me.cEkim.Series.AddRange(New DevExpress.XtraCharts.Series() {Series5, Series6})
        Me.cEkim.SeriesTemplate.View = LineSeriesView15
        Me.cEkim.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cEkim.Size = New System.Drawing.Size(304, 218)
        Me.cEkim.TabIndex = 9
        ChartTitle3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle3.Text = "Ekim Ayı Yoğuşma Grafiği"
        ChartTitle3.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cEkim.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle3})
        '
        'WinControlContainer9
        '
        Me.WinControlContainer9.Location = New System.Drawing.Point(8, 967)
        Me.WinControlContainer9.Name = "WinControlContainer9"
        Me.WinControlContainer9.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer9.WinControl = Me.cEylul
        '
        'cEylul
        '
        Me.cEylul.AppearanceName = "Pastel Kit"
        Me.cEylul.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram4.AxisY.MinorCount = 1
        XyDiagram4.AxisY.GridLines.MinorVisible = True
        XyDiagram4.AxisY.Interlaced = True
        XyDiagram4.AxisX.MinorCount = 1
        XyDiagram4.AxisX.GridLines.MinorVisible = True
        XyDiagram4.AxisX.GridLines.Visible = True
        XyDiagram4.AxisX.Interlaced = True
        Me.cEylul.Diagram = XyDiagram4
        Me.cEylul.Legend.Visible = False
        Me.cEylul.Location = New System.Drawing.Point(0, 0)
        Me.cEylul.Name = "cEylul"
        Series7.ValueDataMembersSerializable = "PEylul"
        Series7.View = LineSeriesView4
        PointSeriesLabel7.LineLength = 20
        PointSeriesLabel7.HiddenSerializableString = "to be serialized"
        Series7.Label = PointSeriesLabel7
        Series7.PointOptionsTypeName = "PointOptions"
        Series7.ArgumentDataMember = "Sd"
        Series7.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series7.Name = "Series 1"
        Series8.ValueDataMembersSerializable = "PsEylul"
        Series8.View = LineSeriesView5
        PointSeriesLabel8.LineLength = 50
        PointSeriesLabel8.HiddenSerializableString = "to be serialized"
        Series8.Label = PointSeriesLabel8
        Series8.PointOptionsTypeName = "PointOptions"
        Series8.ArgumentDataMember = "Sd"
        Series8.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series8.Name = "Series 2"
        Me.cEylul.Series.AddRange(New DevExpress.XtraCharts.Series() {Series7, Series8})
        Me.cEylul.SeriesTemplate.View = LineSeriesView6
        Me.cEylul.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cEylul.Size = New System.Drawing.Size(304, 218)
        Me.cEylul.TabIndex = 8
        ChartTitle4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle4.Text = "Eylül Ayı Yoğuşma Grafiği"
        ChartTitle4.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cEylul.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle4})
        '
        'WinControlContainer8
        '
        Me.WinControlContainer8.Location = New System.Drawing.Point(333, 725)
        Me.WinControlContainer8.Name = "WinControlContainer8"
        Me.WinControlContainer8.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer8.WinControl = Me.cAgustos
        '
        'cAgustos
        '
        Me.cAgustos.AppearanceName = "Pastel Kit"
        Me.cAgustos.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram5.AxisY.MinorCount = 1
        XyDiagram5.AxisY.GridLines.MinorVisible = True
        XyDiagram5.AxisY.Interlaced = True
        XyDiagram5.AxisX.MinorCount = 1
        XyDiagram5.AxisX.GridLines.MinorVisible = True
        XyDiagram5.AxisX.GridLines.Visible = True
        XyDiagram5.AxisX.Interlaced = True
        Me.cAgustos.Diagram = XyDiagram5
        Me.cAgustos.Legend.Visible = False
        Me.cAgustos.Location = New System.Drawing.Point(0, 0)
        Me.cAgustos.Name = "cAgustos"
        Series9.ValueDataMembersSerializable = "PAgustos"
        Series9.View = LineSeriesView16
        PointSeriesLabel9.LineLength = 20
        PointSeriesLabel9.HiddenSerializableString = "to be serialized"
        Series9.Label = PointSeriesLabel9
        Series9.PointOptionsTypeName = "PointOptions"
        Series9.ArgumentDataMember = "Sd"
        Series9.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series9.Name = "Series 1"
        Series10.ValueDataMembersSerializable = "PsAgustos"
        Series10.View = LineSeriesView17
        PointSeriesLabel10.LineLength = 50
        PointSeriesLabel10.HiddenSerializableString = "to be serialized"
        Series10.Label = PointSeriesLabel10
        Series10.PointOptionsTypeName = "PointOptions"
        Series10.ArgumentDataMember = "Sd"
        Series10.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series10.Name = "Series 2"
        Me.cAgustos.Series.AddRange(New DevExpress.XtraCharts.Series() {Series9, Series10})
        Me.cAgustos.SeriesTemplate.View = LineSeriesView18
        Me.cAgustos.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cAgustos.Size = New System.Drawing.Size(304, 218)
        Me.cAgustos.TabIndex = 7
        ChartTitle5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle5.Text = "Ağustos Ayı Yoğuşma Grafiği"
        ChartTitle5.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cAgustos.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle5})
        '
        'WinControlContainer7
        '
        Me.WinControlContainer7.Location = New System.Drawing.Point(8, 725)
        Me.WinControlContainer7.Name = "WinControlContainer7"
        Me.WinControlContainer7.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer7.WinControl = Me.cTemmuz
        '
        'cTemmuz
        '
        Me.cTemmuz.AppearanceName = "Pastel Kit"
        Me.cTemmuz.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram6.AxisY.MinorCount = 1
        XyDiagram6.AxisY.GridLines.MinorVisible = True
        XyDiagram6.AxisY.Interlaced = True
        XyDiagram6.AxisX.MinorCount = 1
        XyDiagram6.AxisX.GridLines.MinorVisible = True
        XyDiagram6.AxisX.GridLines.Visible = True
        XyDiagram6.AxisX.Interlaced = True
        Me.cTemmuz.Diagram = XyDiagram6
        Me.cTemmuz.Legend.Visible = False
        Me.cTemmuz.Location = New System.Drawing.Point(0, 0)
        Me.cTemmuz.Name = "cTemmuz"
        Series11.ValueDataMembersSerializable = "PTemmuz"
        Series11.View = LineSeriesView19
        PointSeriesLabel11.LineLength = 20
        PointSeriesLabel11.HiddenSerializableString = "to be serialized"
        Series11.Label = PointSeriesLabel11
        Series11.PointOptionsTypeName = "PointOptions"
        Series11.ArgumentDataMember = "Sd"
        Series11.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series11.Name = "Series 1"
        Series12.ValueDataMembersSerializable = "PsTemmuz"
        Series12.View = LineSeriesView20
        PointSeriesLabel12.LineLength = 50
        PointSeriesLabel12.HiddenSerializableString = "to be serialized"
        Series12.Label = PointSeriesLabel12
        Series12.PointOptionsTypeName = "PointOptions"
        Series12.ArgumentDataMember = "Sd"
        Series12.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series12.Name = "Series 2"
        Me.cTemmuz.Series.AddRange(New DevExpress.XtraCharts.Series() {Series11, Series12})
        Me.cTemmuz.SeriesTemplate.View = LineSeriesView21
        Me.cTemmuz.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cTemmuz.Size = New System.Drawing.Size(304, 218)
        Me.cTemmuz.TabIndex = 6
        ChartTitle6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle6.Text = "Temmuz Ayı Yoğuşma Grafiği"
        ChartTitle6.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cTemmuz.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle6})
        '
        'WinControlContainer6
        '
        Me.WinControlContainer6.Location = New System.Drawing.Point(333, 483)
        Me.WinControlContainer6.Name = "WinControlContainer6"
        Me.WinControlContainer6.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer6.WinControl = Me.cHaziran
        '
        'cHaziran
        '
        Me.cHaziran.AppearanceName = "Pastel Kit"
        Me.cHaziran.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram7.AxisY.MinorCount = 1
        XyDiagram7.AxisY.GridLines.MinorVisible = True
        XyDiagram7.AxisY.Interlaced = True
        XyDiagram7.AxisX.MinorCount = 1
        XyDiagram7.AxisX.GridLines.MinorVisible = True
        XyDiagram7.AxisX.GridLines.Visible = True
        XyDiagram7.AxisX.Interlaced = True
        Me.cHaziran.Diagram = XyDiagram7
        Me.cHaziran.Legend.Visible = False
        Me.cHaziran.Location = New System.Drawing.Point(0, 0)
        Me.cHaziran.Name = "cHaziran"
        Series13.ValueDataMembersSerializable = "PHaziran"
        Series13.View = LineSeriesView22
        PointSeriesLabel13.LineLength = 20
        PointSeriesLabel13.HiddenSerializableString = "to be serialized"
        Series13.Label = PointSeriesLabel13
        Series13.PointOptionsTypeName = "PointOptions"
        Series13.ArgumentDataMember = "Sd"
        Series13.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series13.Name = "Series 1"
        Series14.ValueDataMembersSerializable = "PsHaziran"
        Series14.View = LineSeriesView23
        PointSeriesLabel14.LineLength = 50
        PointSeriesLabel14.HiddenSerializableString = "to be serialized"
        Series14.Label = PointSeriesLabel14
        Series14.PointOptionsTypeName = "PointOptions"
        Series14.ArgumentDataMember = "Sd"
        Series14.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series14.Name = "Series 2"
        Me.cHaziran.Series.AddRange(New DevExpress.XtraCharts.Series() {Series13, Series14})
        Me.cHaziran.SeriesTemplate.View = LineSeriesView24
        Me.cHaziran.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cHaziran.Size = New System.Drawing.Size(304, 218)
        Me.cHaziran.TabIndex = 5
        ChartTitle7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle7.Text = "Haziran Ayı Yoğuşma Grafiği"
        ChartTitle7.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cHaziran.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle7})
        '
        'WinControlContainer5
        '
        Me.WinControlContainer5.Location = New System.Drawing.Point(8, 483)
        Me.WinControlContainer5.Name = "WinControlContainer5"
        Me.WinControlContainer5.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer5.WinControl = Me.cMayis
        '
        'cMayis
        '
        Me.cMayis.AppearanceName = "Pastel Kit"
        Me.cMayis.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram8.AxisY.MinorCount = 1
        XyDiagram8.AxisY.GridLines.MinorVisible = True
        XyDiagram8.AxisY.Interlaced = True
        XyDiagram8.AxisX.MinorCount = 1
        XyDiagram8.AxisX.GridLines.MinorVisible = True
        XyDiagram8.AxisX.GridLines.Visible = True
        XyDiagram8.AxisX.Interlaced = True
        Me.cMayis.Diagram = XyDiagram8
        Me.cMayis.Legend.Visible = False
        Me.cMayis.Location = New System.Drawing.Point(0, 0)
        Me.cMayis.Name = "cMayis"
        Series15.ValueDataMembersSerializable = "PMayis"
        Series15.View = LineSeriesView10
        PointSeriesLabel15.LineLength = 20
        PointSeriesLabel15.HiddenSerializableString = "to be serialized"
        Series15.Label = PointSeriesLabel15
        Series15.PointOptionsTypeName = "PointOptions"
        Series15.ArgumentDataMember = "Sd"
        Series15.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series15.Name = "Series 1"
        Series16.ValueDataMembersSerializable = "PsMayis"
        Series16.View = LineSeriesView11
        PointSeriesLabel16.LineLength = 50
        PointSeriesLabel16.HiddenSerializableString = "to be serialized"
        Series16.Label = PointSeriesLabel16
        Series16.PointOptionsTypeName = "PointOptions"
        Series16.ArgumentDataMember = "Sd"
        Series16.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series16.Name = "Series 2"
        Me.cMayis.Series.AddRange(New DevExpress.XtraCharts.Series() {Series15, Series16})
        Me.cMayis.SeriesTemplate.View = LineSeriesView12
        Me.cMayis.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cMayis.Size = New System.Drawing.Size(304, 218)
        Me.cMayis.TabIndex = 4
        ChartTitle8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle8.Text = "Mayıs Ayı Yoğuşma Grafiği"
        ChartTitle8.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cMayis.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle8})
        '
        'WinControlContainer4
        '
        Me.WinControlContainer4.Location = New System.Drawing.Point(333, 242)
        Me.WinControlContainer4.Name = "WinControlContainer4"
        Me.WinControlContainer4.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer4.WinControl = Me.cNisan
        '
        'cNisan
        '
        Me.cNisan.AppearanceName = "Pastel Kit"
        Me.cNisan.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram9.AxisY.MinorCount = 1
        XyDiagram9.AxisY.GridLines.MinorVisible = True
        XyDiagram9.AxisY.Interlaced = True
        XyDiagram9.AxisX.MinorCount = 1
        XyDiagram9.AxisX.GridLines.MinorVisible = True
        XyDiagram9.AxisX.GridLines.Visible = True
        XyDiagram9.AxisX.Interlaced = True
        Me.cNisan.Diagram = XyDiagram9
        Me.cNisan.Legend.Visible = False
        Me.cNisan.Location = New System.Drawing.Point(0, 0)
        Me.cNisan.Name = "cNisan"
        Series17.ValueDataMembersSerializable = "PNisan"
        Series17.View = LineSeriesView25
        PointSeriesLabel17.LineLength = 20
        PointSeriesLabel17.HiddenSerializableString = "to be serialized"
        Series17.Label = PointSeriesLabel17
        Series17.PointOptionsTypeName = "PointOptions"
        Series17.ArgumentDataMember = "Sd"
        Series17.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series17.Name = "Series 1"
        Series18.ValueDataMembersSerializable = "PsNisan"
        Series18.View = LineSeriesView26
        PointSeriesLabel18.LineLength = 50
        PointSeriesLabel18.HiddenSerializableString = "to be serialized"
        Series18.Label = PointSeriesLabel18
        Series18.PointOptionsTypeName = "PointOptions"
        Series18.ArgumentDataMember = "Sd"
        Series18.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series18.Name = "Series 2"
        Me.cNisan.Series.AddRange(New DevExpress.XtraCharts.Series() {Series17, Series18})
        Me.cNisan.SeriesTemplate.View = LineSeriesView27
        Me.cNisan.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cNisan.Size = New System.Drawing.Size(304, 218)
        Me.cNisan.TabIndex = 3
        ChartTitle9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle9.Text = "Nisan Ayı Yoğuşma Grafiği"
        ChartTitle9.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cNisan.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle9})
        '
        'WinControlContainer3
        '
        Me.WinControlContainer3.Location = New System.Drawing.Point(8, 242)
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer3.WinControl = Me.cMart
        '
        'cMart
        '
        Me.cMart.AppearanceName = "Pastel Kit"
        Me.cMart.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram10.AxisY.MinorCount = 1
        XyDiagram10.AxisY.GridLines.MinorVisible = True
        XyDiagram10.AxisY.Interlaced = True
        XyDiagram10.AxisX.MinorCount = 1
        XyDiagram10.AxisX.GridLines.MinorVisible = True
        XyDiagram10.AxisX.GridLines.Visible = True
        Me.cMart.Diagram = XyDiagram10
        Me.cMart.Legend.Visible = False
        Me.cMart.Location = New System.Drawing.Point(0, 0)
        Me.cMart.Name = "cMart"
        Series19.ValueDataMembersSerializable = "PMart"
        Series19.View = LineSeriesView28
        PointSeriesLabel19.LineLength = 20
        PointSeriesLabel19.HiddenSerializableString = "to be serialized"
        Series19.Label = PointSeriesLabel19
        Series19.PointOptionsTypeName = "PointOptions"
        Series19.ArgumentDataMember = "Sd"
        Series19.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series19.Name = "Series 1"
        Series20.ValueDataMembersSerializable = "PsMart"
        Series20.View = LineSeriesView29
        PointSeriesLabel20.LineLength = 50
        PointSeriesLabel20.HiddenSerializableString = "to be serialized"
        Series20.Label = PointSeriesLabel20
        Series20.PointOptionsTypeName = "PointOptions"
        Series20.ArgumentDataMember = "Sd"
        Series20.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series20.Name = "Series 2"
        Me.cMart.Series.AddRange(New DevExpress.XtraCharts.Series() {Series19, Series20})
        Me.cMart.SeriesTemplate.View = LineSeriesView30
        Me.cMart.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cMart.Size = New System.Drawing.Size(304, 218)
        Me.cMart.TabIndex = 2
        ChartTitle10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle10.Text = "Mart Ayı Yoğuşma Grafiği "
        ChartTitle10.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cMart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle10})
        '
        'WinControlContainer2
        '
        Me.WinControlContainer2.Location = New System.Drawing.Point(333, 0)
        Me.WinControlContainer2.Name = "WinControlContainer2"
        Me.WinControlContainer2.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer2.WinControl = Me.cSubat
        '
        'cSubat
        '
        Me.cSubat.AppearanceName = "Pastel Kit"
        Me.cSubat.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram11.AxisY.MinorCount = 1
        XyDiagram11.AxisY.GridLines.MinorVisible = True
        XyDiagram11.AxisY.Interlaced = True
        XyDiagram11.AxisX.MinorCount = 1
        XyDiagram11.AxisX.GridLines.MinorVisible = True
        XyDiagram11.AxisX.GridLines.Visible = True
        XyDiagram11.AxisX.Interlaced = True
        Me.cSubat.Diagram = XyDiagram11
        Me.cSubat.Legend.Visible = False
        Me.cSubat.Location = New System.Drawing.Point(0, 0)
        Me.cSubat.Name = "cSubat"
        Series21.ValueDataMembersSerializable = "PSubat"
        Series21.View = LineSeriesView31
        PointSeriesLabel21.LineLength = 20
        PointSeriesLabel21.HiddenSerializableString = "to be serialized"
        Series21.Label = PointSeriesLabel21
        Series21.PointOptionsTypeName = "PointOptions"
        Series21.ArgumentDataMember = "Sd"
        Series21.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series21.Name = "Series 1"
        Series22.ValueDataMembersSerializable = "PsSubat"
        Series22.View = LineSeriesView32
        PointSeriesLabel22.LineLength = 50
        PointSeriesLabel22.HiddenSerializableString = "to be serialized"
        Series22.Label = PointSeriesLabel22
        Series22.PointOptionsTypeName = "PointOptions"
        Series22.ArgumentDataMember = "Sd"
        Series22.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series22.Name = "Series 2"
        Me.cSubat.Series.AddRange(New DevExpress.XtraCharts.Series() {Series21, Series22})
        Me.cSubat.SeriesTemplate.View = LineSeriesView33
        Me.cSubat.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cSubat.Size = New System.Drawing.Size(304, 218)
        Me.cSubat.TabIndex = 1
        ChartTitle11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle11.Text = "Şubat Ayı Yoğuşma Grafiği"
        ChartTitle11.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cSubat.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle11})
        '
        'WinControlContainer1
        '
        Me.WinControlContainer1.Location = New System.Drawing.Point(8, 0)
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.Size = New System.Drawing.Size(317, 227)
        Me.WinControlContainer1.WinControl = Me.cOcak
        '
        'cOcak
        '
        Me.cOcak.AppearanceName = "Pastel Kit"
        Me.cOcak.DataSource = Me.Ds_yogusma1.YogusmaIndex
        XyDiagram12.AxisY.MinorCount = 1
        XyDiagram12.AxisY.GridLines.MinorVisible = True
        XyDiagram12.AxisY.Interlaced = True
        XyDiagram12.AxisX.MinorCount = 1
        XyDiagram12.AxisX.GridLines.MinorVisible = True
        XyDiagram12.AxisX.GridLines.Visible = True
        XyDiagram12.AxisX.Interlaced = True
        Me.cOcak.Diagram = XyDiagram12
        Me.cOcak.Legend.Visible = False
        Me.cOcak.Location = New System.Drawing.Point(0, 0)
        Me.cOcak.Name = "cOcak"
        Series23.ValueDataMembersSerializable = "POcak"
        Series23.View = LineSeriesView34
        PointSeriesLabel23.LineLength = 20
        PointSeriesLabel23.HiddenSerializableString = "to be serialized"
        Series23.Label = PointSeriesLabel23
        Series23.PointOptionsTypeName = "PointOptions"
        Series23.ArgumentDataMember = "Sd"
        Series23.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series23.Name = "Series 1"
        Series24.ValueDataMembersSerializable = "PsOcak"
        Series24.View = LineSeriesView35
        PointSeriesLabel24.LineLength = 50
        PointSeriesLabel24.HiddenSerializableString = "to be serialized"
        Series24.Label = PointSeriesLabel24
        Series24.PointOptionsTypeName = "PointOptions"
        Series24.ArgumentDataMember = "Sd"
        Series24.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Series24.Name = "Series 2"
        Me.cOcak.Series.AddRange(New DevExpress.XtraCharts.Series() {Series23, Series24})
        Me.cOcak.SeriesTemplate.View = LineSeriesView36
        Me.cOcak.SeriesTemplate.PointOptionsTypeName = "PointOptions"
        Me.cOcak.Size = New System.Drawing.Size(304, 218)
        Me.cOcak.TabIndex = 0
        ChartTitle12.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        ChartTitle12.Text = "Ocak Ayı Yoğuşma Grafiği"
        ChartTitle12.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(0, Byte), Int32), CType(CType(0, Byte), Int32))
        Me.cOcak.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle12})
        '
        'rptGrafik
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1})
        Me.DataMember = "YogusmaIndex"
        Me.DataSource = Me.Ds_yogusma1
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAralik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_yogusma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cKasim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cEkim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cEylul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAgustos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cTemmuz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cHaziran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMayis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cNisan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSubat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cOcak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
