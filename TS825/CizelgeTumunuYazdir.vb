Imports IK_TNM.TanimFonksiyonlari
Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices


''' <summary>
''' Form that prints one section sheet for each DataTable with rows in its nine public datasets. Its
''' shared state is the ImgIndeks lookup table, the two growing arrays of sheet controls, and
''' formImage, which holds the latest capture. The calls must come in this order: Load fills
''' ImgIndeks, then Button1_Click runs DosyalariDuzenle. For each sheet, PrintFormYapisi captures
''' and prints, and only then does Controls.Clear remove the sheet. The removal raises
''' ControlRemoved, which frees that sheet's images before the next sheet is built.
''' </summary>
Public Class CizelgeTumunuYazdir

    ''' <summary>
    ''' Standard form constructor: the base Form is set up first, then InitializeComponent runs. The
    ''' image lookup table is not filled here. That waits for the Load event, so ImgIndeks stays
    ''' empty until the form is loaded, and any lookup made before then finds nothing and falls back
    ''' to image 15.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Filled by the caller before printing starts. Each DataTable is one element: its TableName is
    ''' printed as the name, and column 2 of each row holds one layer's text, whose first word is
    ''' the layer code. At most nine rows per table are drawn.
    ''' </summary>
    Public dsDuvarDisHavayaAcikCiz As New DataSet
    ''' <summary>
    ''' Same row shape as dsDuvarDisHavayaAcikCiz. The first three datasets are drawn on UsCntDuvar
    ''' sheets, the next three on UsCntTavan ceiling sheets and the last three on UsCntTavan floor
    ''' sheets. Each field starts as an empty DataSet with no tables, so a group the caller never
    ''' fills prints nothing, and its loop in DosyalariDuzenle runs zero times.
    ''' </summary>
    Public dsDuvarIstIcOrtamCiz As New DataSet
    Public dsDuvarTopragaTemasEdenCiz As New DataSet
    ''' <summary>
    ''' Its rows are placed last row first, so the bottom row of each table is drawn in the top
    ''' slot, Img1, and the first row ends up lowest on the sheet.
    ''' </summary>
    Public dsTavanUzeriAcikCiz As New DataSet
    ''' <summary>
    ''' Its tables are printed in reverse index order, the last table first. The rows inside each
    ''' table keep their order, so row 0 is drawn in the top slot.
    ''' </summary>
    Public dsTavanCatiliKullanilanCiz As New DataSet
    ''' <summary>
    ''' Rows are reversed as for dsTavanUzeriAcikCiz, but tables are taken in index order, table 0
    ''' first.
    ''' </summary>
    Public dsTavanCatiliKullanilmayanCiz As New DataSet
    ''' <summary>
    ''' The three floor datasets also use UsCntTavan and the YatayII images. Their rows are taken in
    ''' order, with the first row in the top slot at 230.
    ''' </summary>
    Public dsTabanTopragaTemasEdenCiz As New DataSet
    Public dsTabanIstIcOrtCiz As New DataSet
    Public dsTabanAcikGecitUzeriCiz As New DataSet

    ''' <summary>
    ''' 24 rows of layer code and image number, both stored as text and filled by ResimleriYukle.
    ''' </summary>
    Public ImgIndeks(23, 1) As String
    ''' <summary>
    ''' Both arrays start with one empty slot; the slot at UBound is always the one being built.
    ''' </summary>
    Dim DuvarUsrCnt(0) As UsCntDuvar
    ''' <summary>
    ''' Collects the controls of both ceiling and floor sheets, because both are built from
    ''' UsCntTavan. After a run it holds one entry per printed ceiling or floor sheet, plus the
    ''' trailing empty slot. Each entry still refers to its control after Controls.Clear has
    ''' disposed it.
    ''' </summary>
    Dim TavanUsrCnt(0) As UsCntTavan

    Dim PrintForm As PrintDialog

    ''' <summary>
    ''' gdi32 BitBlt, used by GetFormImage to copy pixels from the form's device context into the
    ''' bitmap.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" _
        (ByVal hdcDest As IntPtr, _
         ByVal nXDest As Int32, _
         ByVal nYDest As Int32, _
         ByVal nWidth As Int32, _
         ByVal nHeight As Int32, _
         ByVal hdcSrc As IntPtr, _
         ByVal nXSrc As Int32, _
         ByVal nYSrc As Int32, _
         ByVal dwRop As Int32) As Int64


    ''' <summary>
    ''' Fills the lookup table before the form is shown, so it is ready before Button1 can start
    ''' printing.
    ''' </summary>
    Private Sub CizelgeTumunuYazdir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResimleriYukle()
    End Sub

    Public Function ResimIndeksGetir(ByVal str As String)
        ' Counts how many times the code has been shortened. It is declared above the label, so it
        ' is not reset by the GoTo and keeps counting across passes.
        Dim sayac As Integer = 0
' Each pass through this label searches the current str. After a GoTo, the str searched here is
' the one already stripped and searched below, so that pass repeats the previous lookup before
' stripping again. The result is the same; it only costs one more scan of the 24 rows.
ondon:  Dim x As Integer = DiziIcindeResimAra(str)
        ' 100 means no exact match, and only then does stripping start.
        If x = 100 Then
            ' Drops the last dot segment. For example, "7.3.1" becomes "7.3", which maps to image
            ' 5, and "7.2" becomes "7", which maps to image 7.
            str = EtiketKes(str)
            ' The counter test below comes before x is looked at. On the strip that reaches the
            ' limit, even a match found here is replaced by 15.
            x = DiziIcindeResimAra(str)
            ' sayac counts strips. EtiketKes returns a dotless string unchanged, so for an
            ' unlisted code this counter is the only way out. On the 22nd strip, when sayac is 21,
            ' the function returns 15.
            If sayac > 20 Then
                ' 15 is the fallback image number. GenislikGetirDikey sizes it at 25, and it loads
                ' file 15.JPG.
                Return 15
            Else
                ' Raised only after the limit test, so the value tested is the number of strips
                ' done before this one.
                sayac = sayac + 1
            End If

            ' Still no match, so the loop goes back and tries again with the shortened code as the
            ' new input.
            If x = 100 Then
                GoTo ondon
            End If
        End If
        ' Reached with either the first exact match or the first stripped code that matched. In
        ' both cases x is an image number taken from column 1 of ImgIndeks, never 100.
        Return x
    End Function

    ''' <summary>
    ''' Removes the last dot-separated segment of a code, giving its parent code. "4.3" gives "4",
    ''' "9.2.2" gives "9.2", and "8" comes back unchanged. Microsoft.VisualBasic Split keeps empty
    ''' segments, so "4..3" splits into "4", "" and "3" and gives "4." with its dot kept.
    ''' </summary>
    Public Function EtiketKes(ByVal str As String) As String
        ' Collects the kept segments, each followed by a dot. It is only used in the
        ' three-or-more-segment case.
        Dim s As String = ""
        Dim i As Integer
        ' Splitting on "." turns "9.2.2" into three segments, "9", "2" and "2", so UBound is 2 and
        ' the join loop below is taken.
        Dim arr() As String = Split(str, ".")
        ' No dot: Split yields a single element and the input is returned as is.
        If UBound(arr) = 0 Then GoTo tamam
        ' Two segments: i is still 0 here, so this returns the part before the dot.
        If UBound(arr) = 1 Then Return arr(i)
        ' Three or more segments: all but the last are joined with a trailing dot, which Mid then
        ' removes.
        For i = 0 To UBound(arr) - 1
            ' For "9.2.2", the loop runs for indexes 0 and 1 and builds "9.2." before the trailing
            ' dot is cut off.
            s = s & arr(i) & "."
        Next
        ' Mid is 1-based here. Start 1 and length Len(s) - 1 keep everything but the final dot, so
        ' "9.2." becomes "9.2".
        Return Mid(s, 1, Len(s) - 1)
