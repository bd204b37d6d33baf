' Lets the user pick a database file, checks its marker, then copies reference data from it into
' the application's local database file. btnDosyaBul_Click validates the chosen file, stores its
' path in DosyaYolu and enables Güncelle only when the file passes. btnGuncelle_Click first copies
' the local file to backup.use. It then reads every source table into pipe-joined strings and
' writes each row into the local database, inserting or updating as it goes. If any write fails,
' DatabaseGeriDondur replaces the local file with that backup, so a half-finished update does not
' stay in place.
Imports System.Globalization
Imports IK_GNL.VeriTabaniFonksiyonlari
Imports IK_TNM.TanimFonksiyonlari

''' <summary>
''' The form keeps a single piece of state between its handlers: the path picked in
''' btnDosyaBul_Click, which btnGuncelle_Click reads for every source query. The Güncelle button
''' acts as the gate between the two handlers.
''' </summary>
Public Class VeriTabaniGuncelle


    ''' <summary>
    ''' Starts as "" so that the empty-path branch in btnDosyaBul_Click recognises a file that was
    ''' never picked. It is set from the dialog's FileName and is not cleared when validation fails,
    ''' so only the Güncelle button's Enabled state shows whether the path passed.
    ''' </summary>
    Dim DosyaYolu As String = ""
    Dim DosyaAdi As String

    ''' <summary>
    ''' Turns on double-buffered user painting so the form draws to an off-screen buffer and then
    ''' copies it to the screen in one step, which reduces flicker. UpdateStyles applies the changed
    ''' style bits straight away instead of waiting for the next style refresh.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        Me.SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()
    End Sub

    ''' <summary>
    ''' Lets the user pick the update file and validates it before Güncelle can run. A file passes
    ''' only if it exists, opens with the password connection string, and its newest UpdateTime row
    ''' has Ack equal to "Solrarex". Each rejection disables Güncelle so btnGuncelle_Click cannot
    ''' run against the rejected path.
    ''' </summary>
    Private Sub btnDosyaBul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDosyaBul.Click

        Dim Sonuc As String

        ' Shows only *.use files in the dialog. RestoreDirectory puts the process's current
        ' directory back after the dialog closes, so relative paths used elsewhere are not moved
        ' to the folder the user browsed.
        Try
            OpenFlDlgDB.InitialDirectory = "C:\"
            OpenFlDlgDB.Filter = "Ixteno Veri Tabanı|*.use"
            OpenFlDlgDB.Title = "Ixteno Database Guncel Dosyası Seçimi"
            OpenFlDlgDB.FilterIndex = 1
            OpenFlDlgDB.RestoreDirectory = True
        Catch ex As Exception

        End Try

        Try
            ' The dialog result is not inspected. Whatever FileName holds after the dialog closes
            ' becomes the path, and the empty-string check below is what handles the case where no
            ' file was picked.
            OpenFlDlgDB.ShowDialog()
            DosyaYolu = OpenFlDlgDB.FileName
            Me.txtDosyaYolu.Text = DosyaYolu
        Catch ex As Exception

        End Try

        ' With no path, nothing is shown and the Güncelle button keeps its current state.
        If DosyaYolu = "" Then


        Else
            Dim Bol() As String = Split(DosyaYolu, "\")
            DosyaAdi = Bol(UBound(Bol))

            ' Covers a path typed or kept from earlier that no longer points to a file. In that
            ' case the message is shown and Güncelle is disabled, but the text box keeps the path.
            If System.IO.File.Exists(DosyaYolu) Then
                Try
                    ' Opens the chosen file with the same connection string the update later uses
                    ' and reads Ack from the UpdateTime row with the highest ID. A file that is
                    ' not a Jet database, uses another password or lacks that table throws, and
                    ' the Catch turns that into "HATA".
                    Sonuc = ScalarDondurTxt(DBGuncelCumlesiGetir(DosyaYolu), "SELECT Ack FROM UpdateTime WHERE ID =(SELECT MAX(ID) FROM UpdateTime)")
                Catch ex As Exception
                    Sonuc = "HATA"
                End Try
                ' "HATA" marks a file that could not be queried at all. The text box is cleared
                ' and the button disabled, so the user has to pick again before an update is
                ' possible.
                If Sonuc = "HATA" Then
                    MessageBox.Show("Yanlış Veri Tabanı dosyası. İşlem durduruldu.", "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    Me.btnGuncelle.Enabled = False
                    Me.txtDosyaYolu.Text = ""
                    Exit Sub
                Else
                    ' Only the exact marker "Solrarex" lets the file through. An empty Ack or any
                    ' other text is treated as the wrong content, and the file is rejected the
                    ' same way as an unreadable one.
                    If Sonuc = "" Or Not Sonuc = "Solrarex" Then
                        MessageBox.Show("Veri Tabanı içerisinde hatalı veri. İşlem Durduruldu", "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                        Me.btnGuncelle.Enabled = False
                        Me.txtDosyaYolu.Text = ""
                        Exit Sub
                    End If
                End If
            Else
                MessageBox.Show("Sectiğiniz dosyanın belirtilen adreste olduğundan emin olunuz.")
                btnGuncelle.Enabled = False
                Exit Sub
            End If

            ' Reached only when the file exists and carries the marker. This is the only place in
            ' the file that enables Güncelle for a newly picked file.
            Me.btnGuncelle.Enabled = True

        End If

    End Sub

    Private Sub btnKapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKapat.Click
        ' Closing the form while an update is running is not possible from this button, because
        ' the update loop runs on the UI thread and only DoEvents lets clicks through.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the Jet 4.0 OLE DB connection string for the chosen update file, with the database
    ''' password the file must carry. The path is inserted as given. This string is used for the
    ''' marker check and for all reads in btnGuncelle_Click. Local writes use BaglantiCumlesiGetir
    ''' instead. It is Shared, so it can be called without a form instance.
    ''' </summary>
    Public Shared Function DBGuncelCumlesiGetir(ByVal Yol As String) As String

        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Yol & ";Jet OLEDB:Database Password=<DB_PASSWORD>"

    End Function

    ''' <summary>
    ''' Doubles each single quote so that a value can sit inside a '...' SQL literal. For example,
    ''' D'Ana becomes D''Ana, which the engine reads back as the single quote it started with. Every
    ''' text column written by the update goes through here, except Malzemeler.Ad, which strips
    ''' quotes instead.
    ''' </summary>
    Private Shared Function MetinDegeri(ByVal Deger As String) As String
        Return Replace(Deger, "'", "''")
    End Function

    ''' <summary>
    ''' Prepares a numeric SQL literal. Commas become dots, and the result must then parse as a
    ''' Float under the invariant culture, where the dot is the decimal separator whatever the
    ''' machine's locale. "0,035" returns "0.035". "" (which is what a DB null turns into through
    ''' ToString), "abc" or "1.234,5" (which becomes "1.234.5") throw a FormatException carrying the
    ''' text. The caller's Catch then rolls back. The text is returned rather than the parsed
    ''' Double, so the digits are written exactly as read.
    ''' </summary>
    Private Shared Function SayiDegeri(ByVal Deger As String) As String
        Dim Sayi As String = Replace(Deger, ",", ".")
        Dim Okunan As Double
        If Not Double.TryParse(Sayi, NumberStyles.Float, CultureInfo.InvariantCulture, Okunan) Then
            Throw New FormatException(Sayi)
        End If
        Return Sayi
    End Function

    ''' <summary>
    ''' Runs the update in three phases. First it takes a file-level backup. Then it reads every
    ''' source table from DosyaYolu into string arrays, one pipe-joined string per row. Finally it
    ''' writes each array into the local database table by table, in a fixed order. There is no
    ''' transaction. Any failed write calls DatabaseGeriDondur, which swaps in the backup and so
    ''' undoes every row already written in this run, and then leaves the method.
    ''' </summary>
    Private Sub btnGuncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuncelle.Click


        ' The backup must exist before the first local write, because DatabaseGeriDondur restores
        ' from exactly this path. Overwrite is True, so a backup left behind by an earlier run is
        ' replaced by the current state. If the copy throws, the method ends here before the
        ' button is disabled.
        System.IO.File.Copy(AppPath() & "DB\solrarex.use", AppPath() & "DB\backup.use", True)
        ' Disabling the button comes before DoEvents. DoEvents handles pending input, and a second
        ' click would otherwise start another update in the middle of this one.
        Me.btnGuncelle.Enabled = False
        Application.DoEvents()

        lblSonucYazisi.Text = "Veri Tabanından veriler okunuyor...." 'Öncelikle guncel veri tabanımızdan bilgileri okuyalumu

        ' Each array starts with one empty slot. The read loops fill slot i and then grow the
        ' array by one, so slot i+1 always exists for the next row. The trim after each loop drops
        ' the spare slot.
        Dim AVQParametreleriArr(0) As String
        Dim AylikNemOranlariArr(0) As String
        Dim AylikOrtGunesIsinimiArr(0) As String
        Dim BinalarArr(0) As String
        Dim BolgeUDegeriArr(0) As String
        Dim IlcelerArr(0) As String
        Dim IllerArr(0) As String
        Dim IsiDirencleriArr(0) As String
        Dim IsiKoprusuYapiDegerleriArr(0) As String
        Dim IsiKoprusuYapilariArr(0) As String
        Dim MalzemelerArr(0) As String
        Dim OrtDisSicakliklarArr(0) As String
        Dim TdYogusmaArr(0) As String
        Dim UKapiArr(0) As String
        Dim UPencereArr(0) As String
        Dim YakitTipleriArr(0) As String
        Dim YogusmaSinirlariArr(0) As String
        ReDim AVQParametreleriArr(0)
        ReDim AylikNemOranlariArr(0)
        ReDim AylikOrtGunesIsinimiArr(0)
        ReDim BinalarArr(0)
        ReDim BolgeUDegeriArr(0)
        ReDim IlcelerArr(0)
        ReDim IllerArr(0)
        ReDim IsiDirencleriArr(0)
        ReDim IsiKoprusuYapiDegerleriArr(0)
        ReDim IsiKoprusuYapilariArr(0)
        ReDim MalzemelerArr(0)
        ReDim OrtDisSicakliklarArr(0)
        ReDim TdYogusmaArr(0)
        ReDim UKapiArr(0)
        ReDim UPencereArr(0)
        ReDim YakitTipleriArr(0)
        ReDim YogusmaSinirlariArr(0)

        ' One DataTable variable is reused for every source table. Each assignment replaces the
        ' previous table, so each array must be filled before the next query.
        Dim dtbl As New DataTable

        ' The reading phase has no Try blocks. An exception here propagates out of the handler
        ' before any local write, with Güncelle still disabled and backup.use left in place.
        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM AVQParametreleri")

        Dim i As Integer

        ' Worked example with 3 rows: the loop fills slots 0 to 2 and grows the array to upper
        ' bound 3. The loop variable ends at 3, and ReDim Preserve to 2 leaves exactly 3 strings.
        ' With 0 rows the loop does not run, the variable stays 0, and ReDim to -1 gives an empty
        ' array, so the write loop below is skipped.
        For i = 0 To dtbl.Rows.Count - 1
            ' Columns are joined in SELECT * order. Every write loop later recovers them by
            ' position after splitting on "|", so index k here must stay column k there. This also
            ' means no column value may itself contain "|".
            AVQParametreleriArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString
            ReDim Preserve AVQParametreleriArr(i + 1)
        Next
        ReDim Preserve AVQParametreleriArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM AylikNemOranlari")

        For i = 0 To dtbl.Rows.Count - 1
            ' Fifteen positions: ID, IlID, IlceID, then the twelve monthly values from position 3
            ' to 14, in the order the write loop maps them to Ocak through Aralik.
            AylikNemOranlariArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString & "|" & dtbl.Rows(i).Item(6).ToString & "|" & dtbl.Rows(i).Item(7).ToString & "|" & dtbl.Rows(i).Item(8).ToString & "|" & dtbl.Rows(i).Item(9).ToString & "|" & dtbl.Rows(i).Item(10).ToString & "|" & dtbl.Rows(i).Item(11).ToString & "|" & dtbl.Rows(i).Item(12).ToString & "|" & dtbl.Rows(i).Item(13).ToString & "|" & dtbl.Rows(i).Item(14).ToString
            ReDim Preserve AylikNemOranlariArr(i + 1)
        Next
        ReDim Preserve AylikNemOranlariArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM AylikOrtGunesIsinimi")

        For i = 0 To dtbl.Rows.Count - 1
            AylikOrtGunesIsinimiArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString
            ReDim Preserve AylikOrtGunesIsinimiArr(i + 1)
        Next
        ReDim Preserve AylikOrtGunesIsinimiArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM Binalar")

        For i = 0 To dtbl.Rows.Count - 1
            ' Four positions: BinaTipID, BinaTipi, Sicaklik, IslikDegeri. The write loop uses
            ' position 0 only as the match key.
            BinalarArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString
            ReDim Preserve BinalarArr(i + 1)
        Next
        ReDim Preserve BinalarArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM BolgeUDegeri")

        For i = 0 To dtbl.Rows.Count - 1
            BolgeUDegeriArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString
            ReDim Preserve BolgeUDegeriArr(i + 1)
        Next
        ReDim Preserve BolgeUDegeriArr(i - 1)


        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM Ilceler")

        For i = 0 To dtbl.Rows.Count - 1
            IlcelerArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString
            ReDim Preserve IlcelerArr(i + 1)
        Next
        ReDim Preserve IlcelerArr(i - 1)


        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM Iller")

        For i = 0 To dtbl.Rows.Count - 1
            ' Only two positions, IlID and Il. The write loop writes both, including the key.
            IllerArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString
            ReDim Preserve IllerArr(i + 1)
        Next
        ReDim Preserve IllerArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM IsiDirencleri")

        For i = 0 To dtbl.Rows.Count - 1
            IsiDirencleriArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString
            ReDim Preserve IsiDirencleriArr(i + 1)
        Next
        ReDim Preserve IsiDirencleriArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM IsiKoprusuYapiDegerleri")

        For i = 0 To dtbl.Rows.Count - 1
            ' Seven positions. Position 1, the structure name, is the match key in the write loop,
            ' not position 0.
            IsiKoprusuYapiDegerleriArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString & "|" & dtbl.Rows(i).Item(6).ToString
            ReDim Preserve IsiKoprusuYapiDegerleriArr(i + 1)
        Next
        ReDim Preserve IsiKoprusuYapiDegerleriArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM IsiKoprusuYapilari")

        For i = 0 To dtbl.Rows.Count - 1
            IsiKoprusuYapilariArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString
            ReDim Preserve IsiKoprusuYapilariArr(i + 1)
        Next
        ReDim Preserve IsiKoprusuYapilariArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM Malzemeler")

        For i = 0 To dtbl.Rows.Count - 1
            ' Nine positions. Positions 4 to 6 are later written as quoted text, not numbers, so
            ' their commas are turned into dots without a parse check.
            MalzemelerArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString & "|" & dtbl.Rows(i).Item(6).ToString & "|" & dtbl.Rows(i).Item(7).ToString & "|" & dtbl.Rows(i).Item(8).ToString
            ReDim Preserve MalzemelerArr(i + 1)
        Next
        ReDim Preserve MalzemelerArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM OrtDisSicakliklar")

        For i = 0 To dtbl.Rows.Count - 1
            OrtDisSicakliklarArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString
            ReDim Preserve OrtDisSicakliklarArr(i + 1)
        Next
        ReDim Preserve OrtDisSicakliklarArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM TdYogusma")

        For i = 0 To dtbl.Rows.Count - 1
            ' Thirteen positions: the region key followed by twelve monthly values.
            TdYogusmaArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString & "|" & dtbl.Rows(i).Item(6).ToString & "|" & dtbl.Rows(i).Item(7).ToString & "|" & dtbl.Rows(i).Item(8).ToString & "|" & dtbl.Rows(i).Item(9).ToString & "|" & dtbl.Rows(i).Item(10).ToString & "|" & dtbl.Rows(i).Item(11).ToString & "|" & dtbl.Rows(i).Item(12).ToString
            ReDim Preserve TdYogusmaArr(i + 1)
        Next
        ReDim Preserve TdYogusmaArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM UKapi")

        For i = 0 To dtbl.Rows.Count - 1
            UKapiArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString
            ReDim Preserve UKapiArr(i + 1)
        Next
        ReDim Preserve UKapiArr(i - 1)


        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM UPencere")

        For i = 0 To dtbl.Rows.Count - 1
            ' Fifteen positions: the window ID, its name, and thirteen numeric glass values.
            UPencereArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString & "|" & dtbl.Rows(i).Item(4).ToString & "|" & dtbl.Rows(i).Item(5).ToString & "|" & dtbl.Rows(i).Item(6).ToString & "|" & dtbl.Rows(i).Item(7).ToString & "|" & dtbl.Rows(i).Item(8).ToString & "|" & dtbl.Rows(i).Item(9).ToString & "|" & dtbl.Rows(i).Item(10).ToString & "|" & dtbl.Rows(i).Item(11).ToString & "|" & dtbl.Rows(i).Item(12).ToString & "|" & dtbl.Rows(i).Item(13).ToString & "|" & dtbl.Rows(i).Item(14).ToString
            ReDim Preserve UPencereArr(i + 1)
        Next
        ReDim Preserve UPencereArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM YakitTipleri")

        For i = 0 To dtbl.Rows.Count - 1
            YakitTipleriArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString & "|" & dtbl.Rows(i).Item(3).ToString
            ReDim Preserve YakitTipleriArr(i + 1)
        Next
        ReDim Preserve YakitTipleriArr(i - 1)

        dtbl = DatasetDondurVT(DBGuncelCumlesiGetir(DosyaYolu), "SELECT * FROM YogusmaSinirlari")

        For i = 0 To dtbl.Rows.Count - 1
            YogusmaSinirlariArr(i) = dtbl.Rows(i).Item(0).ToString & "|" & dtbl.Rows(i).Item(1).ToString & "|" & dtbl.Rows(i).Item(2).ToString
            ReDim Preserve YogusmaSinirlariArr(i + 1)
        Next
        ReDim Preserve YogusmaSinirlariArr(i - 1)

        ' DoEvents is called again after the label change so the new text is painted before the
        ' long write loops keep the UI thread busy.
        Application.DoEvents()
        lblSonucYazisi.Text = "Veri okuma işlemi tamamlandı. Guncelleme yapılıyor...." ' Okuma işlemi tamamlandı, Simdi guncelleme işlemine başlacak fonksiyon
        Application.DoEvents()

        Dim Kes As String = ""
        Dim Bol() As String = Split(DosyaYolu, "\")
        For i = 0 To UBound(Bol) - 1
            Kes = Kes & Bol(i) & "\"  '' Sadece dosya adresi alındı dosya adına islem buradan yapılacak
        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Hesaplama Verileri Aktarılıyor..."
        ' The write pattern for the insert-or-update tables: check whether the key exists locally,
        ' insert if the lookup returns "", otherwise update. UBound of an empty array is -1, so an
        ' empty source table produces no writes.
        For i = 0 To UBound(AVQParametreleriArr)  '' AVQParametreleri 

            Dim Sonuc As String = ""
            ' The key conversion and the lookup sit outside the Try blocks. A key that CInt cannot
            ' convert, or a failing lookup, propagates from here without calling
            ' DatabaseGeriDondur.
            Dim SQLCumlesi As String = "SELECT ID FROM AVQParametreleri WHERE ID=" & CInt(Strings.Split(AVQParametreleriArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            ' An empty scalar result is read as "no local row with this key".
            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' The insert does not write ID. The source ID is used only for the existence
                    ' check, so the new local row's ID is not taken from the source. Building the
                    ' statement has its own Try, which shows the full exception text, so a
                    ' SayiDegeri or CInt failure on bad data can be told apart from a failed
                    ' write.
                    SQLCumlesi = "INSERT INTO AVQParametreleri (BolgeNo,Parametre1,Parametre2,BaglantiIliskisi,FormulID) VALUES (" & SayiDegeri(Strings.Split(AVQParametreleriArr(i), "|")(1)) & "," & SayiDegeri(Strings.Split(AVQParametreleriArr(i), "|")(2)) & "," & SayiDegeri(Strings.Split(AVQParametreleriArr(i), "|")(3)) & ",'" & MetinDegeri(Strings.Split(AVQParametreleriArr(i), "|")(4)) & "'," & CInt(Strings.Split(AVQParametreleriArr(i), "|")(5)) & ")"
                Catch ex As Exception
                    MessageBox.Show(ex.ToString, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    ' Every failure path in the write phase follows the same order: tell the user,
                    ' restore the whole file from the backup made at the start, then leave. Rows
                    ' already written in earlier loops are undone by the restore, not one by one.
                    DatabaseGeriDondur()
                    Exit Sub
                End Try
                Try
                    ' Executing the statement is kept separate from building it, so this message
                    ' can name the table being written.
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı. (Tablo : ArrAVQParametreleri)", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    ' Overwrites all five data columns of the local row with the matching ID. Each
                    ' value goes through the same conversions as the insert, so the same input
                    ' either passes in both branches or fails in both.
                    SQLCumlesi = "UPDATE AVQParametreleri SET BolgeNo =" & SayiDegeri(Strings.Split(AVQParametreleriArr(i), "|")(1)) & ", Parametre1 =" & SayiDegeri(Strings.Split(AVQParametreleriArr(i), "|")(2)) & ", Parametre2 =" & SayiDegeri(Strings.Split(AVQParametreleriArr(i), "|")(3)) & ", BaglantiIliskisi='" & MetinDegeri(Strings.Split(AVQParametreleriArr(i), "|")(4)) & "', FormulID=" & CInt(Strings.Split(AVQParametreleriArr(i), "|")(5)) & " WHERE ID =" & CInt(Strings.Split(AVQParametreleriArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If


        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "İlçelere Göre Nem Oranı Verileri Yükleniyor..."


        ' The existence check selects IlID but matches on ID. Only whether the result is empty
        ' matters here, not the value returned.
        For i = 0 To UBound(AylikNemOranlariArr)  '' AylikNemOranları

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT IlID FROM AylikNemOranlari WHERE ID=" & CInt(Strings.Split(AylikNemOranlariArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' IlID and IlceID go through CInt, and the twelve monthly values go through
                    ' SayiDegeri. A single empty month therefore fails the row and triggers the
                    ' full restore.
                    SQLCumlesi = "INSERT INTO AylikNemOranlari (IlID,IlceID,Ocak,Subat,Mart,Nisan,Mayis,Haziran,Temmuz,Agustos,Eylul,Ekim,Kasim,Aralik) VALUES (" & CInt(Strings.Split(AylikNemOranlariArr(i), "|")(1)) & "," & CInt(Strings.Split(AylikNemOranlariArr(i), "|")(2)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(3)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(4)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(5)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(6)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(7)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(8)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(9)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(10)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(11)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(12)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(13)) & "," & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(14)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    ' The WHERE clause uses the source ID at position 0, which the SET list does
                    ' not write, so the row's key stays as it is.
                    SQLCumlesi = "UPDATE AylikNemOranlari SET IlID =" & CInt(Strings.Split(AylikNemOranlariArr(i), "|")(1)) & ", IlceID =" & CInt(Strings.Split(AylikNemOranlariArr(i), "|")(2)) & ", Ocak =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(3)) & ", Subat =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(4)) & ", Mart =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(5)) & ", Nisan =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(6)) & ", Mayis =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(7)) & ", Haziran =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(8)) & ", Temmuz =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(9)) & ", Agustos =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(10)) & ", Eylul =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(11)) & ", Ekim =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(12)) & ", Kasim =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(13)) & ", Aralik =" & SayiDegeri(Strings.Split(AylikNemOranlariArr(i), "|")(14)) & " WHERE ID =" & CInt(Strings.Split(AylikNemOranlariArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If


        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Güneş enerjisi kazanım değerleri aktarılıyor...."
        ' One statement variable is shared by the update-only loops. Each iteration overwrites it
        ' before running it.
        Dim SQLSorgusu As String

        ' An update-only table: nothing is inserted. A source row whose OrtGunesIsinimiID has no
        ' local match produces an UPDATE that matches no row, so the local table only gets values
        ' for keys it already has.
        For i = 0 To UBound(AylikOrtGunesIsinimiArr)  '' Aylık Ortalama Gunes Isınım

            Try
                ' Aylar is written as quoted text, but its commas are first turned into dots like
                ' a number's would be. The three radiation values are numeric literals checked by
                ' SayiDegeri.
                SQLSorgusu = "UPDATE AylikOrtGunesIsinimi SET Aylar ='" & MetinDegeri(Replace(Strings.Split(AylikOrtGunesIsinimiArr(i), "|")(1), ",", ".")) & "', Iguney =" & SayiDegeri(Strings.Split(AylikOrtGunesIsinimiArr(i), "|")(2)) & ", Ikuzey=" & SayiDegeri(Strings.Split(AylikOrtGunesIsinimiArr(i), "|")(3)) & ", Ibati_dogu=" & SayiDegeri(Strings.Split(AylikOrtGunesIsinimiArr(i), "|")(4)) & " WHERE OrtGunesIsinimiID =" & CInt(Strings.Split(AylikOrtGunesIsinimiArr(i), "|")(0))
                NonQueryTxt(BaglantiCumlesiGetir, SQLSorgusu)
            Catch ex As Exception
                MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                DatabaseGeriDondur()
                Exit Sub
            End Try

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Bina Tür Bilgileri Yükleniyor..."


        ' Binalar is matched on BinaTipID. Sicaklik and IslikDegeri pass through CInt, so they are
        ' written as whole numbers, not through SayiDegeri.
        For i = 0 To UBound(BinalarArr)  '' Binalar

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT BinaTipID FROM Binalar WHERE BinaTipID=" & CInt(Strings.Split(BinalarArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' As with AVQParametreleri, the source key is not written on insert. It serves
                    ' only to decide between insert and update.
                    SQLCumlesi = "INSERT INTO Binalar (BinaTipi,Sicaklik,IslikDegeri) VALUES ('" & MetinDegeri(Strings.Split(BinalarArr(i), "|")(1)) & "'," & CInt(Strings.Split(BinalarArr(i), "|")(2)) & "," & CInt(Strings.Split(BinalarArr(i), "|")(3)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE Binalar SET BinaTipi ='" & MetinDegeri(Strings.Split(BinalarArr(i), "|")(1)) & "', Sicaklik =" & CInt(Strings.Split(BinalarArr(i), "|")(2)) & ", IslikDegeri =" & CInt(Strings.Split(BinalarArr(i), "|")(3)) & " WHERE BinaTipID =" & CInt(Strings.Split(BinalarArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Bölgelere Ait  Öngörülen U Değerleri Aktarılıyor..."

        ' BolgeUDegeri is matched on BolgeID, and the existence check selects UTaban. Unlike the
        ' ID-keyed tables above, the insert writes BolgeID itself, so the local key equals the
        ' source key.
        For i = 0 To UBound(BolgeUDegeriArr)  '' BolgeUDegeri 

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT UTaban FROM BolgeUDegeri WHERE BolgeID=" & CInt(Strings.Split(BolgeUDegeriArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' All five positions, including the key, go through SayiDegeri. A key such as
                    ' "3" passes through unchanged, and an empty U value fails the row.
                    SQLCumlesi = "INSERT INTO BolgeUDegeri (BolgeID,Ud,Up,UTavan,UTaban) VALUES (" & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(0)) & "," & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(1)) & "," & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(2)) & "," & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(3)) & "," & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(4)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE BolgeUDegeri SET BolgeID =" & CDbl(Strings.Split(BolgeUDegeriArr(i), "|")(0)) & ", Ud =" & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(1)) & ", Up =" & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(2)) & ", UTavan =" & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(3)) & ", UTaban =" & SayiDegeri(Strings.Split(BolgeUDegeriArr(i), "|")(4)) & " WHERE BolgeID =" & CInt(Strings.Split(BolgeUDegeriArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "İlçe Verileri Yükleniyor..."


        ' Ilceler is matched on IlceID at position 0. The insert omits IlceID and writes IlID
        ' through SayiDegeri, not CInt.
        For i = 0 To UBound(IlcelerArr)  '' Ilceler

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT IlceID FROM Ilceler WHERE IlceID=" & CInt(Strings.Split(IlcelerArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    SQLCumlesi = "INSERT INTO Ilceler (IlID,IlceAdi,Bolge) VALUES (" & SayiDegeri(Strings.Split(IlcelerArr(i), "|")(1)) & ",'" & MetinDegeri(Strings.Split(IlcelerArr(i), "|")(2)) & "'," & CInt(Strings.Split(IlcelerArr(i), "|")(3)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE Ilceler SET IlID =" & SayiDegeri(Strings.Split(IlcelerArr(i), "|")(1)) & ", IlceAdi ='" & MetinDegeri(Strings.Split(IlcelerArr(i), "|")(2)) & "', Bolge =" & CInt(Strings.Split(IlcelerArr(i), "|")(3)) & " WHERE IlceID =" & CInt(Strings.Split(IlcelerArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "İl Verileri Yükleniyor..."

        ' Iller is matched on IlID. Here the insert writes IlID explicitly, so a newly added
        ' province keeps the source's key.
        For i = 0 To UBound(IllerArr)  '' Iller

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT IlID FROM Iller WHERE IlID=" & CInt(Strings.Split(IllerArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    SQLCumlesi = "INSERT INTO Iller (IlID,Il) VALUES (" & CInt(Strings.Split(IllerArr(i), "|")(0)) & ",'" & MetinDegeri(Strings.Split(IllerArr(i), "|")(1)) & "')"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    ' IlID is set to the same value the WHERE clause matches, so only the name
                    ' really changes.
                    SQLCumlesi = "UPDATE Iller SET IlID =" & CInt(Strings.Split(IllerArr(i), "|")(0)) & ", Il ='" & MetinDegeri(Strings.Split(IllerArr(i), "|")(1)) & "' WHERE IlID =" & CInt(Strings.Split(IllerArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Yuzeysel Isı İletim Dirençleri (İç/Dış)(Yapı Türleri İçin) Yukleniyor..."

        ' Update-only, matched on SiraNo. SiraNo is also rewritten with its own value, and source
        ' rows with no local SiraNo are not added.
        For i = 0 To UBound(IsiDirencleriArr)  '' IsiDirencleri Degiştirilecek

            Try
                ' YapiBileseni and YapiBilesenTipi are quoted text, while AI and AD must parse
                ' through SayiDegeri.
                SQLSorgusu = "UPDATE IsiDirencleri SET SiraNo=" & CInt(Strings.Split(IsiDirencleriArr(i), "|")(0)) & ", YapiBileseni ='" & MetinDegeri(Strings.Split(IsiDirencleriArr(i), "|")(1)) & "', YapiBilesenTipi ='" & MetinDegeri(Strings.Split(IsiDirencleriArr(i), "|")(2)) & "', AI =" & SayiDegeri(Strings.Split(IsiDirencleriArr(i), "|")(3)) & ", AD =" & SayiDegeri(Strings.Split(IsiDirencleriArr(i), "|")(4)) & " WHERE SiraNo =" & CInt(Strings.Split(IsiDirencleriArr(i), "|")(0))
                NonQueryTxt(BaglantiCumlesiGetir, SQLSorgusu)
            Catch ex As Exception
                MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                DatabaseGeriDondur()
                Exit Sub
            End Try

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Isı Köprüsü Verileri Yükleniyor..."

        ' This table is matched on the structure name at position 1, not a numeric ID. The name is
        ' escaped the same way in the lookup and in the WHERE clause. A name changed in the source
        ' therefore counts as a new row, and the row with the old name stays in place.
        For i = 0 To UBound(IsiKoprusuYapiDegerleriArr)  '' IsiKoprusuYapiDegerleri

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT YapiAdi FROM IsiKoprusuYapiDegerleri WHERE YapiAdi='" & MetinDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(1)) & "'"
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' The insert writes IsiID from position 0 as well as the name. The three W
                    ' values and OrderID must be numeric.
                    SQLCumlesi = "INSERT INTO IsiKoprusuYapiDegerleri (IsiID,YapiAdi,ResimAdi,WiDegeri,WeDegeri,WioDegeri,OrderID) VALUES (" & CInt(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(0)) & ",'" & MetinDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(1)) & "','" & MetinDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(2)) & "'," & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(3)) & "," & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(4)) & "," & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(5)) & "," & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(6)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE IsiKoprusuYapiDegerleri SET IsiID =" & CInt(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(0)) & ", YapiAdi ='" & MetinDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(1)) & "', ResimAdi ='" & MetinDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(2)) & "', WiDegeri =" & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(3)) & ", WeDegeri =" & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(4)) & ", WioDegeri =" & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(5)) & ", OrderID =" & SayiDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(6)) & " WHERE YapiAdi ='" & MetinDegeri(Strings.Split(IsiKoprusuYapiDegerleriArr(i), "|")(1)) & "'"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next


        ' Matched on IsiKoprusu_ID. The insert writes only YapiAdi and KlasorYolu, so the local ID
        ' of a new row is not taken from the source. No progress label is set for this loop, so
        ' the previous heat-bridge text stays on screen.
        For i = 0 To UBound(IsiKoprusuYapilariArr)  '' IsiKoprusuYapilari

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT IsiKoprusu_ID FROM IsiKoprusuYapilari WHERE IsiKoprusu_ID =" & CInt(Strings.Split(IsiKoprusuYapilariArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    SQLCumlesi = "INSERT INTO IsiKoprusuYapilari (YapiAdi,KlasorYolu) VALUES ('" & MetinDegeri(Strings.Split(IsiKoprusuYapilariArr(i), "|")(1)) & "','" & MetinDegeri(Strings.Split(IsiKoprusuYapilariArr(i), "|")(2)) & "')"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE IsiKoprusuYapilari SET YapiAdi ='" & MetinDegeri(Strings.Split(IsiKoprusuYapilariArr(i), "|")(1)) & "', KlasorYolu ='" & MetinDegeri(Strings.Split(IsiKoprusuYapilariArr(i), "|")(2)) & "' WHERE IsiKoprusu_ID =" & CInt(Strings.Split(IsiKoprusuYapilariArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Malzeme Verileri Yükleniyor..."


        For i = 0 To UBound(MalzemelerArr)  '' Malzemeler

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT MalzemeID FROM Malzemeler WHERE MalzemeID=" & CInt(Strings.Split(MalzemelerArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' Ad has its single quotes removed, not doubled, so O'Neil is stored as ONeil.
                    ' BirimHacim, Iletkenlik and DifFaktoru are written as quoted text after
                    ' comma-to-dot replacement, with no numeric check. Only OrderColumn goes
                    ' through SayiDegeri, and KokID and Cesit through CInt.
                    SQLCumlesi = "INSERT INTO Malzemeler (KokID,Cesit,Ad,BirimHacim,Iletkenlik,DifFaktoru,Kod,OrderColumn) VALUES (" & CInt(Strings.Split(MalzemelerArr(i), "|")(1)) & "," & CInt(Strings.Split(MalzemelerArr(i), "|")(2)) & ",'" & Replace(Strings.Split(MalzemelerArr(i), "|")(3), "'", "") & "','" & MetinDegeri(Replace(Strings.Split(MalzemelerArr(i), "|")(4), ",", ".")) & "','" & MetinDegeri(Replace(Strings.Split(MalzemelerArr(i), "|")(5), ",", ".")) & "','" & MetinDegeri(Replace(Strings.Split(MalzemelerArr(i), "|")(6), ",", ".")) & "','" & MetinDegeri(Strings.Split(MalzemelerArr(i), "|")(7)) & "'," & SayiDegeri(Strings.Split(MalzemelerArr(i), "|")(8)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    ' The update applies the same per-column treatment as the insert, so whether a
                    ' row is new or existing does not change how its values are stored.
                    SQLCumlesi = "UPDATE Malzemeler SET KokID =" & CInt(Strings.Split(MalzemelerArr(i), "|")(1)) & ", Cesit  =" & CInt(Strings.Split(MalzemelerArr(i), "|")(2)) & ", Ad ='" & Replace(Strings.Split(MalzemelerArr(i), "|")(3), "'", "") & "', BirimHacim ='" & MetinDegeri(Replace(Strings.Split(MalzemelerArr(i), "|")(4), ",", ".")) & "', Iletkenlik ='" & MetinDegeri(Replace(Strings.Split(MalzemelerArr(i), "|")(5), ",", ".")) & "', DifFaktoru ='" & MetinDegeri(Replace(Strings.Split(MalzemelerArr(i), "|")(6), ",", ".")) & "', Kod ='" & MetinDegeri(Strings.Split(MalzemelerArr(i), "|")(7)) & "', OrderColumn =" & SayiDegeri(Strings.Split(MalzemelerArr(i), "|")(8)) & " WHERE MalzemeID =" & CInt(Strings.Split(MalzemelerArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Dış Sıcaklık Verileri Yükleniyor..."

        ' Update-only, matched on ID. Ay is text, and the four region temperatures must be
        ' numeric.
        For i = 0 To UBound(OrtDisSicakliklarArr)  '' OrtDisSicakliklar

            Try
                SQLSorgusu = "UPDATE OrtDisSicakliklar SET Ay ='" & MetinDegeri(Strings.Split(OrtDisSicakliklarArr(i), "|")(1)) & "', Bolge1 =" & SayiDegeri(Strings.Split(OrtDisSicakliklarArr(i), "|")(2)) & ", Bolge2 =" & SayiDegeri(Strings.Split(OrtDisSicakliklarArr(i), "|")(3)) & ", Bolge3 =" & SayiDegeri(Strings.Split(OrtDisSicakliklarArr(i), "|")(4)) & ", Bolge4 =" & SayiDegeri(Strings.Split(OrtDisSicakliklarArr(i), "|")(5)) & " WHERE ID =" & CInt(Strings.Split(OrtDisSicakliklarArr(i), "|")(0))
                NonQueryTxt(BaglantiCumlesiGetir, SQLSorgusu)
            Catch ex As Exception
                MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                DatabaseGeriDondur()
                Exit Sub
            End Try

        Next

        ' Update-only, matched on BolgeID at position 0, which is also written back unchanged.
        ' Positions 1 to 12 map to Ocak through Aralik. The label is not changed here, so it still
        ' shows the outdoor-temperature text.
        For i = 0 To UBound(TdYogusmaArr)  '' TdYogusma

            Try
                SQLSorgusu = "UPDATE TdYogusma SET BolgeID =" & CInt(Strings.Split(TdYogusmaArr(i), "|")(0)) & ", Ocak =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(1)) & ", Subat =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(2)) & ", Mart =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(3)) & ", Nisan =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(4)) & ", Mayis =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(5)) & ", Haziran =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(6)) & ", Temmuz =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(7)) & ", Agustos =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(8)) & ", Eylul =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(9)) & ", Ekim =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(10)) & ", Kasim =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(11)) & ", Aralik =" & SayiDegeri(Strings.Split(TdYogusmaArr(i), "|")(12)) & " WHERE BolgeID =" & CInt(Strings.Split(TdYogusmaArr(i), "|")(0))
                NonQueryTxt(BaglantiCumlesiGetir, SQLSorgusu)
            Catch ex As Exception
                MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                DatabaseGeriDondur()
                Exit Sub
            End Try

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Kapı Bilgileri Yükleniyor..."

        ' UKapi is matched on KapiID. The insert omits the key and writes the name and the numeric
        ' U value.
        For i = 0 To UBound(UKapiArr)  '' UKapi

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT KapiID FROM UKapi WHERE KapiID=" & CInt(Strings.Split(UKapiArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    SQLCumlesi = "INSERT INTO UKapi (KapiAdi,UKapi) VALUES ('" & MetinDegeri(Strings.Split(UKapiArr(i), "|")(1)) & "'," & SayiDegeri(Strings.Split(UKapiArr(i), "|")(2)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE UKapi SET KapiAdi ='" & MetinDegeri(Strings.Split(UKapiArr(i), "|")(1)) & "', UKapi =" & SayiDegeri(Strings.Split(UKapiArr(i), "|")(2)) & " WHERE KapiID =" & CInt(Strings.Split(UKapiArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Pencere Bilgileri Yükleniyor...."

        ' UPencere is matched on PencereID. Positions 2 to 14 fill TekCam and the twelve Camlar
        ' columns, in the column order listed in the statement, and every one must pass
        ' SayiDegeri.
        For i = 0 To UBound(UPencereArr)  '' UPencere

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT PencereID FROM UPencere WHERE PencereID=" & CInt(Strings.Split(UPencereArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    SQLCumlesi = "INSERT INTO UPencere (Ad,TekCam,Camlar_9,Camlar_12,Camlar_16,Camlar1_9,Camlar1_12,Camlar1_16,Camlar2_9,Camlar2_12,Camlar2_16,Camlar3_9,Camlar3_12,Camlar3_16) VALUES ('" & MetinDegeri(Strings.Split(UPencereArr(i), "|")(1)) & "'," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(2)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(3)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(4)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(5)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(6)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(7)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(8)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(9)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(10)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(11)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(12)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(13)) & "," & SayiDegeri(Strings.Split(UPencereArr(i), "|")(14)) & ")"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    SQLCumlesi = "UPDATE UPencere SET Ad ='" & MetinDegeri(Strings.Split(UPencereArr(i), "|")(1)) & "', TekCam =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(2)) & ", Camlar_9 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(3)) & ", Camlar_12 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(4)) & ", Camlar_16 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(5)) & ", Camlar1_9 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(6)) & ", Camlar1_12 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(7)) & ", Camlar1_16 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(8)) & ", Camlar2_9 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(9)) & ", Camlar2_12 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(10)) & ", Camlar2_16 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(11)) & ", Camlar3_9 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(12)) & ", Camlar3_12 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(13)) & ", Camlar3_16 =" & SayiDegeri(Strings.Split(UPencereArr(i), "|")(14)) & " WHERE PencereID =" & CInt(Strings.Split(UPencereArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Yakıt Türleri Yükleniyor..."

        For i = 0 To UBound(YakitTipleriArr)  '' YakitTipleri

            Dim Sonuc As String = ""
            Dim SQLCumlesi As String = "SELECT YakitID FROM YakitTipleri WHERE YakitID=" & CInt(Strings.Split(YakitTipleriArr(i), "|")(0))
            Sonuc = ScalarDondurTxt(BaglantiCumlesiGetir, SQLCumlesi)

            If Sonuc = "" Then ' Veri yoksa insert atılacak

                Try
                    ' KazanVerimi and AltIsilDegeri are written as quoted text with no comma
                    ' conversion, so the decimal separator is stored exactly as read from the
                    ' source.
                    SQLCumlesi = "INSERT INTO YakitTipleri (YakitTipi,KazanVerimi,AltIsilDegeri) VALUES ('" & MetinDegeri(Strings.Split(YakitTipleriArr(i), "|")(1)) & "','" & MetinDegeri(Strings.Split(YakitTipleriArr(i), "|")(2)) & "','" & MetinDegeri(Strings.Split(YakitTipleriArr(i), "|")(3)) & "')"
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellenmesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            Else ' Veri varsa Update atılacak

                Try
                    ' The SET list names AltIsilDegeri before KazanVerimi, but the positions used
                    ' (3 and 2) match the insert's mapping, so both branches store the same column
                    ' values.
                    SQLCumlesi = "UPDATE YakitTipleri SET YakitTipi ='" & MetinDegeri(Strings.Split(YakitTipleriArr(i), "|")(1)) & "', AltIsilDegeri ='" & MetinDegeri(Strings.Split(YakitTipleriArr(i), "|")(3)) & "', KazanVerimi ='" & MetinDegeri(Strings.Split(YakitTipleriArr(i), "|")(2)) & "' WHERE YakitID =" & CInt(Strings.Split(YakitTipleriArr(i), "|")(0))
                    NonQueryTxt(BaglantiCumlesiGetir, SQLCumlesi)
                Catch ex As Exception
                    MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                    DatabaseGeriDondur()
                    Exit Sub
                End Try

            End If

        Next

        Application.DoEvents()
        lblSonucYazisi.Text = "Yoğuşma Sınır Değerleri Yükleniyor..."

        ' The last update-only table, matched on ID. Ti and Nem must both parse as numbers.
        For i = 0 To UBound(YogusmaSinirlariArr)  '' YogusmaSinirlari

            Try
                SQLSorgusu = "UPDATE YogusmaSinirlari SET Ti =" & SayiDegeri(Strings.Split(YogusmaSinirlariArr(i), "|")(1)) & ", Nem =" & SayiDegeri(Strings.Split(YogusmaSinirlariArr(i), "|")(2)) & " WHERE ID =" & CInt(Strings.Split(YogusmaSinirlariArr(i), "|")(0))
                NonQueryTxt(BaglantiCumlesiGetir, SQLSorgusu)
            Catch ex As Exception
                MessageBox.Show("Veri güncellemesi sırasında bir sorun çıktı işlem tamamlanamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                DatabaseGeriDondur()
                Exit Sub
            End Try

        Next

        ' Reached only when every loop finished without a failure, so the backup is no longer
        ' needed. An error during this delete is ignored, so a backup that cannot be removed does
        ' not turn a completed update into a reported failure.
        Try
            System.IO.File.Delete(AppPath() & "DB\backup.use")
        Catch ex As Exception

        End Try

        lblSonucYazisi.Text = "Güncellme işlemi tamamlandı. Formu kapatabilirsiniz."
        ' Re-enabled with DosyaYolu unchanged, so pressing Güncelle again repeats the same update
        ' from the same file.
        Me.btnGuncelle.Enabled = True

    End Sub

    ''' <summary>
    ''' Restores the local database from the copy made at the start of btnGuncelle_Click. The steps
    ''' run in order: delete the main file, copy the backup over it, delete the backup. The first
    ''' step that throws skips the rest, and the user is told that the restore did not complete.
    ''' Only a completed restore enables Güncelle again.
    ''' </summary>
    Public Sub DatabaseGeriDondur()

        ' These paths must match the ones used for the backup copy in btnGuncelle_Click. That copy
        ' is the only file this method restores from.
        Dim AnaDosyaAdresi As String = AppPath() & "DB\solrarex.use"
        Dim YedekDosyaAdresi As String = AppPath() & "DB\backup.use"

        Try
            System.IO.File.Delete(AnaDosyaAdresi)
            ' Overwrite is True, but the main file has just been deleted, so the copy recreates it
            ' rather than replacing it.
            System.IO.File.Copy(YedekDosyaAdresi, AnaDosyaAdresi, True)
            System.IO.File.Delete(YedekDosyaAdresi)
            Me.btnGuncelle.Enabled = True
        Catch ex As Exception
            ' Any step that throws leaves the backup on disk, because the final delete has not run
            ' or is the step that failed. The message shows its path so the user can find the
            ' file, and Güncelle stays disabled.
            MessageBox.Show("Veri tabanı geri yüklenemedi. Yedek dosya: " & YedekDosyaAdresi & vbCrLf & ex.Message, "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub


End Class
