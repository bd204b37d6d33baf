' The form shows a twelve-row results table from a DataTable and can print a picture of itself. On
' Load, LabelAktar collects the designer labels into seven twelve-slot arrays. DatalariYaz then
' copies table cells into those labels and calls RenkDuzenle and SonucYazisiniYaz, and
' LabellariAyarla shows or hides the second column set according to TekNoktaMi. The caller must
' set SonucDegerleri, TekNoktaMi, TopragaTemasEdenMi, SonucYazisi and TiDegeri before the form
' loads, because Load reads them. For printing, BitBlt copies the window into formImage, and the
' PrintPage handler of PrintDocument1 draws that bitmap.
Imports System.Runtime.InteropServices

Partial Public Class SonucCizelgesi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 block transfer between two device contexts; GetFormImage uses it to copy the form's
    ''' on-screen pixels into the bitmap.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="BitBlt", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Private Shared Function BitBlt(ByVal hdcDest As System.IntPtr, ByVal nXDest As Integer, _
    ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc _
    As System.IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As _
    Integer) As Long
    End Function 'BitBlt


    ''' <summary>
    ''' Rows 0 to 11 of this table fill the first label set and rows 12 to 23 fill the second set.
    ''' </summary>
    Dim _dtData As DataTable

    Dim _TekMi As Boolean
    Dim PrintForm As PrintDialog

    ''' <summary>
    ''' GetFormImage writes this bitmap and the PrintPage handler reads it. Each capture disposes
    ''' the previous bitmap and replaces it.
    ''' </summary>
    Private formImage As Bitmap
    ''' <summary>
    ''' Each array has twelve slots, indices 0 to 11, one per table row. LabelAktar fills them, so
    ''' no other method may read them before it runs.
    ''' </summary>
    Private ArrAy(11), ArrT(11), ArrN(11), ArrMy(11), ArrMyT(11), ArrMyII(11), ArrMyTII(11) As Label
    Public SonucYazisi As String
    Public TiDegeri As String
    Public TopragaTemasEdenMi As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DatalariYaz reads column 1 as a month name and copies columns 2 to 5 into the T, N, My and
    ''' MyT label sets.
    ''' </summary>
    Public Property SonucDegerleri() As DataTable
        Get
            Return _dtData
        End Get
        Set(ByVal Value As DataTable)
            _dtData = Value
        End Set
    End Property

    Public Property TekNoktaMi() As Boolean
        Get
            Return _TekMi
        End Get
        Set(ByVal Value As Boolean)
            _TekMi = Value
        End Set
    End Property

    ''' <summary>
    ''' The order matters: the arrays must hold the labels before DatalariYaz writes into them.
    ''' </summary>
    Private Sub SonucCizelgesi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelAktar()
        DatalariYaz()
        LabellariAyarla()
    End Sub


    Public Sub LabellariAyarla()
        Dim i As Integer

        ' The first set (My, MyT) is shown in both branches. Only the II columns and l1 to l7
        ' depend on TekNoktaMi.
        If TekNoktaMi = True Then
            For i = 0 To 11
                ArrMy(i).Visible() = True
                ArrMyT(i).Visible() = True
                ArrMyII(i).Visible() = False
                ArrMyTII(i).Visible() = False
            Next
            l1.Visible = False
            l2.Visible = False
            l3.Visible = False
            l4.Visible = False
            l5.Visible = False
            l6.Visible = False
            l7.Visible = False

        Else
            For i = 0 To 11
                ArrMy(i).Visible() = True
                ArrMyT(i).Visible() = True
                ArrMyII(i).Visible() = True
                ArrMyTII(i).Visible() = True
            Next
            l1.Visible = True
            l2.Visible = True
            l3.Visible = True
            l4.Visible = True
            l5.Visible = True
            l6.Visible = True
            l7.Visible = True

        End If


    End Sub


    Public Sub SonucYazisiniYaz()
        lbl1.Text = TiDegeri
        Dim ArrStr() As String
        Try
            ' Parts 0 to 3 of the "|"-separated text go to lbl2 to lbl5. Each index has its own
            ' Try, so "a|b" sets lbl2 and lbl3 and leaves lbl4 and lbl5 unchanged.
            ArrStr = Split(SonucYazisi, "|")
            Try
                lbl2.Text = ArrStr(0)
            Catch ex As Exception
            End Try
            Try
                lbl3.Text = ArrStr(1)
            Catch ex As Exception
            End Try

            Try
                lbl4.Text = ArrStr(2)
            Catch ex As Exception
            End Try
            Try
                lbl5.Text = ArrStr(3)
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try
    End Sub

    Public Sub DatalariYaz()
        Dim i As Integer
        ' Indices 0 to 11 fill the first set and 12 to 23 the second. The Catch swallows each
        ' row's exception, so a missing row leaves its labels as they were and the loop moves on.
        For i = 0 To 23


            Try
                If i <= 11 Then
                    ArrAy(i).Text = AyGetir(SonucDegerleri.Rows(i).Item(1).ToString)
                    ArrT(i).Text = SonucDegerleri.Rows(i).Item(2).ToString
                    ' When this flag is set, the N column shows "1" whatever column 3 holds.
                    If TopragaTemasEdenMi Then
                        ArrN(i).Text = "1"
                    Else
                        ArrN(i).Text = SonucDegerleri.Rows(i).Item(3).ToString
                    End If

                    ArrMy(i).Text = SonucDegerleri.Rows(i).Item(4).ToString

                    ArrMyT(i).Text = SonucDegerleri.Rows(i).Item(5).ToString
                Else


                    ' The second set is filled only when the table has more than 13 rows. With
                    ' exactly 14 rows, rows 12 and 13 fill slots 0 and 1, and indices 14 to 23
                    ' throw and are skipped by the Catch.
                    If SonucDegerleri.Rows().Count > 13 Then

                        ' This maps table row i to label slot j, e.g. row 17 goes to slot 17 Mod
                        ' 12 = 5.
                        Dim j As Integer = i Mod 12

                        ArrMyII(j).Text = SonucDegerleri.Rows(i).Item(4).ToString
                        ArrMyTII(j).Text = SonucDegerleri.Rows(i).Item(5).ToString
                    End If
                End If
            Catch ex As Exception
            End Try
        Next

        ' Colouring runs after the texts are written, because RenkDuzenle decides the colours from
        ' the label text.
        RenkDuzenle()
        SonucYazisiniYaz()
    End Sub

    Public Sub RenkDuzenle()
        Dim i As Integer
        Dim intCount As Integer
        intCount = 0
        ' A row whose My value is above zero gets gray on Ay, T, N, My and MyII. Among rows at or
        ' below zero, only the first gets MyII shaded, and intCount counts those rows. Example: My
        ' values 5, 3, 0, -1 shade rows 0 and 1 fully, row 2 only in MyII, and row 3 not at all.
        For i = 0 To 11
            If CType(ArrMy(i).Text, Double) > 0 Then
                ArrAy(i).BackColor = Color.LightGray
                ArrT(i).BackColor = Color.LightGray
                ArrN(i).BackColor = Color.LightGray
                ArrMy(i).BackColor = Color.LightGray
                ArrMyII(i).BackColor = Color.LightGray
            Else
                If intCount = 0 Then
                    ArrMyII(i).BackColor = Color.LightGray
                End If
                intCount = intCount + 1
            End If

            ' MyT is shaded on its own for any nonzero value, negatives included.
            If CType(ArrMyT(i).Text, Double) <> 0 Then
                ArrMyT(i).BackColor = Color.LightGray
            End If

            ' The Try lets a blank or non-numeric second-set label, e.g. when the table has 24 or
            ' fewer rows, stay unshaded without ending the loop.
            Try
                If CType(ArrMyTII(i).Text, Double) <> 0 Then
                    ArrMyTII(i).BackColor = Color.LightGray
                End If

            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Turns month spellings without Turkish letters into their Turkish-letter forms. Any other
    ''' string, including months that need no change, is returned as given.
    ''' </summary>
    Public Function AyGetir(ByVal str As String) As String
        Select Case str
            Case "Aralik"
                Return "Aralık"
            Case "Subat"
                Return "Şubat"
            Case "Mayis"
                Return "Mayıs"
            Case "Agustos"
                Return "Ağustos"
            Case "Eylul"
                Return "Eylül"
            Case "Kasim"
                Return "Kasım"
            Case Else
                Return str
        End Select
    End Function

    ''' <summary>
    ''' Binds the designer labels by position: a label with suffix n goes to index n - 1 in its
    ''' array.
    ''' </summary>
    Public Sub LabelAktar()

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

        ArrMyII(0) = lblmyII1
        ArrMyII(1) = lblmyII2
        ArrMyII(2) = lblmyII3
        ArrMyII(3) = lblmyII4
        ArrMyII(4) = lblmyII5
        ArrMyII(5) = lblmyII6
        ArrMyII(6) = lblmyII7
        ArrMyII(7) = lblmyII8
        ArrMyII(8) = lblmyII9
        ArrMyII(9) = lblmyII10
        ArrMyII(10) = lblmyII11
        ArrMyII(11) = lblmyII12

        ArrMyTII(0) = lblmyTII1
        ArrMyTII(1) = lblmyTII2
        ArrMyTII(2) = lblmyTII3
        ArrMyTII(3) = lblmyTII4
        ArrMyTII(4) = lblmyTII5
        ArrMyTII(5) = lblmyTII6
        ArrMyTII(6) = lblmyTII7
        ArrMyTII(7) = lblmyTII8
        ArrMyTII(8) = lblmyTII9
        ArrMyTII(9) = lblmyTII10
        ArrMyTII(10) = lblmyTII11
        ArrMyTII(11) = lblmyTII12

    End Sub


    Private Sub btnYazdir_Click(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) Handles btnYazdir.Click


        ' Hide the print button so it does not appear on the printout.
        btnYazdir.Visible = False

        ' Remove the window border while printing.
        FormBorderStyle = FormBorderStyle.None

        Try
            SayfayiBastir()
        Catch
            MessageBox.Show("Yazdırma işlemi sırasında hata oluştu.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                MessageBoxDefaultButton.Button1)
        End Try

        ' After the form has been printed, return to original form style.
        btnYazdir.Visible = True
        ' The button and border are restored however printing ended, because the Try above catches
        ' printing errors.
        FormBorderStyle = FormBorderStyle.FixedDialog

        End Sub

    Public Sub SayfayiBastir()
        Try
            PrintFormYapisi()
        Catch
            ' A bare Throw rethrows the same exception with its stack trace, so the print button
            ' handler shows the error dialog.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' GetFormImage must run before Print, because PrintPage draws the bitmap captured here.
    ''' </summary>
    Public Sub PrintFormYapisi()
        GetFormImage()
        PrintDocument1.Print()
    End Sub

    ' Creates an image of the form at runtime and saves it to a Bitmap object.
    Private Sub GetFormImage()
        ' The bitmap below takes its resolution from this Graphics of the form.
        Dim g As Graphics = Me.CreateGraphics()

        ' Creates the bitmap.
        If formImage IsNot Nothing Then formImage.Dispose()
        ' The bitmap is sized to the whole window, borders included, not only the client area.
        formImage = New Bitmap(Me.Size.Width, Me.Size.Height, g)
        Dim mg As Graphics = Graphics.FromImage(formImage)

        ' Gets references to the device context associated with the Graphics objects.
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = mg.GetHdc()

        ' Gets the size of the window's borders.
        Dim formGraphicWidth As Integer = Me.Width - Me.ClientRectangle.Width
        Dim formGraphicHeight As Integer = Me.Height - Me.ClientRectangle.Height
        ' The left and right borders are taken as equal halves of the extra width, and the rest of
        ' the extra height is the title bar plus top border. Example: window 300x200 with client
        ' 284x161 gives extras 16 and 39, borderWidth 8 and borderHeight 31, so the copy starts at
        ' (-8,-31). The print button sets the border to None, so both values are usually 0 during
        ' printing.
        Dim borderWidth As Integer = formGraphicWidth \ 2
        Dim borderHeight As Integer = formGraphicHeight - borderWidth

        ' Paints the bitmap.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + _
        formGraphicWidth, Me.ClientRectangle.Height + _
        formGraphicHeight, dc1, 0 - borderWidth, _
        0 - borderHeight, 13369376)
        ' Each GetHdc must be paired with ReleaseHdc before its Graphics is used again or
        ' disposed.
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        mg.Dispose()
        g.Dispose()
    End Sub

    ' Event handler for the PrintPage event. The Bitmap is 
    ' printed at coordinates (100,100).
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
      ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
      Handles PrintDocument1.PrintPage
        ' HasMorePages is never set, so the document prints this single page.
        e.Graphics.DrawImage(formImage, 100, 100)
    End Sub

End Class