' Reached only through the GoTo above, for a code with no dot at all.
tamam:  Return str
    End Function

    ''' <summary>
    ''' Linear scan over all 24 rows of ImgIndeks with an exact string comparison. "4.1" does not
    ''' match "4.10", and when a code is listed twice the earlier row wins. Returns column 1
    ''' converted to Integer, or 100 when nothing matches. ResimIndeksGetir treats 100 as "not
    ''' found", so no real image number may be 100. Depends on ResimleriYukle having filled the
    ''' table.
    ''' </summary>
    Public Function DiziIcindeResimAra(ByVal str As String) As Integer
        Dim i As Integer = 0
        Do
            ' The comparison is done as written, with no trimming. A code with a leading or
            ' trailing space does not match any row and goes on to stripping in ResimIndeksGetir.
            If str = ImgIndeks(i, 0) Then
                Return ImgIndeks(i, 1)
            End If
            i = i + 1
        Loop Until i > UBound(ImgIndeks, 1)
        Return 100
    End Function

    ''' <summary>
    ''' Pixel size of a layer strip for an image number. Wall sheets use it as the strip width;
    ''' ceiling and floor sheets use it as the strip height. Numbers outside 0 to 15 match no Case
    ''' and yield 0. Every image number in ImgIndeks, and the fallback 15, is covered.
    ''' </summary>
    Public Function GenislikGetirDikey(ByVal ID As Integer) As Integer
        ' Example: image 13, which "4.3" maps to, gives 20 pixels, and image 3, shared by most
        ' "4.x" codes, gives 15. An ID that matches no Case returns 0. Callers add size minus one,
        ' so a 0 makes the next strip start one pixel before the previous one.
        Select Case ID
            Case 0
                Return 40

            Case 1
                Return 25

            Case 2
                Return 35

            Case 3
                Return 15

            ' Images 4 through 7 share one size, 50 pixels, so codes "5", "6", "7", "7.1", "7.3"
            ' and "5.5" all produce strips of equal size.
            Case 4
                Return 50

            Case 5
                Return 50

            Case 6
                Return 50

            Case 7
                Return 50

            Case 8
                Return 20

            Case 9
                Return 12

            Case 10
                Return 10

            Case 11
                Return 30

            Case 12
                Return 35

            Case 13
                Return 20

            Case 14
                Return 20

            ' Only the ResimIndeksGetir fallback produces 15. No row of ImgIndeks maps to it.
            Case 15
                Return 25

        End Select
    End Function

    ''' <summary>
    ''' Prints one sheet per DataTable that has rows, in this order: three wall datasets, three
    ''' ceiling datasets, then three floor datasets. For each table it builds a fresh user control
    ''' and fills up to nine layer slots from the rows. It then hides the unused slots, puts the
    ''' control alone on the form, captures the form and prints it. Tables with no rows produce no
    ''' control and no print. Everything runs on the UI thread, and the form closes itself at the
    ''' end.
    ''' </summary>
    Public Sub DosyalariDuzenle()
        ' Table index for the first two wall groups. The later groups each use their own counter
        ' from the Dim below.
        Dim i As Integer
        ' Every sheet's control sits at Top 65 and Left 8. Only one sheet is on the form at a
        ' time, so they never collide.
        Dim y As Integer = 65
        ' x is the running offset of the next layer strip. For wall sheets it is a left position
        ' starting at 16; for ceiling and floor sheets it is a top position starting at 230.
        Dim x As Integer = 16
        ' Row index of the wall groups. It also picks the slot, so row 0 goes to Img1 and row 8 to
        ' Img9, and a tenth row (j = 9) matches no branch.
        Dim j As Integer = 0
        ' Wall strips are loaded from DikeyII. The file name is the image number plus ".JPG", so
        ' image 4 loads DikeyII/4.JPG under the prefix AppPath returns.
        Dim DikeyPath As String = AppPath() & "images/KESITLER/DikeyII/"
        ' Used by all six UsCntTavan groups, for ceilings and floors alike. The same image numbers
        ' are looked up here as in DikeyII.
        Dim YatayPath As String = AppPath() & "images/KESITLER/YatayII/"

        ' Lets pending messages run before the first sheet is built.
        System.Windows.Forms.Application.DoEvents()
        ' Each loop has its own counter, except that o is used by two loops one after the other.
        Dim k, l, m, n, o, p, q, r, s, t, u, v, w, aa, ab, ac, ad, ae, af, ag, ah As Integer
        For i = 0 To dsDuvarDisHavayaAcikCiz.Tables.Count - 1
            ' The control is created only for a table with rows. Otherwise the row loop below runs
            ' zero times, so an empty table never touches the slot at UBound.
            If dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count > 0 Then
                ' Fills the empty slot at UBound with a new control. The previous sheet's control,
                ' already printed and disposed, sits one index lower.
                DuvarUsrCnt(UBound(DuvarUsrCnt)) = New UsCntDuvar
                ' The three header labels get a fixed group text, a fixed sub-type text and the
                ' table name. These literals are printed as they stand.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTip.Text = "DUVAR"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTur.Text = "Dış Havaya Açık"
                ' The table name is printed as the element's name.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblAd.Text = dsDuvarDisHavayaAcikCiz.Tables(i).TableName
                ' Left 8 and Top y (65) place the control inside the form's client area, which is
                ' the region GetFormImage copies.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Left = 8
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Top = y
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Visible = True
            End If

            ' Runs once per row. With no rows it runs zero times, which matches the control not
            ' having been built for this table.
            For j = 0 To dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count - 1
                ' The layer code is the first space-separated word of column 2, and its image
                ' number gives the strip width. Rows past the ninth still get a width but match no
                ' slot and are not drawn.
                Dim z As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                ' Each branch fills one slot in the same order: picture, label, position, size,
                ' then the next offset. Branches differ only in which ImgN and lblN they touch.
                If j = 0 Then
                    ' The file name is the image number plus ".JPG" in the DikeyII folder, so
                    ' image 3 loads DikeyPath followed by "3.JPG". If the file is missing, Image.FromFile
                    ' throws and the run stops here.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    ' The label shows the full column-2 text, not only the code.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    ' Img1 is placed at the literal 16 here. That equals x at this point, because
                    ' x is reset to 16 after every table.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Left = 16
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Width = z
                    ' Each strip advances the offset by its size minus one, so neighbouring strips
                    ' overlap by one pixel. Example: widths 40 then 25 put Img1 at 16 and Img2 at
                    ' 55, and the next strip would start at 79.
                    x = x + z - 1
                ElseIf j = 1 Then
                    ' ResimIndeksGetir runs again for the file name. It returns the same number
                    ' that set the strip's size in z, because the input text is the same.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Width = z
                    x = x + z - 1
                ElseIf j = 2 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Width = z
                    x = x + z - 1
                ElseIf j = 3 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Width = z
                    x = x + z - 1
                ElseIf j = 4 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Width = z
                    x = x + z - 1
                ElseIf j = 5 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Width = z
                    x = x + z - 1
                ElseIf j = 6 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Width = z
                    x = x + z - 1
                ElseIf j = 7 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Width = z
                    x = x + z - 1
                ElseIf j = 8 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Width = z
                    ' After Img9, x is not read again before the reset below. Rows past the ninth
                    ' reach none of these branches and leave x unchanged.
                    x = x + z - 1
                End If
            Next
            ' Resets the offset so the next table starts at the left edge again. Without it,
            ' strips would continue from where this element ended.
            x = 16
            ' Same test as at the top of the loop, so the control at UBound exists whenever this
            ' block runs.
            If dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count > 0 Then
                ' Hides slots from index 8 down to the row count, which is every slot after the
                ' last filled one, along with their labels. Example: 3 rows hide Img4 to Img9.
                ' With 9 or more rows the loop runs zero times because 8 is already below the end
                ' value.
                For k = 8 To dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count Step -1
                    ' k = 0 cannot occur here, because this block runs only when the table has at
                    ' least one row.
                    If k = 0 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Visible = False
                    ElseIf k = 1 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Visible = False
                    ElseIf k = 2 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Visible = False
                    ElseIf k = 3 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Visible = False
                    ElseIf k = 4 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Visible = False
                    ElseIf k = 5 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Visible = False
                    ElseIf k = 6 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Visible = False
                    ElseIf k = 7 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Visible = False
                    ElseIf k = 8 Then
                        ' k = 8 is the first value tried, so Img9 and lbl9 are hidden whenever the
                        ' table has eight rows or fewer.
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Visible = False
                    End If
                Next

                ' Adds the finished control, then grows the array so the next New lands in a fresh
                ' slot. UBound must still point at this control when Add runs. The array keeps a
                ' reference to every control built and never shrinks.
                Me.Controls.Add(DuvarUsrCnt(UBound(DuvarUsrCnt)))
                ReDim Preserve DuvarUsrCnt(UBound(DuvarUsrCnt) + 1)
                ' The capture copies on-screen pixels, so pending paint messages must be handled
                ' before PrintFormYapisi runs.
                System.Windows.Forms.Application.DoEvents()
                ' Blocks the UI thread for one second. No painting or input is processed during
                ' the pause, so everything the capture shows must already have been painted by the
                ' DoEvents call just before it.
                System.Threading.Thread.Sleep(1000)
                ' Captures the form with this one control on it and prints it as a page. The call
                ' returns after printing finishes or after the missing-printer message is
                ' dismissed.
                PrintFormYapisi()
                ' Empties the form so the next sheet is captured alone. After the first sheet this
                ' also removes Button1 from the form.
                Me.Controls.Clear()
            End If
        Next

        ' x is already 16 after the previous loop; it is set again for this group.
        x = 16
        ' Handles pending messages between the first and second wall groups.
        System.Windows.Forms.Application.DoEvents()
        ' Same steps as the dsDuvarDisHavayaAcikCiz loop, for dsDuvarIstIcOrtamCiz.
        For i = 0 To dsDuvarIstIcOrtamCiz.Tables.Count - 1
            If dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count > 0 Then
                DuvarUsrCnt(UBound(DuvarUsrCnt)) = New UsCntDuvar
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTip.Text = "DUVAR"
                ' Only lblTur differs from the first wall group. lblTip carries the same literal.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTur.Text = "Ist. İç Ortam"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblAd.Text = dsDuvarIstIcOrtamCiz.Tables(i).TableName
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Left = 8
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Visible = True
                ' Top is set after Visible here, unlike the first group. Both happen before the
                ' control is added to the form, so the order makes no difference to what is
                ' captured.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Top = y
            End If

            For j = 0 To dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count - 1
                ' z is recomputed for each row from the same first word that names the image file
                ' below.
                Dim z As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If j = 0 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    ' Img1 takes its left from x, which is 16 on every table because x is reset
                    ' after each one.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Width = z
                    x = x + z - 1
                ElseIf j = 1 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Width = z
                    x = x + z - 1
                ElseIf j = 2 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Width = z
                    x = x + z - 1
                ElseIf j = 3 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Width = z
                    x = x + z - 1
                ElseIf j = 4 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Width = z
                    x = x + z - 1
                ElseIf j = 5 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Width = z
                    x = x + z - 1
                ElseIf j = 6 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Width = z
                    x = x + z - 1
                ElseIf j = 7 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Width = z
                    x = x + z - 1
                ElseIf j = 8 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Width = z
                    x = x + z - 1
                End If
            Next
            ' Reset before the hide loop, which does not read x. The next table therefore starts
            ' its strips at 16.
            x = 16
            If dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count > 0 Then
                ' l steps down from 8 to the row count. With 2 rows it runs for 8 down to 2,
                ' hiding Img3 to Img9 and lbl3 to lbl9.
                For l = 8 To dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count Step -1
                    If l = 0 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Visible = False
                    ElseIf l = 1 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Visible = False
                    ElseIf l = 2 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Visible = False
                    ElseIf l = 3 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Visible = False
                    ElseIf l = 4 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Visible = False
                    ElseIf l = 5 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Visible = False
                    ElseIf l = 6 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Visible = False
                    ElseIf l = 7 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Visible = False
                    ElseIf l = 8 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Visible = False
                    End If
                Next
                ' This group also handles pending messages before the control is added, in
                ' addition to afterwards as the other groups do.
                System.Windows.Forms.Application.DoEvents()
                Me.Controls.Add(DuvarUsrCnt(UBound(DuvarUsrCnt)))
                ReDim Preserve DuvarUsrCnt(UBound(DuvarUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next

        ' Same steps for dsDuvarTopragaTemasEdenCiz. Here x is reset both before and after each
        ' table.
        For m = 0 To dsDuvarTopragaTemasEdenCiz.Tables.Count - 1
            ' Builds a control only for a table with rows; an empty table in this dataset is
            ' skipped without printing.
            If dsDuvarTopragaTemasEdenCiz.Tables(m).Rows.Count > 0 Then
                DuvarUsrCnt(UBound(DuvarUsrCnt)) = New UsCntDuvar
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTip.Text = "DUVAR"
                ' Sub-type literal for the third wall group. It is shared word for word with the
                ' first floor group.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTur.Text = "Toprağa Temas Eden"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblAd.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).TableName
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Left = 8
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Visible = True
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Top = y
            End If
            ' The value is already 16 here either way, from the start value or the reset after the
            ' previous table.
            x = 16
            ' Rows in order. The shared j again doubles as the slot index.
            For j = 0 To dsDuvarTopragaTemasEdenCiz.Tables(m).Rows.Count - 1
                Dim z As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)))
                If j = 0 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Width = z
                    x = x + z - 1
                ElseIf j = 1 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Width = z
                    x = x + z - 1
                ElseIf j = 2 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Width = z
                    x = x + z - 1
                ElseIf j = 3 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Width = z
                    x = x + z - 1
                ElseIf j = 4 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Width = z
                    x = x + z - 1
                ElseIf j = 5 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Width = z
                    x = x + z - 1
                ElseIf j = 6 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Width = z
                    x = x + z - 1
                ElseIf j = 7 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Width = z
                    x = x + z - 1
                ElseIf j = 8 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Text = dsDuvarTopragaTemasEdenCiz.Tables(m).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Left = x
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Width = z
                    x = x + z - 1
                End If
            Next
            x = 16
            If dsDuvarTopragaTemasEdenCiz.Tables(m).Rows.Count > 0 Then
                ' n hides the unused slots. With nine or more rows, the loop runs zero times and
                ' every slot stays visible.
                For n = 8 To dsDuvarTopragaTemasEdenCiz.Tables(m).Rows.Count Step -1
                    If n = 0 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Visible = False
                    ElseIf n = 1 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Visible = False
                    ElseIf n = 2 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Visible = False
                    ElseIf n = 3 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Visible = False
                    ElseIf n = 4 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Visible = False
                    ElseIf n = 5 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Visible = False
                    ElseIf n = 6 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Visible = False
                    ElseIf n = 7 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Visible = False
                    ElseIf n = 8 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Visible = False
                    End If
                Next
                Me.Controls.Add(DuvarUsrCnt(UBound(DuvarUsrCnt)))
                ReDim Preserve DuvarUsrCnt(UBound(DuvarUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                ' One page per table. A dataset with three non-empty tables prints three sheets
                ' from this loop.
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next

        ' From here on, x is a top offset: ceiling and floor strips are stacked downward from 230
        ' instead of placed side by side.
        x = 230
        ' Handles pending messages before the ceiling groups start.
        System.Windows.Forms.Application.DoEvents()
        ' Ceiling sheets use UsCntTavan and the YatayII images in YatayPath.
        For o = 0 To dsTavanUzeriAcikCiz.Tables.Count - 1
            ' The first ceiling group starts here. It builds UsCntTavan controls, which have lblT1
            ' to lblT9 in place of lbl1 to lbl9.
            If dsTavanUzeriAcikCiz.Tables(o).Rows.Count > 0 Then
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TAVAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Teras Çatı"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTavanUzeriAcikCiz.Tables(o).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                ' Every sheet shares the same position, Left 8 and Top 65, whatever its type,
                ' because only one is on the form at a time.
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = y
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
            End If
            ' Slot number, kept separate from the row index p because rows are taken from last to
            ' first. It is declared inside the table loop, so it starts at 0 for every table.
            Dim say As Integer = 0
            ' Rows are walked from last to first while say counts slots from 0. The last row's
            ' image therefore goes into Img1 at the top.
            For p = dsTavanUzeriAcikCiz.Tables(o).Rows.Count - 1 To 0 Step -1
                ' Here z is a height. Img1 to Img9 of UsCntTavan are stacked by Top, and their
                ' Left is not changed by this code.
                Dim z As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)))
                If say = 0 Then
                    ' Same stacking, but vertical. Heights 40 then 25 put Img1 at top 230 and Img2
                    ' at 269, and the next strip would start at 293.
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = z
                    x = x + z - 1
                ElseIf say = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = z
                    x = x + z - 1
                ElseIf say = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = z
                    x = x + z - 1
                ElseIf say = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = z
                    x = x + z - 1
                ElseIf say = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = z
                    x = x + z - 1
                ElseIf say = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = z
                    x = x + z - 1
                ElseIf say = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = z
                    x = x + z - 1
                ElseIf say = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = z
                    x = x + z - 1
                ElseIf say = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTavanUzeriAcikCiz.Tables(o).Rows(p).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = z
                    x = x + z - 1
                End If
                ' Counts filled slots. With 12 rows, rows 11 down to 3 fill Img1 to Img9; after
                ' the ninth slot the walk stops, and rows 0 to 2 are not drawn.
                say = say + 1
                ' Only Img1 to Img9 exist, so the walk stops after nine slots.
                If say > 8 Then Exit For
            Next
            ' Back to the top offset, so the next table's first strip starts at 230.
            x = 230
            If dsTavanUzeriAcikCiz.Tables(o).Rows.Count > 0 Then
                ' Same hiding rule as for walls, keyed on the row count: 4 rows hide Img5 to Img9.
                For q = 8 To dsTavanUzeriAcikCiz.Tables(o).Rows.Count Step -1
                    If q = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf q = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf q = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf q = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf q = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf q = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf q = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf q = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf q = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                ' Added like the wall controls. UBound still points at this control until the
                ' ReDim on the next line.
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ' Grows TavanUsrCnt, which the floor groups share, so they continue from the next
                ' free slot.
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next

        x = 230
        System.Windows.Forms.Application.DoEvents()
        ' Tables of dsTavanCatiliKullanilanCiz print from last to first. Unlike the other two
        ' ceiling datasets, its rows are walked first to last.
        For o = dsTavanCatiliKullanilanCiz.Tables.Count - 1 To 0 Step -1
            ' This table index counts down, but the test and build steps are the same as in the
            ' other groups.
            If dsTavanCatiliKullanilanCiz.Tables(o).Rows.Count > 0 Then
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TAVAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Çatı Arası Kullanılan "
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTavanCatiliKullanilanCiz.Tables(o).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = y
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
            End If
            Dim say As Integer = 0
            ' Rows in order. r and say both start at 0 and rise together, so they stay equal
            ' inside the loop.
            For r = 0 To dsTavanCatiliKullanilanCiz.Tables(o).Rows.Count - 1
                Dim z As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)))
                If say = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    ' The label reads Rows(say) while the picture reads Rows(r). The two indexes
                    ' are equal here, so both come from the same row.
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = z
                    x = x + z - 1
                ElseIf say = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = z
                    x = x + z - 1
                ElseIf say = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = z
                    x = x + z - 1
                ElseIf say = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = z
                    x = x + z - 1
                ElseIf say = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = z
                    x = x + z - 1
                ElseIf say = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = z
                    x = x + z - 1
                ElseIf say = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = z
                    x = x + z - 1
                ElseIf say = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = z
                    x = x + z - 1
                ElseIf say = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(o).Rows(r).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTavanCatiliKullanilanCiz.Tables(o).Rows(say).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = z
                    x = x + z - 1
                End If
                say = say + 1
                ' With 12 rows, the walk stops after row 8, so rows 9 to 11 are not drawn. The
                ' hide loop below then runs zero times.
                If say > 8 Then Exit For
            Next
            ' Reset after every table, as in the first ceiling group.
            x = 230
            If dsTavanCatiliKullanilanCiz.Tables(o).Rows.Count > 0 Then
                For s = 8 To dsTavanCatiliKullanilanCiz.Tables(o).Rows.Count Step -1
                    If s = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf s = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf s = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf s = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf s = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf s = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf s = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf s = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf s = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                ' Prints this table's sheet. Because the table loop counts down, the
                ' highest-indexed table is printed first.
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next

        x = 230
        System.Windows.Forms.Application.DoEvents()
        ' Same steps for dsTavanCatiliKullanilmayanCiz, with tables taken first to last.
        For t = 0 To dsTavanCatiliKullanilmayanCiz.Tables.Count - 1
            ' Third ceiling group, with tables taken in index order.
            If dsTavanCatiliKullanilmayanCiz.Tables(t).Rows.Count > 0 Then
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TAVAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Çatı Arası Kullanılmayan "
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = y
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
            End If
            ' Reset for each table, so each sheet's first row lands in Img1.
            Dim say As Integer = 0
            ' Rows are walked from last to first, as for dsTavanUzeriAcikCiz, and say again caps
            ' the walk at nine slots.
            For u = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows.Count - 1 To 0 Step -1
                ' Strip height for the row at index u, which counts down from the last row.
                Dim z As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)))
                If say = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = z
                    x = x + z - 1
                ElseIf say = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = z
                    x = x + z - 1
                ElseIf say = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = z
                    x = x + z - 1
                ElseIf say = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = z
                    x = x + z - 1
                ElseIf say = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = z
                    x = x + z - 1
                ElseIf say = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = z
                    x = x + z - 1
                ElseIf say = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = z
                    x = x + z - 1
                ElseIf say = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = z
                    x = x + z - 1
                ElseIf say = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTavanCatiliKullanilmayanCiz.Tables(t).Rows(u).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = z
                    x = x + z - 1
                End If
                say = say + 1
                ' With 10 rows, rows 9 down to 1 fill Img1 to Img9 and row 0 is left out.
                If say > 8 Then Exit For
            Next
            ' Reset before the hide loop, ready for the next table.
            x = 230
            If dsTavanCatiliKullanilmayanCiz.Tables(t).Rows.Count > 0 Then
                For v = 8 To dsTavanCatiliKullanilmayanCiz.Tables(t).Rows.Count Step -1
                    If v = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf v = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf v = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf v = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf v = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf v = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf v = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf v = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf v = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next


        ' Floor sheets reuse UsCntTavan and TavanUsrCnt, with the same vertical stacking from 230.
        ' Rows are taken first to last.
        x = 230
        ' Handles pending messages before the first floor group.
        System.Windows.Forms.Application.DoEvents()
        For w = 0 To dsTabanTopragaTemasEdenCiz.Tables.Count - 1
            If dsTabanTopragaTemasEdenCiz.Tables(w).Rows.Count > 0 Then
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                ' The floor literal is shown on a ceiling-type control. Only the texts, the
                ' dataset and the row order differ from the ceiling groups.
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TABAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Toprağa Temas Eden"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTabanTopragaTemasEdenCiz.Tables(w).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = y
            End If
            ' The row index selects the slot directly, so rows past the ninth match no branch.
            For ah = 0 To dsTabanTopragaTemasEdenCiz.Tables(w).Rows.Count - 1
                ' a holds the strip height and plays the role z has in the other groups. It is
                ' declared inside the loop, so each row gets a fresh value.
                Dim a As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)))
                ' ah is both row index and slot number. Row 0 is therefore the top strip at 230,
                ' and a tenth row matches no branch.
                If ah = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = a
                    x = x + a - 1
                ElseIf ah = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = a
                    x = x + a - 1
                ElseIf ah = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = a
                    x = x + a - 1
                ElseIf ah = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = a
                    x = x + a - 1
                ElseIf ah = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = a
                    x = x + a - 1
                ElseIf ah = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = a
                    x = x + a - 1
                ElseIf ah = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = a
                    x = x + a - 1
                ElseIf ah = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = a
                    x = x + a - 1
                ElseIf ah = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTabanTopragaTemasEdenCiz.Tables(w).Rows(ah).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = a
                    x = x + a - 1
                End If
            Next
            ' Reset after each table, so every floor sheet stacks from 230.
            x = 230
            If dsTabanTopragaTemasEdenCiz.Tables(w).Rows.Count > 0 Then
                ' aa hides the slots above the row count, using the same rule as the ceiling
                ' groups.
                For aa = 8 To dsTabanTopragaTemasEdenCiz.Tables(w).Rows.Count Step -1
                    If aa = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf aa = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf aa = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf aa = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf aa = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf aa = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf aa = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf aa = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf aa = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                ' One page per floor table with rows; empty tables print nothing.
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next

        x = 230
        System.Windows.Forms.Application.DoEvents()
        ' Same steps for dsTabanIstIcOrtCiz, with rows first to last.
        For ab = 0 To dsTabanIstIcOrtCiz.Tables.Count - 1
            ' Second floor group, built like the first.
            If dsTabanIstIcOrtCiz.Tables(ab).Rows.Count > 0 Then
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TABAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Ist. İç. Ortam"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTabanIstIcOrtCiz.Tables(ab).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = y
            End If
            For ac = 0 To dsTabanIstIcOrtCiz.Tables(ab).Rows.Count - 1
                ' b is the strip height for this row.
                Dim b As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)))
                ' ac selects the slot directly, so rows 0 to 8 fill Img1 to Img9 in order.
                If ac = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = b
                    x = x + b - 1
                ElseIf ac = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = b
                    x = x + b - 1
                ElseIf ac = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = b
                    x = x + b - 1
                ElseIf ac = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = b
                    x = x + b - 1
                ElseIf ac = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = b
                    x = x + b - 1
                ElseIf ac = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = b
                    x = x + b - 1
                ElseIf ac = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = b
                    x = x + b - 1
                ElseIf ac = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = b
                    x = x + b - 1
                ElseIf ac = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTabanIstIcOrtCiz.Tables(ab).Rows(ac).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = b
                    x = x + b - 1
                End If
            Next
            ' Back to 230 for the next table's first strip.
            x = 230
            If dsTabanIstIcOrtCiz.Tables(ab).Rows.Count > 0 Then
                For ad = 8 To dsTabanIstIcOrtCiz.Tables(ab).Rows.Count Step -1
                    If ad = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf ad = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf ad = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf ad = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf ad = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf ad = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf ad = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf ad = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf ad = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                ' Added and then printed through the same sequence as every other sheet.
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                PrintFormYapisi()
                Me.Controls.Clear()
            End If
        Next

        x = 230
        System.Windows.Forms.Application.DoEvents()

        ' Same steps for dsTabanAcikGecitUzeriCiz, with rows first to last.
        For ae = 0 To dsTabanAcikGecitUzeriCiz.Tables.Count - 1
            ' Third floor group, the last of the nine.
            If dsTabanAcikGecitUzeriCiz.Tables(ae).Rows.Count > 0 Then
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TABAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Açık Geçit Üzeri"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = y
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
            End If
            ' Rows in order. Rows past the ninth get a height computed but no slot to show it.
            For af = 0 To dsTabanAcikGecitUzeriCiz.Tables(ae).Rows.Count - 1
                ' b again holds the height. It is declared inside the loop, so each row gets a
                ' fresh value.
                Dim b As Integer = GenislikGetirDikey(ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)))
                If af = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = b
                    x = x + b - 1
                ElseIf af = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = b
                    x = x + b - 1
                ElseIf af = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = b
                    x = x + b - 1
                ElseIf af = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = b
                    x = x + b - 1
                ElseIf af = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = b
                    x = x + b - 1
                ElseIf af = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = b
                    x = x + b - 1
                ElseIf af = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = b
                    x = x + b - 1
                ElseIf af = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = b
                    x = x + b - 1
                ElseIf af = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTabanAcikGecitUzeriCiz.Tables(ae).Rows(af).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = x
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = b
                    x = x + b - 1
                End If
            Next
            ' Reset once more, although the method ends after this group and x is not read again.
            x = 230
            If dsTabanAcikGecitUzeriCiz.Tables(ae).Rows.Count > 0 Then
                For ag = 8 To dsTabanAcikGecitUzeriCiz.Tables(ae).Rows.Count Step -1
                    If ag = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf ag = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf ag = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf ag = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf ag = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf ag = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf ag = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf ag = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf ag = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)
                PrintFormYapisi()
                ' After this last Clear, no sheet control remains on the form.
                Me.Controls.Clear()
            End If
        Next

        ' After the last sheet the form waits 1.5 seconds and closes. It closes even when no table
        ' had any rows.
        System.Windows.Forms.Application.DoEvents()
        System.Threading.Thread.Sleep(1500)
        ' Called while still inside the Button1 click handler, which regains control here and then
        ' returns.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Holds the most recent capture. Each sheet replaces it, and PrintPage reads it.
    ''' </summary>
    Dim formImage As Bitmap

    ''' <summary>
    ''' Fills the code-to-image table. Column 0 is the layer code as text and column 1 the image
    ''' number as text. The number is converted to Integer on lookup, so it must be numeric. Each
    ''' image number is used three ways: as the file name n.JPG in the DikeyII folder, as the same
    ''' name in the YatayII folder, and as the ID passed to GenislikGetirDikey. A new number
    ''' therefore needs both files and a Case there. Several codes share an image; for example "2.1"
    ''' and "3" both map to 1. Adding a row needs a larger first bound on ImgIndeks.
    ''' </summary>
    Public Sub ResimleriYukle()
        ' Row 0: code "1" maps to image 0, which GenislikGetirDikey sizes at 40 pixels.
        ImgIndeks(0, 0) = "1" : ImgIndeks(0, 1) = "0"
        ImgIndeks(1, 0) = "2.1" : ImgIndeks(1, 1) = "1"
        ImgIndeks(2, 0) = "2.2" : ImgIndeks(2, 1) = "2"
        ImgIndeks(3, 0) = "3" : ImgIndeks(3, 1) = "1"
        ' Codes "4.1" to "4.9" each map to 3, 12 or 13. A deeper code such as "4.5.2" reaches
        ' "4.5" after one strip and gets 12.
        ImgIndeks(4, 0) = "4.1" : ImgIndeks(4, 1) = "3"
        ImgIndeks(5, 0) = "4.2" : ImgIndeks(5, 1) = "3"
        ' "4.3" uses image 13, which is sized at 20 pixels. It is one of only two "4.x" codes with
        ' a different picture.
        ImgIndeks(6, 0) = "4.3" : ImgIndeks(6, 1) = "13"
        ImgIndeks(7, 0) = "4.4" : ImgIndeks(7, 1) = "3"
        ImgIndeks(8, 0) = "4.5" : ImgIndeks(8, 1) = "12"
        ImgIndeks(9, 0) = "4.6" : ImgIndeks(9, 1) = "12"
        ImgIndeks(10, 0) = "4.7" : ImgIndeks(10, 1) = "3"
        ImgIndeks(11, 0) = "4.8" : ImgIndeks(11, 1) = "3"
        ImgIndeks(12, 0) = "4.9" : ImgIndeks(12, 1) = "3"
        ImgIndeks(13, 0) = "5" : ImgIndeks(13, 1) = "4"
        ImgIndeks(14, 0) = "6" : ImgIndeks(14, 1) = "5"
        ImgIndeks(15, 0) = "7" : ImgIndeks(15, 1) = "7"
        ' "7.1" and "7.3" have rows but "7.2" does not. A "7.2" code strips to "7" and gets image
        ' 7.
        ImgIndeks(16, 0) = "7.1" : ImgIndeks(16, 1) = "6"
        ImgIndeks(17, 0) = "7.3" : ImgIndeks(17, 1) = "5"
        ImgIndeks(18, 0) = "8" : ImgIndeks(18, 1) = "8"
        ImgIndeks(19, 0) = "9.1" : ImgIndeks(19, 1) = "9"
        ImgIndeks(20, 0) = "9.2" : ImgIndeks(20, 1) = "10"
        ' "10" is matched as the whole string. "10.1" strips to "10" and gets 11, while "1.0"
        ' strips to "1" and gets 0.
        ImgIndeks(21, 0) = "10" : ImgIndeks(21, 1) = "11"
        ' This row is out of numeric order. Order only matters for duplicate codes, and "5.5"
        ' appears once.
        ImgIndeks(22, 0) = "5.5" : ImgIndeks(22, 1) = "5"
        ImgIndeks(23, 0) = "9.2.2" : ImgIndeks(23, 1) = "14"

    End Sub

    ''' <summary>
    ''' The capture must come before Print, because the PrintPage handler draws whatever formImage
    ''' holds at that moment. Each call prints one sheet as a separate document. With no printer
    ''' installed the sheet is not printed, the user is told so and the next sheet follows.
    ''' </summary>
    Public Sub PrintFormYapisi()
        ' Replaces formImage and disposes the previous sheet's bitmap. The previous Print call has
        ' already returned, so PrintPage no longer needs that bitmap.
        GetFormImage()
        ' Uses PrintDocument1's printer settings, which are not changed here, so every sheet goes
        ' to the same printer.
        Try
            ' Print raises PrintPage during this call, so formImage is drawn before Print returns.
            ' Exceptions other than InvalidPrinterException are not caught here; they leave
            ' DosyalariDuzenle, and the later sheets are not printed.
            PrintDocument1.Print()
        Catch hata As InvalidPrinterException
            ' The message box is owned by this form. DosyalariDuzenle waits until it is dismissed
            ' before building the next sheet.
            MessageBox.Show(Me, "Yazıcı bulunamadı. Sayfa yazdırılamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Copies what is on screen for this form into formImage. The sheet must already be painted and
    ''' nothing may cover the form. The form is TopMost, so windows that are not topmost cannot lie
    ''' over it during the copy.
    ''' </summary>
    Private Sub GetFormImage()
        ' Graphics for this form. Its device context is the source of the BitBlt copy.
        Dim g As Graphics = Me.CreateGraphics()
        ' Me.Size includes any border and title bar, so the bitmap is at least as large as the
        ' client area.
        Dim s As Size = Me.Size
        ' The bitmap matches the full form size and takes its resolution from the form's Graphics,
        ' so pixels copy one to one.
        If formImage IsNot Nothing Then formImage.Dispose()
        formImage = New Bitmap(s.Width, s.Height, g)
        ' memG draws into formImage. Its device context becomes the BitBlt destination.
        Dim memG As Graphics = Graphics.FromImage(formImage)
        ' Source device context for the copy.
        Dim dc1 As IntPtr = g.GetHdc()
        ' The bitmap's device context; BitBlt writes into formImage through it.
        Dim dc2 As IntPtr = memG.GetHdc()
        ' widthDiff and heightDiff are the parts of the form outside the client area. Example: a
        ' 642 by 627 form with a 634 by 600 client area gives widthDiff 8, borderWidth 4,
        ' heightDiff 27 and titleBarHeight 23. The split assumes the left, right and bottom
        ' borders are equal. On this borderless form all four values are 0.
        Dim widthDiff As Integer = (Me.Width - Me.ClientRectangle.Width)
        Dim heightDiff As Integer = (Me.Height - Me.ClientRectangle.Height)
        ' Integer division: an odd widthDiff of 9 gives borderWidth 4.
        Dim borderWidth As Integer = widthDiff \ 2
        Dim titleBarHeight As Integer = heightDiff - borderWidth
        ' 13369376 is the GDI raster operation SRCCOPY, a plain copy of source pixels into the
        ' bitmap. The source origin is shifted by -borderWidth and -titleBarHeight. This form has
        ' FormBorderStyle None, so both shifts are 0 and the copy starts at the client origin and
        ' covers the 634 by 600 client area.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + widthDiff, Me.ClientRectangle.Height + heightDiff, dc1, 0 - borderWidth, 0 - titleBarHeight, 13369376)
        ' Each GetHdc is paired with ReleaseHdc. While a handle is held, its Graphics object is
        ' locked and cannot be drawn on.
        g.ReleaseHdc(dc1)
        memG.ReleaseHdc(dc2)
        ' memG is released and disposed here, but formImage itself stays alive until the next
        ' capture replaces it, so PrintPage can draw it.
        memG.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the captured sheet at 100, 100 in the page's units. HasMorePages is left False, so
    ''' each Print call produces exactly one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Drawing at a point uses the image's physical size, which comes from its resolution. New
        ' Bitmap took that resolution from the form's Graphics, so on a 96 DPI screen a
        ' 642-pixel-wide capture prints about 6.7 inches wide. formImage must hold a capture
        ' before any print, and PrintFormYapisi ensures this.
        e.Graphics.DrawImage(formImage, 100, 100)

    End Sub

    ''' <summary>
    ''' Runs once for each control removed, including each one Controls.Clear removes. Sheet
    ''' controls have their pictures freed and are disposed. Other controls, such as Button1, are
    ''' left as they are.
    ''' </summary>
    Private Sub CizelgeTumunuYazdir_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlRemoved
        If TypeOf e.Control Is UsCntDuvar OrElse TypeOf e.Control Is UsCntTavan Then
            ' Images must be freed explicitly, because Image.FromFile keeps the source file open
            ' until the image is disposed. The pictures are freed before the control is disposed.
            ResimleriBirak(e.Control)
            ' The DuvarUsrCnt or TavanUsrCnt entry still refers to this control after disposal.
            ' Nothing reads it again, because the next sheet is built in the next array slot.
            e.Control.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first and disposes every PictureBox image it finds, at any
    ''' nesting depth. The PictureBox still refers to the disposed image, but the caller disposes
    ''' the whole control right after.
    ''' </summary>
    Private Sub ResimleriBirak(ByVal c As System.Windows.Forms.Control)
        For Each alt As System.Windows.Forms.Control In c.Controls
            ' AndAlso stops before the cast for children that are not PictureBoxes. Slots left
            ' without an image are skipped.
            If TypeOf alt Is System.Windows.Forms.PictureBox AndAlso DirectCast(alt, System.Windows.Forms.PictureBox).Image IsNot Nothing Then
                DirectCast(alt, System.Windows.Forms.PictureBox).Image.Dispose()
            End If
            ' Recurses for every child, PictureBox or not, so pictures inside nested containers
            ' are also freed.
            ResimleriBirak(alt)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides the button before the first capture so it does not appear on the first sheet. A
        ' hidden button also cannot be clicked again while DoEvents in DosyalariDuzenle processes
        ' input.
        Button1.Visible = False
        ' Runs the whole print sequence synchronously; the handler returns only after Me.Close has
        ' been called.
        DosyalariDuzenle()
    End Sub

End Class
