' On Load, ResimleriYukle fills the ImgIndeks key table and DosyalariDuzenle walks nine public
' DataSets, turning every table that has rows into one user-control panel placed below the
' previous one. For each row, the column 2 text up to its first space is resolved to an image
' number by ResimIndeksGetir, which asks DiziIcindeResimAra and, on a miss, lets EtiketKes cut off
' the last dotted part and retries. GenislikGetirDikey turns that number into a pixel size, used
' as width in UsCntDuvar panels and as height in UsCntTavan panels. PrintFormYapisi copies the
' form's pixels into formImage with BitBlt and prints that bitmap.
Imports System.Drawing.Printing
Imports IK_TNM

''' <summary>
''' The panels are built once, during Load, from the public DataSets below, so those DataSets must
''' be filled or assigned before the form is first shown. Nothing in this class calls
''' DosyalariDuzenle again after Load.
''' </summary>
Public Class Cizelge
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' DosyalariDuzenle reads these nine DataSets in the order they are declared, one pass each.
    ''' Every DataTable with at least one row becomes one panel: its TableName is shown in lblAd,
    ''' and its column 2 values supply both the picture keys and the label texts. A DataSet that is
    ''' left empty adds no panels.
    ''' </summary>
    Public dsDuvarDisHavayaAcikCiz As New DataSet
    Public dsDuvarIstIcOrtamCiz As New DataSet
    Public dsDuvarTopragaTemasEdenCiz As New DataSet
    ''' <summary>
    ''' This DataSet and the five after it are all drawn with UsCntTavan panels and YatayPath
    ''' pictures. The three Tavan DataSets are read last row first, and the three Taban DataSets are
    ''' read first row first.
    ''' </summary>
    Public dsTavanUzeriAcikCiz As New DataSet
    Public dsTavanCatiliKullanilanCiz As New DataSet
    Public dsTavanCatiliKullanilmayanCiz As New DataSet
    Public dsTabanTopragaTemasEdenCiz As New DataSet
    Public dsTabanIstIcOrtCiz As New DataSet
    Public dsTabanAcikGecitUzeriCiz As New DataSet

    ''' <summary>
    ''' Lookup table of 24 rows, indices 0 to 23. Column 0 holds a dotted key that is compared with
    ''' the start of a row's text. Column 1 holds the image number as a string, and that number is
    ''' both the JPG file name and the argument to GenislikGetirDikey. The table stays empty until
    ''' ResimleriYukle runs.
    ''' </summary>
    Public ImgIndeks(23, 1) As String

    ''' <summary>
    ''' Snapshot that GetFormImage writes and the PrintPage handler reads. Each capture replaces the
    ''' previous bitmap.
    ''' </summary>
    Dim formImage As Bitmap
    ''' <summary>
    ''' Growing array whose last slot is always the panel being built. A pass fills
    ''' DuvarUsrCnt(UBound), adds it to Controls, and then ReDim Preserve appends a fresh Nothing
    ''' slot. After N panels the array holds N+1 entries, and the last one is empty.
    ''' </summary>
    Dim DuvarUsrCnt(0) As UsCntDuvar
    ''' <summary>
    ''' Uses the same last-slot scheme as DuvarUsrCnt and is shared by all six UsCntTavan passes, so
    ''' their panels sit in one array in build order.
    ''' </summary>
    Dim TavanUsrCnt(0) As UsCntTavan

    Dim PrintForm As PrintDialog

    ''' <summary>
    ''' Win32 GDI block copy between two device contexts. GetFormImage uses it to move the form's
    ''' screen pixels into the bitmap.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' InitializeComponent runs before EnableDoubleBuffering, so the style bits are applied to the
    ''' fully built form.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        EnableDoubleBuffering()
    End Sub

    ''' <summary>
    ''' Turns on all three paint style bits together. With UserPaint and AllPaintingInWmPaint,
    ''' painting happens in a single pass from WM_PAINT. DoubleBuffer renders that pass off-screen
    ''' before it is shown, which cuts flicker when many picture panels repaint.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(
            ControlStyles.AllPaintingInWmPaint Or
            ControlStyles.UserPaint Or
            ControlStyles.DoubleBuffer,
            True)

        ' Applies the changed style bits to the control that already exists.
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' ResimleriYukle has to come first. DosyalariDuzenle resolves every row key through ImgIndeks,
    ''' and before the table is filled none of the keys the rows carry would be found in it.
    ''' </summary>
    Private Sub Cizelge_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResimleriYukle()
        DosyalariDuzenle()
    End Sub

    ''' <summary>
    ''' Returns the image number for a dotted key and falls back to shorter prefixes. Example:
    ''' '4.1.2' is not in the table, so EtiketKes cuts it to '4.1', which maps to 3. Likewise
    ''' '9.2.7' cuts to '9.2' and gives 10. With no As clause the result is typed Object and holds
    ''' an Integer; callers convert it when they pass it on or join it into a file name.
    ''' </summary>
    Function ResimIndeksGetir(ByVal str As String)

        'örnek 4.1 1 10 -> yani kokü 4 olan birinci eklentili resmin sayisi 10 tane var anlamina geliyor...
        Dim i As Integer = 0
        ' Holds the latest lookup result. The value 100 means the key was not found.
        Dim ImgNo As Integer

        ' Each pass removes at most one dotted level, so a key with n parts reaches its first
        ' listed prefix within n-1 passes. A key that can no longer be shortened, such as one with
        ' no dot, comes back unchanged and repeats until the guard below ends the loop.
        Do
            'burada imgno(örnek 5) kodunu aliyor indeks dizisinde bunun arama sonucunu 
            ImgNo = DiziIcindeResimAra(str)
            ' donen sayi eger bulunamamis ise 100 oluyor oyleyse asagiyi yap
            If ImgNo = 100 Then
                ' etiket kes metodu strmsg -örnek 4.1-i parcalaryor koku 4 cıkartmaya calisiyor
                'dizide bulunup bulunamadigi onceki satirda zaten kontrol edildi burada ilk 4'u arayacak...
                str = EtiketKes(str)
                ' Second lookup in the same pass, this time on the shortened key. On a hit,
                ' control falls through to Exit Do with this value.
                ImgNo = DiziIcindeResimAra(str)
                ' Guard against endless cutting. i counts failed shortened lookups, and the test
                ' runs before the increment, so the 22nd failure (i = 21) returns 15. Example:
                ' '4.10' cuts to '4', which has no row, and EtiketKes keeps returning '4', so the
                ' loop spins until this line. 15 is then used like any other image number: it gets
                ' size 25 and names file 15.JPG.
                If i > 20 Then
                    Return 15
                End If
                i = i + 1
                ' The key is still missing after this cut. Continue Do starts the next pass, which
                ' retries the already-shortened key and then cuts it once more.
                If ImgNo = 100 Then
                    ' eger boyle bir resim bulunamadi ise bir ust koku ara..
                    Continue Do
                End If
            End If
            ' Reached as soon as one lookup succeeds, whether it is the first lookup of the pass
            ' or the one after the cut.
            Exit Do
        Loop

        ' Example of a direct hit: '4.3' matches row 6 on the very first lookup, so 13 is returned
        ' without any cutting.
        Return ImgNo

    End Function

    ''' <summary>
    ''' Removes the last dot-separated part of a key. '9.2.2' becomes '9.2' and '4.2' becomes '4'. A
    ''' key without a dot comes back unchanged, so ResimIndeksGetir receives the same key again and
    ''' stops only through its retry limit.
    ''' </summary>
    Function EtiketKes(ByVal str As String) As String
        ' fonksiyonun yaptigi sey etiketi kesmek->son noktaya kadar olan kismi almak
        'örnek 4.2 4
        Dim KesilmisEtiket As String = ""
        Dim i As Integer
        Dim Tmp() As String

        ' This is the Visual Basic runtime Split, so UBound(Tmp) equals the number of dots. Two
        ' dots in a row still count, producing an empty middle part.
        Tmp = Split(str, ".")

        ' No dot means there is nothing left to cut, so the key is returned as it is.
        If UBound(Tmp) = 0 Then
            Return str
        End If
        If UBound(Tmp) = 1 Then
            ' i has not been assigned yet and is therefore 0. With exactly one dot, the part
            ' before the dot is returned, so '7.3' gives '7'.
            Return Tmp(i)
        Else
            ' With two or more dots, every part except the last is joined back, each followed by a
            ' dot. For example, '7.3.1' builds '7.3.' here.
            For i = 0 To UBound(Tmp) - 1
                KesilmisEtiket = KesilmisEtiket & Tmp(i) & "."
            Next
            ' Mid from position 1 with a length one shorter drops that trailing dot, so '7.3.'
            ' becomes '7.3'. Assigning to the function name sets the value that End Function
            ' returns.
            EtiketKes = Mid(KesilmisEtiket, 1, Len(KesilmisEtiket) - 1)

        End If


    End Function

    ''' <summary>
    ''' Linear scan of every ImgIndeks row in order. The first row whose key equals str wins, and
    ''' its image number string is converted to Integer. Returns 100 when nothing matches.
    ''' </summary>
    Function DiziIcindeResimAra(ByVal str As String) As Integer
        Dim i As Integer

        ' UBound(ImgIndeks, 1) is the upper bound of the first dimension, 23, so all 24 keys are
        ' compared. The test is exact string equality, so '4.10' does not match '4.1'.
        For i = 0 To UBound(ImgIndeks, 1)
            If str = ImgIndeks(i, 0) Then
                ' Column 1 is a String and the function returns Integer, so the value is converted
                ' on return. Every entry ResimleriYukle writes is a plain whole number, so the
                ' conversion succeeds for each row.
                Return ImgIndeks(i, 1)
            End If
        Next
        ' No row in the table holds 100, because its image numbers run from 0 to 14. Callers can
        ' therefore test for 100 without it clashing with a real picture.
        Return 100

    End Function

    ''' <summary>
    ''' Maps an image number to a pixel size. UsCntDuvar panels use it as picture width, and
    ''' UsCntTavan panels use it as picture height. The cases cover 0 to 15, which includes every
    ''' number in ImgIndeks plus the fallback 15. Any other ID matches no Case, and the function
    ''' returns 0, the Integer default. Example: key '4.5' gives image 12, and 12 gives 35.
    ''' </summary>
    Function GenislikGetirDikey(ByVal ID As Integer) As Integer

        Select Case ID
            Case 0
                Return 40
            Case 1
                Return 25
            Case 2
                Return 35
            Case 3
                Return 15
            Case 4
                ' Images 4 to 7 share the largest size, 50.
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
                ' Images 9 and 10 get the two smallest sizes, 12 and 10.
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
            Case 15
                Return 25
        End Select

    End Function



    ''' <summary>
    ''' Builds every panel in nine passes, one per DataSet in declaration order. Three passes use
    ''' UsCntDuvar with pictures side by side, and six use UsCntTavan with pictures stacked. BasY
    ''' and Sayac carry over between passes, so each panel lands below the previous one, while YukY
    ''' is reset after every table. Each pass repeats the same steps: create the panel, place it,
    ''' fill up to nine slots from the rows, hide the slots past the row count, add the panel to
    ''' Controls, and grow the array.
    ''' </summary>
    Sub DosyalariDuzenle()

        ' BasY is the Top of the next panel. Sayac is the panel count plus one, and its parity
        ' picks the gap. YukY is the running picture offset inside the current panel, ResimBoyu is
        ' the current picture's size, and k is the slot counter for the passes that read rows
        ' backwards.
        Dim i, j, ResimBoyu, BasY, Sayac, YukY, k As Integer
        Dim DikeyPath, YatayPath As String
        ' The first panel starts 40 pixels down on the form.
        BasY = 40
        k = 0
        ' Sayac starts at 1, so the first panel gets the odd-count gap.
        Sayac = 1
        ResimBoyu = 0
        ' Pictures in UsCntDuvar panels start 16 pixels in from the panel's left edge.
        YukY = 16


        ' The paths are joined with no separator, so AppPath() must end with a separator. Picture
        ' files are named after the image number, so image number 3 loads "3.JPG" from the folder.
        DikeyPath = TanimFonksiyonlari.AppPath() & "images/KESITLER/DikeyII/"
        ' The UsCntTavan passes load from this second folder, so the same image number picks a
        ' file with the same name from here instead.
        YatayPath = TanimFonksiyonlari.AppPath() & "images/KESITLER/YatayII/"

        '<<< DUVAR ICIN >>>

        For i = 0 To dsDuvarDisHavayaAcikCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz

            ' Only tables with rows get a panel. An empty table still reaches the row loop below,
            ' but with Rows.Count 0 the loop runs zero times and the hiding block is skipped, so
            ' the empty slot is never touched.
            If dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor

                ' Fills the free last slot. The panel stays in that slot after Controls.Add,
                ' because the ReDim below opens a new slot instead of reusing this one.
                DuvarUsrCnt(UBound(DuvarUsrCnt)) = New UsCntDuvar

                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTip.Text = "DUVAR"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTur.Text = "Dış Havaya Açık"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblAd.Text = dsDuvarDisHavayaAcikCiz.Tables(i).TableName

                DuvarUsrCnt(UBound(DuvarUsrCnt)).Left = 8
                ' Top is taken from BasY before BasY is advanced, so the panel sits where the
                ' previous panel left room.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Top = BasY
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Visible = True


                ' Gap after a UsCntDuvar panel: BasY grows by 550 when Sayac is even and by 430
                ' when it is odd. Starting from BasY 40 and Sayac 1, the first three panels get
                ' Top 40, 470 and 1020, and BasY is 1450 for the next panel.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 400
                Else
                    BasY = BasY + 30 + 400
                End If

                Sayac = Sayac + 1

            End If

            ' Every row is visited, but only rows 0 to 8 have a slot. Rows from index 9 on still
            ' compute ResimBoyu, yet they match no branch, so they are not drawn and do not move
            ' YukY.
            For j = 0 To dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count - 1  ' 0 dan başla her bir satır alanı gez her bir satır bir resim olacak

                ' The key is the column 2 text up to its first space, so '4.1 1' is looked up as
                ' '4.1'. That gives image 3 and therefore size 15. If the text has no space, the
                ' whole value is the key.
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))

                'resim ve etiket yerleştirme işlemi
                ' FirstData=1.1 1
                If j = 0 Then
                    ' ResimIndeksGetir runs a second time here to build the file name. The
                    ' concatenation turns its Object result into text, so image 3 loads DikeyPath
                    ' & '3.JPG'. Image.FromFile throws when the file is missing, and that
                    ' exception leaves DosyalariDuzenle with the remaining panels unbuilt.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    ' The label shows the full column text, including the part after the space
                    ' that the key ignores.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    ' Only this first pass fixes the first picture at 16. The other passes use
                    ' YukY, which holds 16 at that point, so they produce the same result.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Left = 16
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Width = ResimBoyu

                    ' The next picture starts one pixel before this one ends, so neighbouring
                    ' pictures share a pixel column. Example: a 15-wide first picture at Left 16
                    ' moves YukY to 30. A following 50-wide picture then spans 30 to 79, leaving
                    ' YukY at 79.
                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 1 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    ' From the second slot on, Left comes from YukY, which the previous slot
                    ' advanced.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 2 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 3 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1


                ElseIf j = 4 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 5 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 6 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Width = ResimBoyu
                    YukY = YukY + ResimBoyu - 1


                ElseIf j = 7 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Width = ResimBoyu
                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 8 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Text = dsDuvarDisHavayaAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1
                End If

            Next
            ' Reset before the next table so its first picture starts again at 16, not where this
            ' panel's strip ended.
            YukY = 16

            If dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                'Resimlerin gizlenmesi..
                For j = 8 To dsDuvarDisHavayaAcikCiz.Tables(i).Rows.Count Step -1

                    If j = 0 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Visible = False
                    ElseIf j = 1 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Visible = False
                    ElseIf j = 2 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Visible = False
                    ElseIf j = 3 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Visible = False
                    ElseIf j = 4 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Visible = False
                    ElseIf j = 5 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Visible = False
                    ElseIf j = 6 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Visible = False
                    ElseIf j = 7 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Visible = False
                    ElseIf j = 8 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Visible = False
                    End If
                Next
                ' The panel joins the form only here, after its pictures, labels and visibility
                ' are all set.
                Me.Controls.Add(DuvarUsrCnt(UBound(DuvarUsrCnt)))
                ' Opens a new empty last slot and keeps the panels already built. The next pass's
                ' New fills that slot.
                ReDim Preserve DuvarUsrCnt(UBound(DuvarUsrCnt) + 1)

            End If
        Next

        ' Datalar bittikten sonra devam ediliyor
        For i = 0 To dsDuvarIstIcOrtamCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz

            ' Second UsCntDuvar pass. It follows the same steps, with BasY and Sayac continuing
            ' from the first pass, so its first panel lands right below that pass's last panel.
            If dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor

                DuvarUsrCnt(UBound(DuvarUsrCnt)) = New UsCntDuvar

                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTip.Text = "DUVAR"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTur.Text = "Ist. İç Ortam"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblAd.Text = dsDuvarIstIcOrtamCiz.Tables(i).TableName


                ' Here Visible is set before Top, unlike the first pass. The order does not
                ' matter, because the panel is not on the form yet.
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Left = 8
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Visible = True


                DuvarUsrCnt(UBound(DuvarUsrCnt)).Top = BasY


                ' Same gap rule as the first pass. Continuing that trace: if the first pass built
                ' two panels, Sayac is 3 here, so a panel at Top 1020 moves BasY to 1450.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 400
                Else
                    BasY = BasY + 30 + 400
                End If

                Sayac = Sayac + 1

            End If

            For j = 0 To dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count - 1  ' 0 dan başla her bir satır alanı gez her bir satır bir resim olacak

                ' Example of a fallback: '2.3 5' has key '2.3', which cuts to '2'. '2' has no row,
                ' so the lookup ends at 15 and the width is 25.
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))


                'resim ve etiket yerleştirme işlemi
                ' FirstData=1.1 1
                If j = 0 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString


                    ' This pass takes the first Left from YukY, which the reset after the previous
                    ' table left at 16.
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Width = ResimBoyu

                    ' Example: three rows with keys '1', '2.1' and '2.2' give images 0, 1 and 2
                    ' with widths 40, 25 and 35. They are placed at Left 16, 55 and 79, and YukY
                    ' ends at 113.
                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 1 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 2 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 3 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1


                ElseIf j = 4 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 5 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 6 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Width = ResimBoyu
                    YukY = YukY + ResimBoyu - 1


                ElseIf j = 7 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Width = ResimBoyu
                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 8 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Text = dsDuvarIstIcOrtamCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Width = ResimBoyu


                    YukY = YukY + ResimBoyu - 1
                End If

            Next
            ' Without this reset, the next table's first picture would start where this strip
            ' ended, for example at 113 after the three-row case above.
            YukY = 16

            If dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                'Resimlerin gizlenmesi..
                For j = 8 To dsDuvarIstIcOrtamCiz.Tables(i).Rows.Count Step -1

                    If j = 0 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Visible = False
                    ElseIf j = 1 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Visible = False
                    ElseIf j = 2 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Visible = False
                    ElseIf j = 3 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Visible = False
                    ElseIf j = 4 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Visible = False
                    ElseIf j = 5 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Visible = False
                    ElseIf j = 6 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Visible = False
                    ElseIf j = 7 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Visible = False
                    ElseIf j = 8 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Visible = False
                    End If
                Next
                ' Controls.Add places the panel on the form at Left 8 and the Top chosen above.
                Me.Controls.Add(DuvarUsrCnt(UBound(DuvarUsrCnt)))
                ReDim Preserve DuvarUsrCnt(UBound(DuvarUsrCnt) + 1)

            End If

        Next

        ' YukY already holds 16 here, because every table ends with a reset; this line restates it
        ' at the start of the pass.
        YukY = 16
        ' Datalar bittikten sonra devam ediliyor
        For i = 0 To dsDuvarTopragaTemasEdenCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz

            ' Third and last UsCntDuvar pass. Its steps match the two passes before it, again
            ' using DikeyPath and horizontal placement.
            If dsDuvarTopragaTemasEdenCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor

                DuvarUsrCnt(UBound(DuvarUsrCnt)) = New UsCntDuvar

                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTip.Text = "DUVAR"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblTur.Text = "Toprağa Temas Eden"
                DuvarUsrCnt(UBound(DuvarUsrCnt)).lblAd.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).TableName


                DuvarUsrCnt(UBound(DuvarUsrCnt)).Left = 8
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Visible = True
                DuvarUsrCnt(UBound(DuvarUsrCnt)).Top = BasY


                ' The UsCntDuvar and UsCntTavan passes share BasY and Sayac, so the parity reached
                ' after this pass decides the gap of the first UsCntTavan panel.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 400
                Else
                    BasY = BasY + 30 + 400
                End If


                Sayac = Sayac + 1
            End If

            For j = 0 To dsDuvarTopragaTemasEdenCiz.Tables(i).Rows.Count - 1  ' 0 dan başla her bir satır alanı gez her bir satır bir resim olacak

                ' ResimBoyu comes from the same lookup as the file name used below. If the lookup
                ' falls back to 15, both the width 25 and the file 15.JPG follow from that
                ' fallback.
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                'resim ve etiket yerleştirme işlemi
                ' FirstData=1.1 1
                If j = 0 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Width = ResimBoyu


                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 1 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Width = ResimBoyu


                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 2 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 3 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1


                ElseIf j = 4 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 5 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Width = ResimBoyu
                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 6 Then

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1


                ElseIf j = 7 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1

                ElseIf j = 8 Then
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Image = Image.FromFile(DikeyPath & ResimIndeksGetir(Split(dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Text = dsDuvarTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Left = YukY
                    DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Width = ResimBoyu

                    YukY = YukY + ResimBoyu - 1
                End If
            Next

            ' Reset for the next table in this pass, for the same reason as in the earlier passes.
            YukY = 16

            If dsDuvarTopragaTemasEdenCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                'Resimlerin gizlenmesi..
                For j = 8 To dsDuvarTopragaTemasEdenCiz.Tables(i).Rows.Count Step -1

                    If j = 0 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img1.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl1.Visible = False
                    ElseIf j = 1 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img2.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl2.Visible = False
                    ElseIf j = 2 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img3.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl3.Visible = False
                    ElseIf j = 3 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img4.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl4.Visible = False
                    ElseIf j = 4 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img5.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl5.Visible = False
                    ElseIf j = 5 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img6.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl6.Visible = False
                    ElseIf j = 6 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img7.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl7.Visible = False
                    ElseIf j = 7 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img8.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl8.Visible = False
                    ElseIf j = 8 Then
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).Img9.Visible = False
                        DuvarUsrCnt(UBound(DuvarUsrCnt)).lbl9.Visible = False
                    End If
                Next
                Me.Controls.Add(DuvarUsrCnt(UBound(DuvarUsrCnt)))
                ' After the last UsCntDuvar panel, this ReDim leaves DuvarUsrCnt with one unused
                ' slot at the end.
                ReDim Preserve DuvarUsrCnt(UBound(DuvarUsrCnt) + 1)
            End If
        Next

        ' UsCntTavan panels stack their pictures downward from 230 inside the panel, instead of
        ' running them across from 16.
        YukY = 230
        ' First Tavan pass. The panel steps are the same as before, but it uses UsCntTavan,
        ' YatayPath and Top/Height instead of Left/Width.
        For i = 0 To dsTavanUzeriAcikCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz
            If dsTavanUzeriAcikCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TAVAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Teras Çatı"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTavanUzeriAcikCiz.Tables(i).TableName

                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = BasY
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                ' UsCntTavan panels get larger gaps: 650 after an even count and 700 after an odd
                ' one. Example: three UsCntDuvar panels leave BasY at 1450 and Sayac at 4, so the
                ' first panel here sits at Top 1450 and moves BasY to 2100.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 500
                Else
                    BasY = BasY + 200 + 500
                End If
                Sayac = Sayac + 1
            End If

            ' k counts filled slots while j walks the rows from last to first, so Img1 shows the
            ' last row's picture at the top of the stack, and lblT1 names that same row.
            k = 0
            ' Walks from the last row to the first. With 4 rows, j goes 3, 2, 1, 0 while k goes 0
            ' to 3, so row 3 lands in Img1 and row 0 in Img4.
            For j = dsTavanUzeriAcikCiz.Tables(i).Rows.Count - 1 To 0 Step -1
                ' The size from GenislikGetirDikey is applied as Height here, because the pictures
                ' are stacked vertically.
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If k = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    ' Example: rows whose images are 3 and then 12, in slot order, give Img1 at
                    ' Top 230 with Height 15 and Img2 at Top 244 with Height 35, leaving YukY at
                    ' 278.
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = ResimBoyu

                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 2 Then

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1

                ElseIf k = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = ResimBoyu

                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = ResimBoyu

                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTavanUzeriAcikCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = ResimBoyu

                    YukY = YukY + ResimBoyu - 1
                End If
                ' k counts the slots filled so far. Once it reaches 9, the loop stops. With more
                ' than 9 rows only the nine highest-indexed rows appear; for example, 12 rows show
                ' rows 11 down to 3 and leave rows 0 to 2 out.
                k = k + 1
                If k > 8 Then
                    Exit For
                End If
            Next
            ' Reset to the vertical start for the next table.
            YukY = 230
            If dsTavanUzeriAcikCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                ' Hiding uses the row count, not k. k filled slots 1 up to the row count in order,
                ' so the same rule hides exactly the empty slots. Example: 2 rows fill Img1 and
                ' Img2, and the loop hides Img9 down to Img3.
                For j = 8 To dsTavanUzeriAcikCiz.Tables(i).Rows.Count Step -1
                    If j = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf j = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf j = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf j = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf j = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf j = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf j = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf j = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf j = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ' The new empty last slot of TavanUsrCnt is what the next Tavan or Taban pass
                ' fills.
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
            End If
        Next

        YukY = 230
        ' Second ceiling section. It uses the same reverse row order and the same label indexing
        ' by j.
        For i = 0 To dsTavanCatiliKullanilanCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz

            ' Second Tavan pass. It differs from the first only in the lblTur text, and each
            ' slot's label, like its picture, is chosen by k.
            If dsTavanCatiliKullanilanCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TAVAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Çatı Arası Kullanılan "
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTavanCatiliKullanilanCiz.Tables(i).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = BasY
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True

                ' Same gap rule as the first Tavan pass, with Sayac parity continuing across all
                ' passes.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 500
                Else
                    BasY = BasY + 200 + 500
                End If

                Sayac = Sayac + 1
            End If
            ' k restarts at 0 for each table, so each panel fills from Img1 again. Without this, a
            ' second table would continue at the slot where the previous one stopped.
            k = 0

            ' Reversed like the first Tavan pass: row Rows.Count-1 goes into Img1 and lblT1.
            For j = dsTavanCatiliKullanilanCiz.Tables(i).Rows.Count - 1 To 0 Step -1
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If k = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTavanCatiliKullanilanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                End If

                k = k + 1
                ' Stops after nine slots, so the lowest-indexed rows of a table with more than
                ' nine rows are not drawn.
                If k > 8 Then
                    Exit For
                End If
            Next

            ' Back to 230 for the next table in this pass.
            YukY = 230
            If dsTavanCatiliKullanilanCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                ' Hides every slot from Img9 down to the one after the last filled slot.
                For j = 8 To dsTavanCatiliKullanilanCiz.Tables(i).Rows.Count Step -1
                    If j = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf j = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf j = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf j = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf j = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf j = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf j = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf j = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf j = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If

                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ' Keeps all UsCntTavan panels built so far and opens a slot for the next one.
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
            End If
        Next


        YukY = 230
        ' Third ceiling section. It uses the same reverse row order and the same label indexing by
        ' j.
        For i = 0 To dsTavanCatiliKullanilmayanCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz
            ' Third Tavan pass, again reading rows backwards through k.
            If dsTavanCatiliKullanilmayanCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TAVAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Çatı Arası Kullanılmayan "
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = BasY
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                ' Example: with BasY 2800 and Sayac 6, this panel goes to Top 2800 and BasY moves
                ' to 3450.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 500
                Else
                    BasY = BasY + 200 + 500
                End If

                Sayac = Sayac + 1
            End If
            ' Fresh slot count for this table.
            k = 0

            ' Same backward walk. For example, with 2 rows, row 1 takes Img1 and row 0 takes Img2.
            For j = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows.Count - 1 To 0 Step -1
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If k = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf k = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTavanCatiliKullanilmayanCiz.Tables(i).Rows(j).Item(2).ToString
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                End If
                k = k + 1
                ' Ends the walk after the ninth slot.
                If k > 8 Then
                    Exit For
                End If
            Next
            YukY = 230
            If dsTavanCatiliKullanilmayanCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                ' Same hiding rule, driven by the row count.
                For j = 8 To dsTavanCatiliKullanilmayanCiz.Tables(i).Rows.Count Step -1
                    If j = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf j = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf j = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf j = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf j = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf j = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf j = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf j = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf j = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ' After this pass, the Taban passes continue filling TavanUsrCnt from its new last
                ' slot.
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
            End If
        Next

        ' Start of the Taban passes. They share UsCntTavan, YatayPath and the vertical stacking
        ' from 230 with the Tavan passes.
        YukY = 230
        ' First Taban pass. Unlike the Tavan passes, it reads rows forward from j = 0, so row 0
        ' fills Img1 at the top.
        For i = 0 To dsTabanTopragaTemasEdenCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz
            If dsTabanTopragaTemasEdenCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TABAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Toprağa Temas Eden"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTabanTopragaTemasEdenCiz.Tables(i).TableName


                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = BasY

                ' Example: a panel placed at Top 2100 with Sayac 5 moves BasY to 2800.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 500
                Else
                    BasY = BasY + 200 + 500
                End If
                Sayac = Sayac + 1
            End If

            ' Forward row walk with the slot chosen by j, as in the UsCntDuvar passes. Rows from
            ' index 9 on are visited but fill no slot.
            For j = 0 To dsTabanTopragaTemasEdenCiz.Tables(i).Rows.Count - 1
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If j = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    ' Example: two rows with keys '8' and '9.1' give images 8 and 9, so Img1 sits
                    ' at Top 230 with Height 20 and Img2 at Top 249 with Height 12, and YukY ends
                    ' at 260.
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTabanTopragaTemasEdenCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                End If
            Next
            ' Resets the stacking start so the next table's panel begins at 230 again.
            YukY = 230
            If dsTabanTopragaTemasEdenCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                ' Hides the slots beyond the row count. Rows from index 9 on never have a slot, so
                ' nothing is hidden for them.
                For j = 8 To dsTabanTopragaTemasEdenCiz.Tables(i).Rows.Count Step -1
                    If j = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf j = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf j = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf j = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf j = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf j = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf j = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf j = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf j = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ' Leaves a fresh empty slot for the next Taban pass.
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
            End If
        Next
        YukY = 230
        ' Second Taban pass, with the same forward order and vertical layout as the first.
        For i = 0 To dsTabanIstIcOrtCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz
            If dsTabanIstIcOrtCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TABAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Ist. İç. Ortam"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTabanIstIcOrtCiz.Tables(i).TableName
                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = BasY

                ' The gap after this panel depends on the Sayac parity left by every earlier pass.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 500
                Else
                    BasY = BasY + 200 + 500
                End If
                Sayac = Sayac + 1
            End If
            ' Row j goes into slot j+1. Rows with index 9 or more are only measured.
            For j = 0 To dsTabanIstIcOrtCiz.Tables(i).Rows.Count - 1
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If j = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    ' Example: keys '4.3' and '9.2.2' give images 13 and 14, both of size 20, so
                    ' the pictures sit at Top 230 and 249 and YukY ends at 268.
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTabanIstIcOrtCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                End If
            Next
            YukY = 230
            ' Same hiding rule as the other passes: slots numbered above the row count are hidden.
            If dsTabanIstIcOrtCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                For j = 8 To dsTabanIstIcOrtCiz.Tables(i).Rows.Count Step -1
                    If j = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf j = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf j = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf j = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf j = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf j = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf j = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf j = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf j = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
            End If
        Next

        YukY = 230
        ' Third Taban pass, which is the last of the nine passes.
        For i = 0 To dsTabanAcikGecitUzeriCiz.Tables.Count - 1 'Sırası ile tüm tabloları uğraşadacaz
            If dsTabanAcikGecitUzeriCiz.Tables(i).Rows.Count > 0 Then  ' Kayıt olup olmadığı kontrol ediliyor
                TavanUsrCnt(UBound(TavanUsrCnt)) = New UsCntTavan
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTip.Text = "TABAN"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblTur.Text = "Açık Geçit Üzeri"
                TavanUsrCnt(UBound(TavanUsrCnt)).lblAd.Text = dsTabanAcikGecitUzeriCiz.Tables(i).TableName


                TavanUsrCnt(UBound(TavanUsrCnt)).Left = 8
                TavanUsrCnt(UBound(TavanUsrCnt)).Top = BasY
                TavanUsrCnt(UBound(TavanUsrCnt)).Visible = True
                ' After this last panel BasY is advanced once more, though no later panel uses it.
                If Sayac Mod 2 = 0 Then
                    BasY = BasY + 150 + 500
                Else
                    BasY = BasY + 200 + 500
                End If
                Sayac = Sayac + 1
            End If
            ' Forward walk again, so the table's first row appears at the top of the stack.
            For j = 0 To dsTabanAcikGecitUzeriCiz.Tables(i).Rows.Count - 1
                ResimBoyu = GenislikGetirDikey(ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)))
                If j = 0 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 1 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 2 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 3 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 4 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 5 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 6 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 7 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                ElseIf j = 8 Then
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Image = Image.FromFile(YatayPath & ResimIndeksGetir(Split(dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString, " ")(0)) & ".JPG")
                    TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Text = dsTabanAcikGecitUzeriCiz.Tables(i).Rows(j).Item(2).ToString

                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Top = YukY
                    TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Height = ResimBoyu
                    YukY = YukY + ResimBoyu - 1
                End If
            Next
            ' Final reset of YukY after each table of the last pass.
            YukY = 230
            If dsTabanAcikGecitUzeriCiz.Tables(i).Rows.Count > 0 Then ' tablodaki satır sayısından fazla olan resimlerin göründüklerini kapatiyor!
                For j = 8 To dsTabanAcikGecitUzeriCiz.Tables(i).Rows.Count Step -1
                    If j = 0 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img1.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT1.Visible = False
                    ElseIf j = 1 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img2.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT2.Visible = False
                    ElseIf j = 2 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img3.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT3.Visible = False
                    ElseIf j = 3 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img4.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT4.Visible = False
                    ElseIf j = 4 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img5.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT5.Visible = False
                    ElseIf j = 5 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img6.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT6.Visible = False
                    ElseIf j = 6 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img7.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT7.Visible = False
                    ElseIf j = 7 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img8.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT8.Visible = False
                    ElseIf j = 8 Then
                        TavanUsrCnt(UBound(TavanUsrCnt)).Img9.Visible = False
                        TavanUsrCnt(UBound(TavanUsrCnt)).lblT9.Visible = False
                    End If
                Next
                Me.Controls.Add(TavanUsrCnt(UBound(TavanUsrCnt)))
                ' The final ReDim leaves TavanUsrCnt with one more slot than the number of
                ' UsCntTavan panels built.
                ReDim Preserve TavanUsrCnt(UBound(TavanUsrCnt) + 1)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills all 24 rows of ImgIndeks. Keys are matched exactly, so row order would matter only if
    ''' a key appeared twice, in which case DiziIcindeResimAra returns the first. Several keys share
    ''' an image number; for example, '4.1', '4.2', '4.4' and '4.7' to '4.9' all give 3, so those
    ''' rows show the same picture at the same size.
    ''' </summary>
    Public Sub ResimleriYukle()
        ' Key '1' maps to image 0, so it loads file 0.JPG and has size 40.
        ImgIndeks(0, 0) = "1"
        ImgIndeks(0, 1) = "0"
        ImgIndeks(1, 0) = "2.1"
        ImgIndeks(1, 1) = "1"
        ImgIndeks(2, 0) = "2.2"
        ImgIndeks(2, 1) = "2"
        ImgIndeks(3, 0) = "3"
        ImgIndeks(3, 1) = "1"
        ImgIndeks(4, 0) = "4.1"
        ImgIndeks(4, 1) = "3"
        ImgIndeks(5, 0) = "4.2"
        ImgIndeks(5, 1) = "3"
        ImgIndeks(6, 0) = "4.3"
        ImgIndeks(6, 1) = "13"
        ImgIndeks(7, 0) = "4.4"
        ImgIndeks(7, 1) = "3"
        ImgIndeks(8, 0) = "4.5"
        ImgIndeks(8, 1) = "12"
        ImgIndeks(9, 0) = "4.6"
        ImgIndeks(9, 1) = "12"
        ImgIndeks(10, 0) = "4.7"
        ImgIndeks(10, 1) = "3"
        ImgIndeks(11, 0) = "4.8"
        ImgIndeks(11, 1) = "3"
        ImgIndeks(12, 0) = "4.9"
        ImgIndeks(12, 1) = "3"
        ' Single-level keys such as '5' catch deeper keys once EtiketKes cuts them down, so '5.2'
        ' gives image 4. '4' has no row of its own, so a key like '4.10' ends at the fallback 15.
        ImgIndeks(13, 0) = "5"
        ImgIndeks(13, 1) = "4"
        ImgIndeks(14, 0) = "6"
        ImgIndeks(14, 1) = "5"
        ImgIndeks(15, 0) = "7"
        ImgIndeks(15, 1) = "7"
        ImgIndeks(16, 0) = "7.1"
        ImgIndeks(16, 1) = "6"
        ImgIndeks(17, 0) = "7.3"
        ImgIndeks(17, 1) = "5"
        ImgIndeks(18, 0) = "8"
        ImgIndeks(18, 1) = "8"
        ImgIndeks(19, 0) = "9.1"
        ImgIndeks(19, 1) = "9"
        ImgIndeks(20, 0) = "9.2"
        ImgIndeks(20, 1) = "10"
        ImgIndeks(21, 0) = "10"
        ImgIndeks(21, 1) = "11"

        ' '5.5' has its own row, so it gives image 5 instead of the 4 it would get through '5'.
        ImgIndeks(22, 0) = "5.5"
        ImgIndeks(22, 1) = "5"

        ImgIndeks(23, 0) = "9.2.2"
        ImgIndeks(23, 1) = "14"
    End Sub
    ' PRINT Yapısı Denemesi
    Private Sub btnYazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' GetFormImage has to run first, because the print handler draws formImage, which is Nothing
    ''' before the first capture. Print sends the job to the printer in PrintDocument1's settings,
    ''' the default printer unless changed, without showing PrintDialog1. With no printer installed
    ''' the sheet is not printed and the user is told so.
    ''' </summary>
    Public Sub PrintFormYapisi()
        ' The capture happens right before printing, so the page shows the form as it looks at
        ' this moment.
        GetFormImage()
        Try
            ' PrintPage runs once, because the handler never sets HasMorePages, so the job is a
            ' single page.
            PrintDocument1.Print()
        Catch hata As InvalidPrinterException
            ' Only InvalidPrinterException is caught; any other printing error passes on to the
            ' caller.
            MessageBox.Show(Me, "Yazıcı bulunamadı. Sayfa yazdırılamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Copies what the form currently shows on screen into formImage, a bitmap the size of the
    ''' whole window including its border and title bar.
    ''' </summary>
    Private Sub GetFormImage()
        'get a bitmap of the form image 

        Dim g As Graphics = Me.CreateGraphics
        ' Me.Size is the outer window size, so the bitmap has room for the frame around the client
        ' area.
        Dim formSize As Size = Me.Size
        ' The bitmap takes g's resolution, so it matches the screen it is copied from.
        formImage = New Bitmap(formSize.Width, formSize.Height, g)
        ' mg draws into formImage, and its device context is the BitBlt target.
        Dim mg As Graphics = Graphics.FromImage(formImage)
        'get the device context of the graphics object
        Dim dc1 As IntPtr = g.GetHdc
        ' Both device contexts stay in native use until the ReleaseHdc calls at the end, so
        ' neither Graphics object may draw in between.
        Dim dc2 As IntPtr = mg.GetHdc

        'calculate the amount of the form hidden by the borders and title bar

        Dim widthDiff As Integer = Me.Width - Me.ClientRectangle.Width

        ' Example: an 816 by 639 form with an 800 by 600 client area gives widthDiff 16, borderX
        ' 8, heightDiff 39 and borderY 31. borderX is one side border, and borderY is the title
        ' bar plus the top border, assuming the bottom border is as thick as a side border.
        Dim heightDiff As Integer = Me.Height - Me.ClientRectangle.Height
        Dim borderX As Integer = widthDiff \ 2
        Dim borderY As Integer = heightDiff - borderX

        ' Copies a block the size of the form, starting borderX to the left of and borderY above
        ' the client origin, so the client area lands at (borderX, borderY) in the bitmap, where
        ' it sits in the real window. &HCC0020 is SRCCOPY, a plain pixel copy.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + widthDiff, _
          Me.ClientRectangle.Height + heightDiff, _
          dc1, _
          -borderX, -borderY, _
          &HCC0020)

        ' Each handle goes back to the Graphics object it came from; only after this can formImage
        ' be drawn by the print handler.
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
    End Sub

    ''' <summary>
    ''' Draws the snapshot at 100, 100 in page units, which default to hundredths of an inch when
    ''' printing, so it sits about an inch in from the corner of the printable area. The image is
    ''' drawn at its own size and not scaled, so a form larger than the page is cut off at the page
    ''' edge.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage

        e.Graphics.DrawImage(formImage, 100, 100)

    End Sub

End Class
