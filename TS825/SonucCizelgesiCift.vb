' Declares the state of a Windows Forms window that lays out result values in families of labels
' numbered 1 to 12, with a print button, print objects and a Win32 pixel-copy routine. Twelve-slot
' label arrays, a 12-by-5 string table and a few string fields hold working data, and two fixed
' Turkish texts state whether mold can form on the inner surface, using a 17 °C threshold. The
' constructor builds the controls through InitializeComponent, and Dispose releases the designer's
' component container before the base form.
Option Explicit On 
Partial Public Class SonucCizelgesiCift
    Inherits System.Windows.Forms.Form
#Region " Win32 Declarations "
    ''' <summary>
    ''' Win32 GDI call that copies an nWidth by nHeight block of pixels from the source device
    ''' context at (nXSrc, nYSrc) to the destination at (nXDest, nYDest), combining them by the
    ''' raster operation in dwRop; both handles must be valid device contexts during the call.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" _
       (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
       ByVal nYDest As Integer, ByVal nWidth As Integer, _
       ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
       ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
       ByVal dwRop As Integer) As Long


#End Region

    'Windows Form Designer tarafından gerekli
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Labels come in families numbered 1 to 12 (lblAy, lblT, lblN, lblmy, lblmyT, lblmyII,
    ''' lblmyTII), the same count as the slots of the label arrays below; WithEvents allows Handles
    ''' clauses, and each field is Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents lblmyII5 As System.Windows.Forms.Label
    Friend WithEvents lblN10 As System.Windows.Forms.Label
    Friend WithEvents lblmyII6 As System.Windows.Forms.Label
    Friend WithEvents lblN11 As System.Windows.Forms.Label
    Friend WithEvents lblmyII7 As System.Windows.Forms.Label
    Friend WithEvents lblN12 As System.Windows.Forms.Label
    Friend WithEvents lblmyII8 As System.Windows.Forms.Label
    Friend WithEvents lblN2 As System.Windows.Forms.Label
    Friend WithEvents lblmyII9 As System.Windows.Forms.Label
    Friend WithEvents lblN3 As System.Windows.Forms.Label
    Friend WithEvents lblmyII10 As System.Windows.Forms.Label
    Friend WithEvents lblN4 As System.Windows.Forms.Label
    Friend WithEvents lblmyII11 As System.Windows.Forms.Label
    Friend WithEvents lblN5 As System.Windows.Forms.Label
    Friend WithEvents lblmyII12 As System.Windows.Forms.Label
    Friend WithEvents lblN9 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lblN8 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lblN7 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lblN6 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblN1 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lblmyII3 As System.Windows.Forms.Label
    Friend WithEvents lblmyT12 As System.Windows.Forms.Label
    Friend WithEvents lblmyT11 As System.Windows.Forms.Label
    Friend WithEvents lblmyT10 As System.Windows.Forms.Label
    Friend WithEvents lblmyT9 As System.Windows.Forms.Label
    Friend WithEvents lblmyT8 As System.Windows.Forms.Label
    Friend WithEvents lblmyT7 As System.Windows.Forms.Label
    Friend WithEvents lblmyT6 As System.Windows.Forms.Label
    Friend WithEvents lblmyT5 As System.Windows.Forms.Label
    Friend WithEvents lblmyT4 As System.Windows.Forms.Label
    Friend WithEvents lblmyT3 As System.Windows.Forms.Label
    Friend WithEvents lblmyT2 As System.Windows.Forms.Label
    Friend WithEvents lblmyII2 As System.Windows.Forms.Label
    Friend WithEvents lblmyT1 As System.Windows.Forms.Label
    Friend WithEvents lblmyII1 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII12 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII11 As System.Windows.Forms.Label
    Friend WithEvents lblmy12 As System.Windows.Forms.Label
    Friend WithEvents lblmy11 As System.Windows.Forms.Label
    Friend WithEvents lblmy10 As System.Windows.Forms.Label
    Friend WithEvents lblmy9 As System.Windows.Forms.Label
    Friend WithEvents lblmy8 As System.Windows.Forms.Label
    Friend WithEvents lblmy7 As System.Windows.Forms.Label
    Friend WithEvents lblmy6 As System.Windows.Forms.Label
    Friend WithEvents lblmy5 As System.Windows.Forms.Label
    Friend WithEvents lblmy4 As System.Windows.Forms.Label
    Friend WithEvents lblmy3 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblmy2 As System.Windows.Forms.Label
    Friend WithEvents lblmy1 As System.Windows.Forms.Label
    Friend WithEvents lblT12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents lblT10 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblT9 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblT8 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblT7 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblT6 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblT5 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblT4 As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblAy12 As System.Windows.Forms.Label
    Friend WithEvents lblAy11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblAy10 As System.Windows.Forms.Label
    Friend WithEvents lblAy9 As System.Windows.Forms.Label
    Friend WithEvents lblAy8 As System.Windows.Forms.Label
    Friend WithEvents lblAy7 As System.Windows.Forms.Label
    Friend WithEvents lblAy6 As System.Windows.Forms.Label
    Friend WithEvents lblAy5 As System.Windows.Forms.Label
    Friend WithEvents lblAy4 As System.Windows.Forms.Label
    Friend WithEvents lblAy3 As System.Windows.Forms.Label
    Friend WithEvents lblAy2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAy1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnYazdir As System.Windows.Forms.Button
    Friend WithEvents lblmyTII10 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII9 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII8 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblmyTII7 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII6 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII4 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII3 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII2 As System.Windows.Forms.Label
    Friend WithEvents lblmyTII1 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblmyII4 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim fields are Private; PrintForm and formImage are not created here, so they
    ''' stay Nothing until some code assigns them.
    ''' </summary>
    Dim PrintForm As PrintDialog
    Dim formImage As Bitmap
    ''' <summary>
    ''' An upper bound of 11 gives 12 slots, indices 0 to 11, so index 12 raises
    ''' IndexOutOfRangeException; every slot holds Nothing until a Label is stored in it.
    ''' </summary>
    Dim ArrAy(11) As Label
    Dim ArrT(11) As Label
    Dim ArrN(11) As Label

    ''' <summary>
    ''' Same 12-slot bounds as the arrays above, and the same rule that slots start as Nothing.
    ''' </summary>
    Dim ArrMy(11) As Label
    Dim ArrMyT(11) As Label

    ''' <summary>
    ''' A second pair with the same 0 to 11 bounds as ArrMy and ArrMyT.
    ''' </summary>
    Dim ArrMy2(11) As Label
    Dim ArrMyT2(11) As Label

    ''' <summary>
    ''' Tic1 says the inner surface temperature is above 17 °C, so there is no mold risk; Tic2 says
    ''' it is below 17 °C, so there is a mold risk and the result does not meet the standard.
    ''' Neither text covers exactly 17 °C.
    ''' </summary>
    Dim Tic1 As String = "* İç Yüzey Sıcaklığı 17 °C'nin üzerinde olduğundan iç yüzeyde küf oluşma riski yoktur."
    Dim Tic2 As String = "* İç Yüzey Sıcaklığı 17 °C'nin altında olduğundan iç yüzeyde küf oluşma riski vardır.Standarta uygun değildir."

    ''' <summary>
    ''' String fields start as Nothing, not as a string value, so calling members such as Length on
    ''' them fails until they are assigned.
    ''' </summary>
    Dim s_UserData1 As String
    Dim s_UserData2 As String
    ''' <summary>
    ''' 12 rows by 5 columns (indices 0 to 11 and 0 to 4), so d_SonucDizisi(11, 4) is the last cell;
    ''' every element starts as Nothing.
    ''' </summary>
    Dim d_SonucDizisi(11, 4) As String
    Dim s_TicValue As String

    ''' <summary>
    ''' InitializeComponent must run first, because until then every label, the button and
    ''' PrintDocument1 are Nothing and any access to them throws.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True when the call comes through Dispose and False when it comes from the
    ''' finalizer; only in the first case are other managed objects such as components released,
    ''' since during finalization they may already be collected.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when no container was created, so this check avoids a
            ' NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's window handle and its child controls are
        ' released even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub
End Class
