' Holds the program's shared helpers for reading and writing its database and for reshaping number
' strings. Most methods build an SQL string, get the connection string from
' IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, and pass both to OleDBHelper. They return
' the first table of the resulting DataSet, a single scalar value, or nothing for inserts, updates
' and deletes. The class has no fields, so no state is shared and the methods can be called in any
' order. A few methods work only in memory: MalzemeDegerleriGetir filters a table the caller
' already holds, and RakamYuvarla, RakamYuvarlaNemOranlarIcin and FormatAyarla work on number
' strings.
Imports Valtevan.DBI
''' <summary>
''' Every member is Shared and there are no fields, so callers use the class name directly and never
''' create an instance.
''' </summary>
Public Class TanimFonksiyonlari


     ''' <summary>
     ''' Returns the application domain's base directory, so the result does not depend on the
     ''' process's current working directory.
     ''' </summary>
     Public Shared Function AppPath() As String
        Return System.AppDomain.CurrentDomain.BaseDirectory()
    End Function

    Public Shared Function IlleriGetir() As DataTable
        ' Returns every row of Iller, sorted by the Il column.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM Iller ORDER BY Il").Tables(0)
    End Function

    ''' <summary>
    ''' Returns the districts of one province; IlID is passed as a value for the ? placeholder
    ''' instead of being pasted into the SQL text.
    ''' </summary>
    Public Shared Function IlceleriGetir(ByVal IlID As Integer) As DataTable
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM Ilceler WHERE IlID=?", IlID).Tables(0)
    End Function

    Public Shared Function BolgeGetir(ByVal Ilce_ID As Integer) As Integer
        ' The SQL holds Ilce_ID as a number, and the Object that ExecuteScalar returns is
        ' converted to Integer on return.
        Dim str As String = "SELECT Bolge FROM Ilceler WHERE IlceID=" & Ilce_ID
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str)
    End Function

    Public Shared Function UnvanGetir() As DataTable
        Dim strSQL As String = "SELECT * FROM Unvanlar"

        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function
  
    Public Shared Function KurumlariGetir() As DataTable
        Dim strSQL As String = "SELECT * FROM Kurumlar"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    Public Shared Function KapiUGetir() As DataTable
        Dim strSQL As String = "SELECT * FROM UKapi"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    Public Shared Function PencereUDegerleri() As DataTable
        ' Because the columns are listed by name, the table always has these ten columns in this
        ' order, with its rows in PencereID order.
        Dim strSQL As String = "SELECT Ad,TekCam,Cift_6,Cift_9,Cift_12,Cift_16,CiftL_6,CiftL_9,CiftL_12,CiftL_16 FROM UPencere Order By PencereID"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    Public Shared Function MalzemeListesi() As DataTable                    'MALZEMELER
        ' Rows come sorted by OrderColumn, which is also the last of the nine columns that
        ' MalzemeDegerleriGetir defines.
        Dim strSQL As String = "SELECT * FROM Malzemeler Order By OrderColumn"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    ''' <summary>
    ''' Copies the rows of dt whose KokID equals the argument into a new table with a fixed
    ''' nine-column schema. dt is only read. If no row matches, the result has the schema but no
    ''' rows.
    ''' </summary>
    Public Shared Function MalzemeDegerleriGetir(ByVal dt As DataTable, ByVal KokID As Integer) As DataTable
        Dim dtTemp As New DataTable
        Dim MalzemeID As DataColumn
        Dim KokID_ As DataColumn
        Dim Cesit As DataColumn
        Dim Ad As DataColumn
        Dim BirimHacim As DataColumn
        Dim Iletkenlik As DataColumn
        Dim DifFaktoru As DataColumn
        Dim Kod As DataColumn
        Dim OrderColumn As DataColumn

        MalzemeID = New DataColumn("MalzemeID")
        MalzemeID.AutoIncrement = True                   'Auto artan kolon yapısı
        ' MalzemeID, KokID, Cesit and OrderColumn are typed Int64.
        MalzemeID.DataType = System.Type.GetType("System.Int64")
        dtTemp.Columns.Add(MalzemeID)

        KokID_ = New DataColumn("KokID")
        KokID_.DataType = System.Type.GetType("System.Int64")
        dtTemp.Columns.Add(KokID_)

        Cesit = New DataColumn("Cesit")
        Cesit.DataType = System.Type.GetType("System.Int64")
        dtTemp.Columns.Add(Cesit)

        Ad = New DataColumn("Ad")
        Ad.DataType = System.Type.GetType("System.String")
        dtTemp.Columns.Add(Ad)

        BirimHacim = New DataColumn("BirimHacim")
        ' BirimHacim, Iletkenlik, DifFaktoru and Kod are typed String, so values copied into them
        ' are stored as text and must be parsed before any arithmetic.
        BirimHacim.DataType = System.Type.GetType("System.String")
        dtTemp.Columns.Add(BirimHacim)

        Iletkenlik = New DataColumn("Iletkenlik")
        Iletkenlik.DataType = System.Type.GetType("System.String")
        dtTemp.Columns.Add(Iletkenlik)

        DifFaktoru = New DataColumn("DifFaktoru")
        DifFaktoru.DataType = System.Type.GetType("System.String")
        dtTemp.Columns.Add(DifFaktoru)

        Kod = New DataColumn("Kod")
        Kod.DataType = System.Type.GetType("System.String")
        dtTemp.Columns.Add(Kod)

        OrderColumn = New DataColumn("OrderColumn")
        OrderColumn.DataType = System.Type.GetType("System.Int64")
        dtTemp.Columns.Add(OrderColumn)

        ' The filter text is built from the number, so KokID 7 becomes "KokID =7". Clone copies
        ' the array of matching rows. Each ItemArray is added by position, so dt's columns must
        ' come in the same order as the nine defined above. A source row with more values than
        ' nine raises an exception.
        For Each Row As DataRow In dt.Select("KokID =" & KokID).Clone
            dtTemp.Rows.Add(Row.ItemArray)
        Next
        Return dtTemp
    End Function
    ''''''''''''''''''''''''''''BİLEŞEN LİSTESİ'''''''''''''''''''''''

    Public Shared Function BilesenListesiGetir() As DataTable
        ' DISTINCT gives one row per saved name, however many component rows share that name.
        Dim str As String = "SELECT DISTINCT KayitAdi FROM BilesenListesi"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str).Tables(0)
    End Function

    Public Shared Function BilesenListele(ByVal KayitAd As String) As DataTable
        ' Single quotes in the name are doubled so the value stays inside the SQL literal, so a'b
        ' becomes 'a''b'. The four columns come back in the order DM, Bilesen, Lamda, U.
        Dim str As String = "SELECT DM,Bilesen,Lamda,U FROM BilesenListesi WHERE KayitAdi='" & Replace(KayitAd, "'", "''") & "'"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str).Tables(0)
    End Function

    Public Shared Function BilesenSil(ByVal KayitAd As String)
        ' Deletes every row that has this KayitAdi, so it removes a whole saved list in one
        ' statement.
        Dim str As String = "DELETE FROM BilesenListesi WHERE KayitAdi='" & Replace(KayitAd, "'", "''") & "'"
        OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str)

    End Function


    Public Shared Function BinaTipGetir() As DataTable
        ' Returns every building type, sorted by BinaTipi.
        Dim strSQL As String = "SELECT * FROM Binalar Order By BinaTipi"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    Public Shared Function AIDGetir(ByVal ID As Integer) As DataTable
        ' ID goes into the SQL as a bare number and is matched against SiraNo.
        Dim strSQL As String = "SELECT AI,AD FROM IsiDirencleri WHERE SiraNo =" & ID
        strSQL = Trim(strSQL)
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function
    Public Shared Function YakitTipGetir() As DataTable
        Dim strSQL As String = "SELECT YakitTipi,KazanVerimi,AltIsilDegeri FROM YakitTipleri"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function
    Public Shared Function EnflasyonOranGetir() As DataTable
        Dim strSQL As String = "SELECT Tipi,Degeri FROM Enflasyon"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    ''' <summary>
    ''' frm is untyped, so Top and Left are resolved by late binding at run time, and any object
    ''' with those two properties can be passed. Setting both to 0 moves it to the top-left corner.
    ''' </summary>
    Public Shared Function SetFormPosition(ByVal frm)
        frm.Top = 0
        frm.Left = 0
    End Function

    Public Shared Function IslikDegeriBul(ByVal str As String) As Integer
        Dim mydt As New DataTable
        mydt.Columns.Add("IslikDegeri", System.Type.GetType("System.Int64"))
        ' Looks up IslikDegeri for one building type. The query result replaces the table created
        ' above.
        mydt = OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT IslikDegeri FROM Binalar Where BinaTipi='" & Replace(str, "'", "''") & "'").Tables(0)
        ' Only the first row is read. If no building type matches, Rows(0) throws, and the
        ' exception reaches the caller. The value is converted to Integer.
        Dim SonDeger As Integer = mydt.Rows(0).Item("IslikDegeri")
        mydt = Nothing
        Return SonDeger
    End Function

    Public Shared Function ProjeAdlariniGetir() As DataTable
        Dim strSQL As String = "SELECT ProjeAdi FROM Proje Order By ProjeId ASC"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, strSQL).Tables(0)
    End Function

    Public Shared Function ProjeIDGetir(ByVal txt As String) As Integer
        ' The project name is matched exactly as text after its quotes are doubled, and the scalar
        ' is converted to Integer on return.
        Dim str As String = "SELECT ProjeId FROM Proje WHERE ProjeAdi='" & Replace(txt, "'", "''") & "'"
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str)
    End Function
    Public Shared Function AmortismanVerileriGetir(ByVal ProjeID As Long) As DataTable
        ' ProjeID is a Long and is joined into the SQL as a number, so every stored depreciation
        ' row of that project is returned.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM Amortisman WHERE ProjeID=" & ProjeID).Tables(0)
    End Function

    Public Shared Function IcSicaklikBul(ByVal str As String) As Double
        ' The first cell of the first row is turned into text and then parsed with CDbl, which
        ' uses the current culture's decimal separator. An unknown building type leaves no row,
        ' and the call throws.
        Return CDbl(OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT Sicaklik FROM Binalar Where BinaTipi='" & Replace(str, "'", "''") & "'").Tables(0).Rows(0).Item(0).ToString)
    End Function


    Public Shared Function DisSicaklikGetir(ByVal BlgNo As Integer) As DataTable
        ' The region number selects the column, so BlgNo 3 reads column Bolge3. The result is a
        ' one-column table with its rows in ID order.
        Dim Blg As String = "Bolge" & BlgNo
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT " & Blg & " FROM OrtDisSicakliklar Order By ID ASC").Tables(0)
    End Function


    Public Shared Function QDegeriBul(ByVal Blg As Integer, ByVal ilisik As String, ByVal grup As Integer)

        ' Filters on three keys at once: region number, the quoted connection type text, and the
        ' formula number. The table is returned through an untyped function, so callers receive it
        ' as Object.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT Parametre1,Parametre2 FROM AVQParametreleri Where BolgeNo=" & Blg & " AND BaglantiIliskisi='" & Replace(ilisik, "'", "''") & "' AND FormulID=" & grup).Tables(0)

    End Function

    Public Shared Function YogusmaSinirlariGetir() As DataTable
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM YogusmaSinirlari").Tables(0)
    End Function


    Public Shared Function YogusmaTdDegerleriAl() As DataTable
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM TdYogusma").Tables(0)
    End Function


    ''' <summary>
    ''' Reads one cell of DoymusSuBuhariBasinci. Sutun names the column and Satir is matched as text
    ''' against column T.
    ''' </summary>
    Public Shared Function DoymusSubuhariBasinciGetir(ByVal Satir As String, ByVal Sutun As String) As String
        Dim dt As New DataTable
        Dim SQL As String
        Try
            ' Sutun becomes part of the SELECT list as it stands, so it must be an existing column
            ' name. Satir has its quotes doubled.
            SQL = "SELECT " & Sutun & " FROM DoymusSuBuhariBasinci WHERE T='" & Replace(Satir, "'", "''") & "'"
            dt.Columns.Add(Sutun, System.Type.GetType("System.Double"))

            dt = OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), SQL).Tables(0)   'Veri okuyoruz sql deki
            Return dt.Rows(0).Item(Sutun).ToString                                                     'sutun veya satır isimlerine göre
        Catch ex As Exception
            ' On any error, such as no row for Satir, the message box shows the full exception and
            ' the function returns Nothing.
            MsgBox(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Computes 610.5 times e raised to a ratio of T. One pair of constants is used for T at or
    ''' above zero and another pair below zero. The Double result is rounded to Integer on return.
    ''' </summary>
    Public Shared Function DSBFormul(ByVal T As Double) As Integer
        If IsNumeric(T) = True Then
            If T >= 0 Then
                ' For T = 10, the exponent is 172.69 / 247.3 ≈ 0.698, e^0.698 ≈ 2.010, and 610.5 ×
                ' 2.010 ≈ 1227.3, which returns 1227. For T = 0 the result is exactly 610.5, and
                ' banker's rounding returns 610.
                Return 610.5 * (2.718281828459045) ^ ((17.269 * T) / (237.3 + T))
            Else
                Return 610.5 * (2.718281828459045) ^ ((21.875 * T) / (265.5 + T))
            End If
        Else
        End If
    End Function

    Public Shared Function YogusmaTdGetir(ByVal BlgNo As Integer) As DataTable
        ' Returns the TdYogusma rows of one region, matched on BolgeId.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM TdYogusma Where BolgeId =" & BlgNo).Tables(0)
    End Function
    Public Shared Function AylikNemOraniGetir(ByVal IlceID As Integer) As DataTable

        ' Returns every monthly column of AylikNemOranlari for one district.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM AylikNemOranlari Where IlceID =" & IlceID).Tables(0)
    End Function

    Public Shared Function NemOraniGetir(ByVal Ilce As Integer, ByVal Ay As String) As Double

        ' Ay names the month column and is inserted into the SELECT list unquoted.
        Dim str As String = "SELECT " & Ay & " FROM AylikNemOranlari WHERE IlceID=" & Ilce
        ' The stored value is treated as a percentage and divided by 100, so a stored 65 returns
        ' 0.65.
        Return (CDbl(OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str))) / 100
    End Function

    Public Shared Function VarsayilanUDegeriGetir(ByVal BlgNo As Integer, ByVal HangiYapiBileseni As String) As Double
        ' HangiYapiBileseni is used as the column name, so the caller picks which component's
        ' default U value to read for region BlgNo.
        Dim query As String = "SELECT " & HangiYapiBileseni & " FROM  BolgeUDegeri WHERE BolgeID=" & BlgNo
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, query)
    End Function

    ''' <summary>
    ''' Returns 2 if any row's third column starts with "5.1.", and 1 otherwise, including for an
    ''' empty table. If an exception occurs, no Return runs and the Integer default 0 comes back.
    ''' </summary>
    Public Shared Function HangiDurumGecerli(ByVal dt As DataTable) As Integer
        'Aralarında bir yapı olup olmadığını veriyor bize.
        Dim sonuc As Integer = 0
        Dim IstenlanSonuc As Integer = 0
        Try
            For Each reader As DataRow In dt.Rows
                ' Mid takes the first four characters of the value at index 2, so "5.1.3" counts
                ' as a match and "5.10" does not.
                If Mid(reader.Item(2), 1, 4) = "5.1." Then
                    sonuc = sonuc + 1
                Else
                    IstenlanSonuc = IstenlanSonuc + 1
                End If
            Next

            If sonuc > 0 Then
                'aranızda yapı var
                Return 2
            ElseIf sonuc = 0 Then
                'yapı yok
                Return 1
            End If
        Catch ex As Exception

        End Try

    End Function

    Public Shared Function IsiKoprusuYapilariGetir() As DataTable
        Try
            ' Structure names are returned in IsiKoprusu_ID order. Any exception is swallowed, and
            ' the caller then receives Nothing instead of a table.
            Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT YapiAdi FROM IsiKoprusuYapilari Order By IsiKoprusu_ID ASC").Tables(0)
        Catch ex As Exception
        End Try
    End Function
    Public Shared Function IsiKoprusuYapiAyrintilariniGetir(ByVal IsiID As Integer) As DataTable
        Try
            ' Returns the detail rows of one structure in OrderID order. Errors give Nothing, as
            ' in IsiKoprusuYapilariGetir.
            Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT YapiAdi FROM IsiKoprusuYapiDegerleri WHERE IsiID=" & IsiID & " Order By OrderID Asc").Tables(0)
        Catch ex As Exception
        End Try
    End Function

    Public Shared Function KlasorYoluGetir(ByVal str As String) As String
        ' Looks up the folder path stored for a structure name in IsiKoprusuYapilari.
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT KlasorYolu FROM IsiKoprusuYapilari Where YapiAdi='" & Replace(str, "'", "''") & "'")
    End Function

    Public Shared Function WEIDegerleriGetir(ByVal BAdi As String, ByVal Ext_Int As String) As Double
        Dim str As String
        Dim weiDeger As Double
        ' The code chooses the column: "WI" reads WiDegeri, "WE" reads WeDegeri and "WIO" reads
        ' WioDegeri. Any other code runs no query and returns the Double default 0.
        If Ext_Int = "WI" Then
            str = "SELECT WiDegeri FROM IsiKoprusuYapiDegerleri Where YapiAdi='" & Replace(BAdi, "'", "''") & "'"
            weiDeger = OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str)
        ElseIf Ext_Int = "WE" Then
            str = "SELECT WeDegeri FROM IsiKoprusuYapiDegerleri Where YapiAdi='" & Replace(BAdi, "'", "''") & "'"
            weiDeger = OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str)
        ElseIf Ext_Int = "WIO" Then
            str = "SELECT WioDegeri FROM IsiKoprusuYapiDegerleri Where YapiAdi='" & Replace(BAdi, "'", "''") & "'"
            weiDeger = OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str)
        Else
        End If

        Return weiDeger
    End Function

    Public Shared Function KullanilanYakitTipiDondur(ByVal Str) As String
        ' Finds the fuel type by matching KazanVerimi as quoted text, so the efficiency must be
        ' passed in the same text form it was stored in.
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT YakitTipi FROM YakitTipleri Where KazanVerimi='" & Replace(Str, "'", "''") & "'")
    End Function

    ''' <summary>
    ''' Adds one component row under the saved name Adi. All five values are stored as quoted text,
    ''' and errors are shown in a message box.
    ''' </summary>
    Public Shared Function BilesenListesiKaydet(ByVal Adi As String, ByVal Dm As String, ByVal MalzemeAdi As String, ByVal Lamda As String, ByVal U As String)
        Try
            Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "INSERT INTO BilesenListesi(KayitAdi,DM,Bilesen,Lamda,U) VALUES('" & Replace(Adi, "'", "''") & "','" & Replace(Dm, "'", "''") & "','" & Replace(MalzemeAdi, "'", "''") & "','" & Replace(Lamda, "'", "''") & "','" & Replace(U, "'", "''") & "')")
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Function

    Public Shared Function BilesenListesiAdKontrol(ByVal Adi As String) As Integer
        Try
            ' Counts the rows that already use this saved name. After a message box, an error
            ' returns 0.
            Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT Count(*) FROM BilesenListesi WHERE KayitAdi='" & Replace(Adi, "'", "''") & "'")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Saves one depreciation row for a project. The two integers go in as they are, and the five
    ''' Doubles are turned into text with their commas replaced by dots.
    ''' </summary>
    Public Shared Function AmortismanVerileriKaydet(ByVal ProjeID_1 As Integer, ByVal Yil_2 As Integer, ByVal BirimFiyat_3 As Double, ByVal YillikTasarruf_4 As Double, ByVal TopTasarruf_5 As Double, ByVal MYalitim_6 As Double, ByVal Enflasyon_7 As Double)
        Try
            ' A Double converted to text uses the current culture, so 1234.5 can become "1234,5"
            ' on a comma-decimal system. The Replace turns it back into the SQL number 1234.5.
            Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "INSERT INTO Amortisman (ProjeID,Yil,BirimFiyat,YillikTasarruf,TopTasarruf,MYalitim,Enflasyon) " & _
                      "Values(" & ProjeID_1 & "," & Yil_2 & "," & Replace(BirimFiyat_3, ",", ".") & "," & Replace(YillikTasarruf_4, ",", ".") & "," & Replace(TopTasarruf_5, ",", ".") & "," & Replace(MYalitim_6, ",", ".") & "," & Replace(Enflasyon_7, ",", ".") & ")")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function

    Public Shared Function AylikOrtGunesIsinimi()
        ' Returns three radiation columns in OrtGunesIsinimiID order. The function is untyped, so
        ' the table reaches callers as Object.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT Iguney,Ikuzey,Ibati_dogu FROM AylikOrtGunesIsinimi Order By OrtGunesIsinimiID Asc").Tables(0)
    End Function

    Public Shared Function BolgeUDegerleriGetir() As DataTable
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "SELECT * FROM BolgeUDegeri").Tables(0)
    End Function

    ''' <summary>
    ''' Rounds a number string to three decimals and returns it with a comma as the separator. For
    ''' example, "5.128698" becomes "5,128698", the digits 1, 2, 8 are kept, and the fourth digit 6
    ''' raises the 8 to 9, giving "5,129".
    ''' </summary>
    Public Shared Function RakamYuvarla(ByVal str As String) As String
        ' Dots are turned into commas first, so inputs with either separator are split the same
        ' way below.
        str = Replace(str, ".", ",")
        Dim SplitStr As String()
        Dim tam As String
        Dim OndalikKisim As String
        Dim [on] As String
        Dim yuz As String
        ' InStr returns the position of the comma, and any nonzero position counts as True. A
        ' string with no comma, such as "7", is returned unchanged.
        If InStr(str, ",") Then               'eğer costantaki bir sayı 5.128698. şeklinde ise
            SplitStr = Split(str, ",")      ' bu sayının.128698 kısmını yuvarlamak için aşağıdaki işlemler yapılıyor.
            tam = SplitStr(0)
            OndalikKisim = SplitStr(1)

            ' Only more than three decimals triggers rounding. "5,12" and "5,123" come back as
            ' they are, so the number of decimals in the result is not fixed.
            If Len(OndalikKisim) > 3 Then
                yuz = Mid(OndalikKisim, 1, 1)
                [on] = Mid(OndalikKisim, 2, 1)
                Dim birler As String = Mid(OndalikKisim, 3, 1)
                Dim virgulden_sonra_4_Basamak As String = Mid(OndalikKisim, 4, 1) 'virgülden sonra 4.basamak

                ' Only the fourth decimal decides rounding, and later digits are dropped.
                ' "5,12349" keeps 5,123 because its fourth digit is 4.
                If CInt(virgulden_sonra_4_Basamak) >= 5 Then
                    ' A 9 carries left through the tens and hundreds digits. When all three are 9
                    ' the integer part moves one away from zero, so 2,9996 becomes 3,000.
                    If birler = "9" Then 'Eğer 9 sa
                        birler = "0"
                        If [on] = "9" Then
                            [on] = "0"
                            If yuz = "9" Then
                                yuz = 0
                                If Left(tam, 1) = "-" Then
                                    tam = tam - 1
                                Else
                                    tam = tam + 1
                                End If
                            Else
                                yuz = yuz + 1
                            End If
                        Else
                            [on] = [on] + 1
                        End If
                    Else
                        birler = birler + 1
                    End If
                End If
                ' When rounding ran, the result always has exactly three decimals, and trailing
                ' zeros are kept, as in "3,000".
                Return tam & "," & yuz & [on] & birler
            Else
                Return tam & "," & OndalikKisim
            End If
        Else
            Return str
        End If
    End Function

    ''' <summary>
    ''' Rounds a number string to one decimal and uses a comma as the separator. For example,
    ''' "45.67" becomes "45,67", and the second decimal 7 raises the 6, giving "45,7".
    ''' </summary>
    Public Shared Function RakamYuvarlaNemOranlarIcin(ByVal str As String) As String
        str = Replace(str, ".", ",")
        Dim birler As String
        Dim SplitStr As String()
        Dim OndalikKisim As String

        If InStr(str, ",") Then               'eğer costantaki bir sayı 5.128698. şeklinde ise
            SplitStr = Split(str, ",")      ' bu sayının.128698 kısmını yuvarlamak için aşağıdaki işlemler yapılıyor.
            Dim tam As String = SplitStr(0)
            OndalikKisim = SplitStr(1)
            ' A string with only one decimal, such as "45,6", is returned as it is.
            If Len(OndalikKisim) >= 2 Then
                birler = Mid(OndalikKisim, 1, 1)
                Dim on_ As String = Mid(OndalikKisim, 2, 1)

                ' If the first decimal is 9, the carry moves into the integer part. "3,96" becomes
                ' "4,0", and "-3,96" becomes "-4,0".
                If CInt(on_) >= 5 Then
                    If birler = "9" Then
                        birler = "0"
                        If Left(tam, 1) = "-" Then
                            tam = tam - 1
                        Else
                            tam = tam + 1
                        End If
                    Else
                        birler = birler + 1
                    End If
                End If
                Return tam & "," & birler
            Else
                Return tam & "," & OndalikKisim
            End If
        Else
            ' A whole number gets ",0" appended, so "45" becomes "45,0" and every result has a
            ' decimal part.
            birler = "0"
            Return str & "," & birler
        End If


    End Function

    ''' <summary>
    ''' Runs any caller-written SQL and converts the scalar result to Double. It gives the same
    ''' result as ScalarDondur.
    ''' </summary>
    Public Shared Function ScalarDondurRPT(ByVal Sql As String) As Double
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, Sql)
    End Function

    ''' <summary>
    ''' Runs any caller-written statement with no result.
    ''' </summary>
    Public Shared Function KayitEkle(ByVal sql As String)
        OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, sql)
    End Function

    ''' <summary>
    ''' Runs any caller-written query and returns the first table.
    ''' </summary>
    Public Shared Function DatasetDondur(ByVal sql As String) As DataTable
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, sql).Tables(0)
    End Function
    ''' <summary>
    ''' Runs the caller's SQL and converts the scalar to Double, the same as ScalarDondurRPT.
    ''' </summary>
    Public Shared Function ScalarDondur(ByVal Sql As String) As Double
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, Sql)
    End Function

    Public Shared Function FormuKaydet(ByVal FormId As Short, ByVal ProjeId As Short)
        Try
            ' Links a form to a project. Both Short values go into the SQL as numbers, and any
            ' exception is silently discarded.
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "iNSERT iNTO FormProjeleri (FormId,ProjeId) VALUES (" & FormId & "," & ProjeId & ") ")
        Catch ex As Exception
        End Try

    End Function
    Public Shared Function FormlariKaydet(ByVal FormTableAdi As String, ByVal Alan As String, ByVal Udegeri As String, ByVal FormID As Integer)
        Try
            ' The three text values are quoted with their single quotes doubled, and FormID is
            ' written as a number. Errors are discarded without notice.
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "INSERT INTO FormTable (FormTableAdi,Alan,Udegeri,FormID) VALUES ('" & Replace(FormTableAdi, "'", "''") & "','" & Replace(Alan, "'", "''") & "','" & Replace(Udegeri, "'", "''") & "'," & FormID & ") ")
        Catch ex As Exception
        End Try
    End Function
    Public Shared Function FormdsleriKaydet(ByVal FormTableId As Short, ByVal Numara As String, ByVal dm As String, ByVal MalzemeAdi As String, ByVal Lamda As String, ByVal mu As String, ByVal LiDegeri As String)
        Try
            ' FormTableId is written as a number and the six other values as quoted text. An error
            ' shows its message and stack trace.
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "iNSERT iNTO FormTableds (FormTableId,Numara,dm,MalzemeAdi,Lamda,mu,LiDegeri) VALUES (" & FormTableId & ",'" & Replace(Numara, "'", "''") & "','" & Replace(dm, "'", "''") & "','" & Replace(MalzemeAdi, "'", "''") & "','" & Replace(Lamda, "'", "''") & "','" & Replace(mu, "'", "''") & "','" & Replace(LiDegeri, "'", "''") & "') ")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try

    End Function
    Public Shared Function OzgulIsiKaydet(ByVal ProjeID As Integer, ByVal BinaTipiID As Integer, ByVal Netoda As Integer, ByVal Havalandirmatipi As Integer, ByVal Atoplam As String, ByVal VBrut As String, ByVal AV As String, ByVal Ti As String, ByVal hi As String, ByVal nh As String, ByVal hh As String, ByVal h As String, ByVal q As String)
        Try

            ' ProjeID, BinaTipiID, Netoda and Havalandirmatipi go in as numbers, filling the
            ' columns NetodaB and HavalandirmatipiD among others. The nine measured values are
            ' stored as quoted text.
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "INSERT INTO Ozgulform(ProjeId, BinaTipiID,NetodaB,HavalandirmatipiD,Atoplam,VBrut,AV,Ti,hi,nh,hh,h,q) VALUES (" & ProjeID & "," & BinaTipiID & "," & Netoda & "," & Havalandirmatipi & ",'" & Replace(Atoplam, "'", "''") & "','" & Replace(VBrut, "'", "''") & "','" & Replace(AV, "'", "''") & "','" & Replace(Ti, "'", "''") & "','" & Replace(hi, "'", "''") & "','" & Replace(nh, "'", "''") & "','" & Replace(hh, "'", "''") & "','" & Replace(h, "'", "''") & "','" & Replace(q, "'", "''") & "')")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function


    ''' <summary>
    ''' There is no Try block, so a failed insert throws back to the caller.
    ''' </summary>
    Public Shared Function GunesEnerjiKaydet(ByVal ProjeID As Integer, ByVal RSatiri As String, ByVal GSatiri As String, ByVal ApSatiri As String, ByVal PencereAdi$)
        Dim str As String = IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir()
        OleDBHelper.ExecuteNonQuery(str, "INSERT INTO Gunesform (ProjeId,RSatir, GSatir, ApSatir,PencereAdi) values (" & ProjeID & ",'" & Replace(RSatiri, "'", "''") & "','" & Replace(GSatiri, "'", "''") & "','" & Replace(ApSatiri, "'", "''") & "','" & Replace(PencereAdi, "'", "''") & "')")
    End Function


    Public Shared Function ProjeBilgileriKaydet(ByVal ProjeID As Integer, ByVal BinaSahibiAdi$, ByVal BinaUseAmac$, ByVal BinaKatAdedi$, ByVal ProjeYapanAdi$, ByVal ProjeYapanUnvanId$, ByVal ProjeYapanSicilNo$, ByVal ProjeYapanKurumId$, ByVal ArsaIlId As Integer, ByVal ArsaIlceId As Integer, ByVal ArsaMah$, ByVal ArsaSokak$, ByVal ArsaPafta$, ByVal ArsaAda$, ByVal ArsaParsel$, ByVal Imza$)

        Dim str As String = IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir()
        ' ProjeYapanUnvanId and ProjeYapanKurumId arrive as strings and are stored quoted.
        ' ArsaIlId and ArsaIlceId are written as numbers.
        OleDBHelper.ExecuteNonQuery(str, "INSERT iNTO projeBilgileri  (ProjeID,BinaSahibiAdi,BinaUseAmac,BinaKatAdedi,ProjeYapanAdi,ProjeYapanUnvanId,ProjeYapanSicilNo,ProjeYapanKurumId,ArsaIlId,ArsaIlceId ,ArsaMah,ArsaSokak,ArsaPafta,ArsaAda,ArsaParsel, Imza) VALUES (" & ProjeID & ",'" & Replace(BinaSahibiAdi, "'", "''") & "','" & Replace(BinaUseAmac, "'", "''") & "','" & Replace(BinaKatAdedi, "'", "''") & "','" & Replace(ProjeYapanAdi, "'", "''") & "','" & Replace(ProjeYapanUnvanId, "'", "''") & "','" & Replace(ProjeYapanSicilNo, "'", "''") & "','" & Replace(ProjeYapanKurumId, "'", "''") & "'," & ArsaIlId & "," & ArsaIlceId & ",'" & Replace(ArsaMah, "'", "''") & "','" & Replace(ArsaSokak, "'", "''") & "','" & Replace(ArsaPafta, "'", "''") & "','" & Replace(ArsaAda, "'", "''") & "','" & Replace(ArsaParsel, "'", "''") & "','" & Replace(Imza, "'", "''") & "')")
    End Function
    ''' <summary>
    ''' Every value is an Integer and goes in unquoted. The parameter hn is written to column hh.
    ''' The WHERE clause changes every Ozgulform row of the project.
    ''' </summary>
    Public Shared Function OzgulIsiGuncelle(ByVal projeId As Integer, ByVal BinaTipiID As Integer, ByVal Netoda As Integer, ByVal Havalandirmatipi As Integer, ByVal Atoplam As Integer, ByVal VBrut As Integer, ByVal AV As Integer, ByVal Ti As Integer, ByVal hi As Integer, ByVal nh As Integer, ByVal hn As Integer, ByVal h As Integer, ByVal q As Integer)
        Dim str As String = IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir()

        OleDBHelper.ExecuteNonQuery(str, "update Ozgulform set BinaTipiID=" & BinaTipiID & ",NetodaB=" & Netoda & ",HavalandirmatipiD=" & Havalandirmatipi & ",Atoplam=" & Atoplam & ",VBrut=" & VBrut & ",AV=" & AV & ",Ti=" & Ti & ",hi=" & hi & ",nh=" & nh & ",hh=" & hn & ",h=" & h & ",q=" & q & " where projeId=" & projeId)


    End Function

    Public Shared Function GunesEnerjiGuncelle(ByVal ProjeID As Integer, ByVal RI As String, ByVal GI As String, ByVal AP As String, ByVal PencereAdi As String)
        ' Rewrites the four text columns on every Gunesform row that belongs to the project.
        OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "UPDATE Gunesform SET  RSatir ='" & Replace(RI, "'", "''") & "', GSatir='" & Replace(GI, "'", "''") & "', ApSatir='" & Replace(AP, "'", "''") & "', PencereAdi='" & Replace(PencereAdi, "'", "''") & "' where projeId=" & ProjeID)
    End Function

    ''' <summary>
    ''' Unlike ProjeBilgileriKaydet, the title and institution ids are Integers here and are written
    ''' unquoted. Only the columns named in the SET list change.
    ''' </summary>
    Public Shared Function ProjeBilgileriGuncelle(ByVal ProjeID As Integer, ByVal BinaSahibiAdi As String, ByVal BinaUseAmac As String, ByVal BinaKatAdedi As String, ByVal ProjeYapanAdi As String, ByVal ProjeYapanUnvanId As Integer, ByVal ProjeYapanSicilNo As String, ByVal ProjeYapanKurumId As Integer, ByVal ArsaIlId As Integer, ByVal ArsaIlceId As Integer, ByVal ArsaMah As String, ByVal ArsaSokak As String, ByVal ArsaPafta As String, ByVal ArsaAda As String, ByVal ArsaParsel As String, ByVal Imza As String)


        Dim str As String = IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir()

        OleDBHelper.ExecuteNonQuery(str, "update projeBilgileri  set BinaSahibiAdi='" & Replace(BinaSahibiAdi, "'", "''") & "',BinaUseAmac='" & Replace(BinaUseAmac, "'", "''") & _
                                    "',BinaKatAdedi='" & Replace(BinaKatAdedi, "'", "''") & "',ProjeYapanAdi='" & Replace(ProjeYapanAdi, "'", "''") & "',ProjeYapanUnvanId=" & ProjeYapanUnvanId & ",ProjeYapanSicilNo='" & Replace(ProjeYapanSicilNo, "'", "''") & "',ProjeYapanKurumId=" & ProjeYapanKurumId & "," & _
                                        "ArsaIlId=" & ArsaIlId & ",ArsaIlceId= " & ArsaIlceId & ",ArsaMah='" & Replace(ArsaMah, "'", "''") & "',ArsaSokak='" & Replace(ArsaSokak, "'", "''") & "',ArsaPafta='" & Replace(ArsaPafta, "'", "''") & "',ArsaAda='" & Replace(ArsaAda, "'", "''") & "',ArsaParsel='" & Replace(ArsaParsel, "'", "''") & "' where ProjeID=" & ProjeID)
    End Function

    Public Shared Function FormlariGuncelle(ByVal ProjeAdi As String, ByVal Isikoprumu As Integer, ByVal Asmolenmi As Integer, ByVal Numara As String, ByVal dm As String, ByVal MalzemeAdi As String, ByVal Lamda As String, ByVal mu As String, ByVal Alan As String, ByVal Udegeri As String, ByVal FormiD As Integer, ByVal ProjeiD As Integer)
        Try

            ' OleDB placeholders are matched by position, so the eight strings after the SQL fill
            ' the ? marks in order. ProjeAdi goes to FormTableAdi, and so on through Udegeri. The
            ' three integers are joined into the SQL text instead.
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "update FormTable  set FormTableAdi=?,isikoprumu= " & Isikoprumu & ",Asmolenmi=" & Asmolenmi & ",Numara=?,dm=?,MalzemeAdi=?,Lamda=?,mu=?,Alan=?,Udegeri=?,FormiD=" & FormiD & " where ProjeiD=" & ProjeiD, ProjeAdi, Numara, dm, MalzemeAdi, Lamda, mu, Alan, Udegeri)
        Catch ex As Exception
        End Try
    End Function


    Public Shared Function verikaydet()
        ' Inserts the same fixed literal into table sa, adding one more row on each call.
        OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "insert into sa(sa) values ('ç1') ")

    End Function

    ''' <summary>
    ''' Uses the connection string the caller supplies instead of BaglantiCumlesiGetir, so it can
    ''' query a different database. The scalar is converted to String.
    ''' </summary>
    Public Shared Function ScalarDondurTxt(ByVal BaglantiCumlesi As String, ByVal Sql As String) As String
        Return OleDBHelper.ExecuteScalar(BaglantiCumlesi, Sql)
    End Function

    Public Shared Function NonQueryTxt(ByVal BaglantiCumlesi As String, ByVal Sql As String) As String
        ' Runs the statement on the connection string the caller supplies.
        OleDBHelper.ExecuteNonQuery(BaglantiCumlesi, Sql)
    End Function

    Public Shared Function DatasetDondurVT(ByVal BaglantiCumlesi As String, ByVal Sql As String) As DataTable
        ' Returns the first table from the caller's connection string and query.
        Return OleDBHelper.ExecuteDataSet(BaglantiCumlesi, Sql).Tables(0)
    End Function
    Public Shared Function AmortismanKazanVerimiDondur() As DataTable
        ' Also returns DefaultValue and YakitID, which YakitTipGetir does not read.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT YakitTipi,KazanVerimi,DefaultValue,YakitID FROM YakitTipleri").Tables(0)
    End Function
    Public Shared Function AmortismanAltIsilDegeriDondur() As DataTable
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT YakitTipi,AltIsilDegeri FROM YakitTipleri").Tables(0)
    End Function

   
    Public Shared Function ProjeSil(ByVal PrjID As Integer) As Boolean
        ' Starts as True and turns False only if the delete throws, so deleting an id that does
        ' not exist still reports success.
        Dim Basarili As Boolean = True
        Try
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir(), "DELETE FROM Proje WHERE ProjeId=" & PrjID)
        Catch ex As Exception
            Basarili = False
        End Try
        Return Basarili
    End Function

    Public Shared Function ProjeListesiGetir() As DataTable
        ' Sorting fID in descending order and taking TOP 3 gives the three most recently added
        ' entries.
        Dim str As String = "SELECT TOP 3 * FROM SonAcilanProjeler Order By fID desc"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str).Tables(0)
    End Function

    Public Shared Function ProjeVarMiDosya(ByVal str As String) As DataTable
        ' Searches only within the three newest entries, so an older entry with the same name
        ' returns an empty table.
        Dim Sql As String = "SELECT * FROM (SELECT TOP 3 * FROM SonAcilanProjeler Order By fID desc) as A WHERE A.fProjeAdi='" & Replace(str, "'", "''") & "'"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, Sql).Tables(0)
    End Function

    Public Shared Function ProjeVarMiVT(ByVal ID As Integer) As DataTable
        ' Returns the entry with this fID only if it is among the three newest.
        Dim Sql As String = "SELECT * FROM (SELECT TOP 3 * FROM SonAcilanProjeler Order By fID desc) as A WHERE  A.fID=" & ID

        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, Sql).Tables(0)
    End Function

    Public Shared Function ProjeListesiInsert(ByVal Ad As String)
        Try
            ' Appends a recent-project entry. Any error is discarded.
            OleDBHelper.ExecuteNonQuery(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "INSERT INTO SonAcilanProjeler (fProjeAdi) VALUES('" & Replace(Ad, "'", "''") & "')")
        Catch ex As Exception
        End Try
    End Function

    Public Shared Function DosyaYoluDondur(ByVal DosyaAdi As String) As DataTable
        ' Runs the same lookup as ProjeVarMiDosya, returning the full rows of a name found among
        ' the three newest entries.
        Dim Sql As String = "SELECT * FROM (SELECT TOP 3 * FROM SonAcilanProjeler Order By fID desc) AS P WHERE P.fProjeAdi='" & Replace(DosyaAdi, "'", "''") & "'"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, Sql).Tables(0)
    End Function

    ''' <summary>
    ''' Formats Sayi with at most Digit decimals and drops trailing zeros. With the default Digit of
    ''' 2, 0.5 gives "0.5" and 1234.567 gives "1,234.57". The separators follow the current culture.
    ''' </summary>
    Public Shared Function FormatAyarla(ByVal Sayi As Double, Optional ByVal Digit As Integer = 2) As String
        Dim OndalikKisim As String = ""
        ' Adds one "#" for each digit, so Digit 3 yields "###".
        For i = 0 To Digit - 1 Step 1
            OndalikKisim = OndalikKisim + "#"
        Next

        ' Values below 1, including negatives, use a "0." pattern so a leading zero is shown.
        ' Larger values add grouping with "#,###.".
        If Sayi < 1 Then
            Return Format(Sayi, "0." + OndalikKisim)
        Else
            Return Format(Sayi, "#,###." + OndalikKisim)
        End If
    End Function

    Public Shared Function NumaraGetir(ByVal No As String) As DataTable
        ' Leading and trailing spaces are trimmed from the code before it is compared with Kod.
        Dim Sql As String = "SELECT * FROM Malzemeler WHERE Kod='" & Replace(Trim(No), "'", "''") & "'"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, Sql).Tables(0)
    End Function

    Public Shared Function CamTipiGetir() As DataTable
        Dim sSQL As String = "SELECT CamTypeID,Description FROM CamTipi"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, sSQL).Tables(0)
    End Function

    Public Shared Function DolguTipiGetir() As DataTable
        Dim sSQL As String = "SELECT DolguTypeID,Description FROM PencereDolguTipi"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, sSQL).Tables(0)
    End Function
    Public Shared Function UfGetir() As DataTable
        Dim str As String = "SELECT ID,Adi FROM PencereSutun"
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str).Tables(0)
    End Function

    Public Shared Function OlcuGetir(ByVal ID As Integer) As DataTable
        Dim sSQL As String = "SELECT OlcuID,Description FROM PencereOlcuTipleri Where CamTypeID=?"
        ' The glass type id is passed as a value for the ? placeholder.
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, sSQL, ID).Tables(0)
    End Function

    Public Shared Function MainCamIDGetir(ByVal ID As Integer) As Integer
        ' Returns the MainType of one glass type, converted to Integer.
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT MainType FROM CamTipi Where CamTypeID=" & ID)
    End Function

    Public Shared Function UhGetir(ByVal OlcuID As Integer, ByVal DolguID As Integer) As Double
        ' Both ids must match in PencereUH, and the UH value is converted to Double.
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, "SELECT UH FROM PencereUH Where OlcuID=" & OlcuID & "  AND DolguID=" & DolguID)
    End Function

    ''' <summary>
    ''' The caller supplies SQL with ? marks and the values in the same order, and the first value
    ''' is returned as a Double.
    ''' </summary>
    Public Shared Function UPencereGetir(ByVal str As String, ByVal ParamArray Degerler() As Object) As Double
        Return OleDBHelper.ExecuteScalar(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str, Degerler)
    End Function

    Public Shared Function Cizelge2PencereUGetir(ByVal BlgNo As Integer) As DataTable
        ' Returns the Ud, UTavan and UTaban columns of one region's row in BolgeUDegeri.
        Dim str As String = "SELECT Ud,UTavan,UTaban FROM BolgeUDegeri WHERE BolgeID = " & BlgNo
        Return OleDBHelper.ExecuteDataSet(IK_GNL.VeriTabaniFonksiyonlari.BaglantiCumlesiGetir, str).Tables(0)
    End Function

End Class
