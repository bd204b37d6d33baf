' Holds one project's values as a flat set of public properties, each over a private field with
' its own initial value: text entries, integer selections, numeric inputs and results, and a large
' collection of DataSet tables plus one DataTable. No member computes, validates or reads storage,
' so callers fill the properties and read them back, and any consistency between related values is
' their job. Scalar properties pass values straight through. Table properties create an empty
' instance on first read when their field is Nothing. Table setters store the caller's reference,
' so a table assigned here stays shared with whoever assigned it.
Namespace SaveProjects
''' <summary>
''' Members are grouped by name prefix (Proje, YogusmaP, Amortisman, AmortismanP, Hesap, IsiKoprusu,
''' OzgulDegerler, Malzeme, Yogusma, plus the ds tables and the grid copy). No member reads another
''' member to set its own value, so changing one property never changes another.
''' </summary>
Public Class SaveFile

    ''' <summary>
    ''' The only DataTable-typed member; every other table property is a DataSet. It stays Nothing
    ''' until the first Get or Set touches it.
    ''' </summary>
    Private _MlzGridCopy As DataTable
    ''' <summary>
    ''' Reading has a side effect. A read that finds the field Nothing stores a new empty DataTable
    ''' and returns it, and later reads return that same instance. Rows added through the returned
    ''' table therefore remain in this object. For example, on a fresh instance
    ''' MlzGridCopy.Rows.Count gives 0 instead of throwing a NullReferenceException.
    ''' </summary>
    Public Property MlzGridCopy() As DataTable
        Get
            If _MlzGridCopy Is Nothing Then _MlzGridCopy = New DataTable
            Return _MlzGridCopy
        End Get
        Set(ByVal Value As DataTable)
            Try
                ' The empty table created here is replaced on the next line, so the field ends up
                ' equal to Value whatever it held before. Assigning Nothing leaves the field
                ' Nothing, and the next Get then replaces it with a fresh empty table, so the
                ' caller reads back an empty table rather than Nothing.
                If _MlzGridCopy Is Nothing Then _MlzGridCopy = New DataTable
                ' Only the reference is stored, not a copy. The caller and this object share one
                ' DataTable, so edits made later through either reference are visible through
                ' both.
                _MlzGridCopy = Value
            Catch ex As Exception
                ' This path ends in the same state as the Try path: the field holds Value.
                _MlzGridCopy = New DataTable
                _MlzGridCopy = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Proje text fields start as "" so a fresh instance can be concatenated or compared without a
    ''' Nothing check. The setter does not guard against Nothing, though, so after assigning Nothing
    ''' the getter returns Nothing.
    ''' </summary>
    Private _Proje_Sahibi As String = ""
    ''' <summary>
    ''' The public name adds a "txt" segment and a leading underscore that the backing field lacks.
    ''' Code that looks the property up by name must use this exact spelling, and renaming the field
    ''' does not rename the property.
    ''' </summary>
    Public Property _Proje_txtSahibi() As String
        Get
            Return _Proje_Sahibi
        End Get
        Set(ByVal Value As String)
            _Proje_Sahibi = Value
        End Set
    End Property

    Private _Proje_KullanimAmaci As String = ""
    Public Property _Proje_txtKullanimAmaci() As String
        Get
            Return _Proje_KullanimAmaci
        End Get
        Set(ByVal Value As String)
            _Proje_KullanimAmaci = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as a String, so no numeric check applies. "3", "03" and "abc" are all kept verbatim,
    ''' and converting to a number is left to whoever reads it.
    ''' </summary>
    Private _Proje_KatAdedi As String = ""
    Public Property _Proje_txtKatAdedi() As String
        Get
            Return _Proje_KatAdedi
        End Get
        Set(ByVal Value As String)
            _Proje_KatAdedi = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the other Proje text fields, this is a plain pass-through that trims, validates or
    ''' normalizes nothing. " x " is returned with its spaces.
    ''' </summary>
    Private _Proje_AdiSoyadi As String = ""
    Public Property _Proje_txtAdiSoyadi() As String
        Get
            Return _Proje_AdiSoyadi
        End Get
        Set(ByVal Value As String)
            _Proje_AdiSoyadi = Value
        End Set
    End Property

    Private _Proje_Unvani As String = ""
    Public Property _Proje_txtUnvani() As String
        Get
            Return _Proje_Unvani
        End Get
        Set(ByVal Value As String)
            _Proje_Unvani = Value
        End Set
    End Property

    ''' <summary>
    ''' Being a String, a value with leading zeros such as "007" comes back unchanged, whereas an
    ''' Integer field would reduce it to 7.
    ''' </summary>
    Private _Proje_SicilNo As String = ""
    Public Property _Proje_txtSicilNo() As String
        Get
            Return _Proje_SicilNo
        End Get
        Set(ByVal Value As String)
            _Proje_SicilNo = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain text store with an empty default. Nothing here limits its length.
    ''' </summary>
    Private _Proje_Kurulusu As String = ""
    Public Property _Proje_txtKurulusu() As String
        Get
            Return _Proje_Kurulusu
        End Get
        Set(ByVal Value As String)
            _Proje_Kurulusu = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 1, not 0, so a fresh instance reports 1 even if no value was ever assigned. The
    ''' setter accepts any Integer, including 0 or negatives, without a range check.
    ''' </summary>
    Private _Proje_ilID As Integer = 1
    ''' <summary>
    ''' Kept separately from __Proje_ilIDText. Assigning 5 here leaves that text at whatever it held
    ''' ("" on a fresh instance), so callers must update both together.
    ''' </summary>
    Public Property _Proje_cmbilID() As Integer
        Get
            Return _Proje_ilID
        End Get
        Set(ByVal Value As Integer)
            _Proje_ilID = Value
        End Set
    End Property

    ''' <summary>
    ''' Also starts at 1 and, like _Proje_cmbilID, accepts any Integer unchecked. The class does not
    ''' relate this value to _Proje_cmbilID, so a combination of the two that does not belong
    ''' together is stored as given.
    ''' </summary>
    Private _Proje_ilceID As Integer = 1
    Public Property _Proje_cmbilceID() As Integer
        Get
            Return _Proje_ilceID
        End Get
        Set(ByVal Value As Integer)
            _Proje_ilceID = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain text store. Like the other address-style Proje fields, it has no link to the integer
    ''' IDs above.
    ''' </summary>
    Private _Proje_Mahalle As String = ""
    Public Property _Proje_txtMahalle() As String
        Get
            Return _Proje_Mahalle
        End Get
        Set(ByVal Value As String)
            _Proje_Mahalle = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored verbatim with an empty default. Nothing in the class trims or checks it.
    ''' </summary>
    Private _Proje_Sokak As String = ""
    Public Property _Proje_txtSokak() As String
        Get
            Return _Proje_Sokak
        End Get
        Set(ByVal Value As String)
            _Proje_Sokak = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as text rather than a number, so a value such as "12/3" or "A-4" is kept exactly as
    ''' entered.
    ''' </summary>
    Private _Proje_Pafta As String = ""
    Public Property _Proje_txtPafta() As String
        Get
            Return _Proje_Pafta
        End Get
        Set(ByVal Value As String)
            _Proje_Pafta = Value
        End Set
    End Property

    ''' <summary>
    ''' Same text pass-through as the neighbouring fields. An empty default means a fresh instance
    ''' reports "" rather than Nothing.
    ''' </summary>
    Private _Proje_Ada As String = ""
    Public Property _Proje_txtAda() As String
        Get
            Return _Proje_Ada
        End Get
        Set(ByVal Value As String)
            _Proje_Ada = Value
        End Set
    End Property

    ''' <summary>
    ''' Text store with no numeric parsing. Leading zeros and separators survive unchanged.
    ''' </summary>
    Private _Proje_Parsel As String = ""
    Public Property _Proje_txtParsel() As String
        Get
            Return _Proje_Parsel
        End Get
        Set(ByVal Value As String)
            _Proje_Parsel = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain String pass-through with an empty default.
    ''' </summary>
    Private _Proje_Imza As String = ""
    Public Property _Proje_txtImza() As String
        Get
            Return _Proje_Imza
        End Get
        Set(ByVal Value As String)
            _Proje_Imza = Value
        End Set
    End Property

    ''' <summary>
    ''' The double leading underscore in the property name differs from the single underscore on the
    ''' field. The text starts as "" while _Proje_cmbilID starts at 1, so a fresh instance pairs ID
    ''' 1 with empty text until a caller sets both.
    ''' </summary>
    Private _Proje_ilIDText As String = ""
    Public Property __Proje_ilIDText() As String
        Get
            Return _Proje_ilIDText
        End Get
        Set(ByVal Value As String)
            _Proje_ilIDText = Value
        End Set
    End Property

    ''' <summary>
    ''' Same independent pairing with _Proje_cmbilceID: a fresh instance has ID 1 and text "", and
    ''' neither setter touches the other value.
    ''' </summary>
    Private _Proje_ilceIDText As String = ""
    Public Property __Proje_ilceIDText() As String
        Get
            Return _Proje_ilceIDText
        End Get
        Set(ByVal Value As String)
            _Proje_ilceIDText = Value
        End Set
    End Property

    ''' <summary>
    ''' The '#' suffix makes 0.0# a Double literal. The value starts at zero and is only stored
    ''' here, never derived.
    ''' </summary>
    Private _Proje_AmortismanUP As Double = 0.0#
    Public Property _Proje_txtAmortismanUP() As Double
        Get
            Return _Proje_AmortismanUP
        End Get
        Set(ByVal Value As Double)
            _Proje_AmortismanUP = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts as "Normal" and accepts any string, including "" or Nothing. No list of allowed
    ''' values is checked here, so a misspelt value is stored as is.
    ''' </summary>
    Private _Proje_EnerjiKazanciTipi_P As String = "Normal"
    Public Property _Proje_EnerjiKazanciTipiP() As String
        Get
            Return _Proje_EnerjiKazanciTipi_P
        End Get
        Set(ByVal Value As String)
            _Proje_EnerjiKazanciTipi_P = Value
        End Set
    End Property


    ''' <summary>
    ''' Starts at 20.0. It is independent of __OzgulDegerler_txtTi further down, which starts at
    ''' 19.0, so setting one leaves the other unchanged.
    ''' </summary>
    Private _YogusmaP_TYic As Double = 20.0#
    Public Property _YogusmaP_txtTYic() As Double
        Get
            Return _YogusmaP_TYic
        End Get
        Set(ByVal Value As Double)
            _YogusmaP_TYic = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 65.0. Like every Double setter in this class, it accepts negatives, values above
    ''' 100 and NaN without complaint.
    ''' </summary>
    Private _YogusmaP_NemYIc As Double = 65.0#
    Public Property _YogusmaP_txtNemYIc() As Double
        Get
            Return _YogusmaP_NemYIc
        End Get
        Set(ByVal Value As Double)
            _YogusmaP_NemYIc = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at zero and is stored only. No member of this class computes it from the YogusmaP
    ''' values above.
    ''' </summary>
    Private _YogusmaP_DSBYic As Double = 0.0#
    Public Property _YogusmaP_txtDSBYic() As Double
        Get
            Return _YogusmaP_DSBYic
        End Get
        Set(ByVal Value As Double)
            _YogusmaP_DSBYic = Value
        End Set
    End Property

    ''' <summary>
    ''' Another zero-default Double with no derivation or range check.
    ''' </summary>
    Private _YogusmaP_SBKBYic As Double = 0.0#
    Public Property _YogusmaP_txtSBKBYic() As Double
        Get
            Return _YogusmaP_SBKBYic
        End Get
        Set(ByVal Value As Double)
            _YogusmaP_SBKBYic = Value
        End Set
    End Property


    ''' <summary>
    ''' Amortisman values are plain stores that all start at 0.0. None is recalculated when another
    ''' changes. For example, setting _Amortisman_txtQYalitimsiz to 100 and
    ''' _Amortisman_txtQYalitimli to 60 leaves _Amortisman_txtDQ at its previous value (0.0 on a
    ''' fresh instance).
    ''' </summary>
    Private _Amortisman_QYalitimsiz As Double = 0.0#
    Public Property _Amortisman_txtQYalitimsiz() As Double
        Get
            Return _Amortisman_QYalitimsiz
        End Get
        Set(ByVal Value As Double)
            _Amortisman_QYalitimsiz = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero default. Writing it triggers nothing else in the class.
    ''' </summary>
    Private _Amortisman_QYalitimli As Double = 0.0#
    Public Property _Amortisman_txtQYalitimli() As Double
        Get
            Return _Amortisman_QYalitimli
        End Get
        Set(ByVal Value As Double)
            _Amortisman_QYalitimli = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given. Whoever computes it must write it explicitly, because the neighbouring Q
    ''' properties do not feed it here.
    ''' </summary>
    Private _Amortisman_DQ As Double = 0.0#
    Public Property _Amortisman_txtDQ() As Double
        Get
            Return _Amortisman_DQ
        End Get
        Set(ByVal Value As Double)
            _Amortisman_DQ = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Double with a zero default and no validation.
    ''' </summary>
    Private _Amortisman_MY As Double = 0.0#
    Public Property _Amortisman_txtMY() As Double
        Get
            Return _Amortisman_MY
        End Get
        Set(ByVal Value As Double)
            _Amortisman_MY = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero default. It is not summed from any other property in this class.
    ''' </summary>
    Private _Amortisman_ToplamFiyat As Double = 0.0#
    Public Property _Amortisman_txtToplamFiyat() As Double
        Get
            Return _Amortisman_ToplamFiyat
        End Get
        Set(ByVal Value As Double)
            _Amortisman_ToplamFiyat = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Double store that starts at 0.0.
    ''' </summary>
    Private _Amortisman_MYalitim As Double = 0.0#
    Public Property _Amortisman_txtMYalitim() As Double
        Get
            Return _Amortisman_MYalitim
        End Get
        Set(ByVal Value As Double)
            _Amortisman_MYalitim = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 0.85. The setter accepts any Double, so 0, negatives or values above 1 are stored
    ''' unchanged. A reader that divides by this value receives 0 if 0 was assigned.
    ''' </summary>
    Private _AmortismanP_KazanVerimi As Double = 0.85
    Public Property _AmortismanP_txtKazanVerimi() As Double
        Get
            Return _AmortismanP_KazanVerimi
        End Get
        Set(ByVal Value As Double)
            _AmortismanP_KazanVerimi = Value
        End Set
    End Property

    ''' <summary>
    ''' The default contains a non-ASCII letter. The source file's encoding must keep it intact, or
    ''' the default will not compare equal to the same word entered elsewhere.
    ''' </summary>
    Private _AmortismanP_YakitTuru As String = "Doğalgaz"
    Public Property _AmortismanP_txtYakitTuru() As String
        Get
            Return _AmortismanP_YakitTuru
        End Get
        Set(ByVal Value As String)
            _AmortismanP_YakitTuru = Value
        End Set
    End Property


    ''' <summary>
    ''' Starts at 9.595. It is not updated when _AmortismanP_txtYakitTuru changes: assigning a
    ''' different fuel text leaves this value at 9.595 until a caller sets it too.
    ''' </summary>
    Private _AmortismanP_AltIsilDegeri As Double = 9.595
    Public Property _AmortismanP_txtAltIsilDegeri() As Double
        Get
            Return _AmortismanP_AltIsilDegeri
        End Get
        Set(ByVal Value As Double)
            _AmortismanP_AltIsilDegeri = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 0.27 and, like the value above, is independent of _AmortismanP_txtYakitTuru.
    ''' Changing the fuel text does not change it.
    ''' </summary>
    Private _AmortismanP_BirimFiyati As Double = 0.27
    Public Property _AmortismanP_txtBirimFiyati() As Double
        Get
            Return _AmortismanP_BirimFiyati
        End Get
        Set(ByVal Value As Double)
            _AmortismanP_BirimFiyati = Value
        End Set
    End Property


    ''' <summary>
    ''' Starts at 12.0. The class applies no scaling or range check, so the value is returned
    ''' exactly as stored and the reader decides how to interpret it.
    ''' </summary>
    Private _AmortismanP_EnflasyonOrani As Double = 12.0
    Public Property _AmortismanP_txtEnflasyonOrani() As Double
        Get
            Return _AmortismanP_EnflasyonOrani
        End Get
        Set(ByVal Value As Double)
            _AmortismanP_EnflasyonOrani = Value
        End Set
    End Property

    ''' <summary>
    ''' DataSet fields start as Nothing because they have no initializer. They are created lazily by
    ''' their getters, as with MlzGridCopy.
    ''' </summary>
    Private _dsGunesIsiKazanci As DataSet
    Public Property dsGunesIsiKazanci() As DataSet
        Get
            ' Each read after the first returns the same DataSet instance, so tables added to the
            ' returned set stay attached to this object.
            If _dsGunesIsiKazanci Is Nothing Then _dsGunesIsiKazanci = New DataSet
            Return _dsGunesIsiKazanci
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _dsGunesIsiKazanci Is Nothing Then _dsGunesIsiKazanci = New DataSet
                ' The DataSet made on the previous line is discarded here. A Nothing assignment
                ' leaves the field Nothing until the next read recreates an empty set.
                _dsGunesIsiKazanci = Value
            Catch ex As Exception
                _dsGunesIsiKazanci = New DataSet
                ' Same end state as the Try branch: the caller's DataSet reference is what remains
                ' stored.
                _dsGunesIsiKazanci = Value

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Hesap values start at 0.0 and are pure stores. For example, __Hesap_QToplam is not summed
    ''' from any other property, so each must be written by the code that produces it.
    ''' </summary>
    Private _Hesap_Hi As Double = 0.0#
    Public Property __Hesap_Hi() As Double
        Get
            Return _Hesap_Hi
        End Get
        Set(ByVal Value As Double)
            _Hesap_Hi = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero-default Double with no link to any other Hesap field.
    ''' </summary>
    Private _Hesap_Hh As Double = 0.0#
    Public Property __Hesap_Hh() As Double
        Get
            Return _Hesap_Hh
        End Get
        Set(ByVal Value As Double)
            _Hesap_Hh = Value
        End Set
    End Property

    ''' <summary>
    ''' Each Yalitimsiz value is a separate field from its counterpart without the suffix. Setting
    ''' one leaves the other untouched, so the two can disagree if only one is updated.
    ''' </summary>
    Private _Hesap_HiYalitimsiz As Double = 0.0#
    Public Property __Hesap_HiYalitimsiz() As Double
        Get
            Return _Hesap_HiYalitimsiz
        End Get
        Set(ByVal Value As Double)
            _Hesap_HiYalitimsiz = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero default. It is stored, not calculated, in this class.
    ''' </summary>
    Private _Hesap_ToplamAUDegeri As Double = 0.0#
    Public Property __Hesap_ToplamAUDegeri() As Double
        Get
            Return _Hesap_ToplamAUDegeri
        End Get
        Set(ByVal Value As Double)
            _Hesap_ToplamAUDegeri = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Double store with a zero default. It is not updated automatically when the values
    ''' above change.
    ''' </summary>
    Private _Hesap_QToplam As Double = 0.0#
    Public Property __Hesap_QToplam() As Double
        Get
            Return _Hesap_QToplam
        End Get
        Set(ByVal Value As Double)
            _Hesap_QToplam = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept apart from __Hesap_QToplam: writing one never changes the other.
    ''' </summary>
    Private _Hesap_QToplamYalitimsiz As Double = 0.0#
    Public Property __Hesap_QToplamYalitimsiz() As Double
        Get
            Return _Hesap_QToplamYalitimsiz
        End Get
        Set(ByVal Value As Double)
            _Hesap_QToplamYalitimsiz = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts empty and holds whatever single string a caller assigns. The class neither splits nor
    ''' parses it.
    ''' </summary>
    Private _IsiKoprusu_ListBoxString As String = ""
    Public Property __IsiKoprusu_ListBoxString() As String
        Get
            Return _IsiKoprusu_ListBoxString
        End Get
        Set(ByVal Value As String)
            _IsiKoprusu_ListBoxString = Value
        End Set
    End Property

    ''' <summary>
    ''' The default consists of five tokens separated by "::": "0" followed by "True", "False",
    ''' "False", "False". The class stores the whole string and never splits it, so a replacement
    ''' with a different token count or format is accepted unchanged, and checking the format is
    ''' left to its readers.
    ''' </summary>
    Private _IsiKoprusu_OtherString As String = "0::True::False::False::False"
    Public Property __IsiKoprusu_OtherString() As String
        Get
            Return _IsiKoprusu_OtherString
        End Get
        Set(ByVal Value As String)
            _IsiKoprusu_OtherString = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero-default Double. It is not derived from either of the two strings above.
    ''' </summary>
    Private _IsiKoprusu_IsiKoprusuGetir As Double = 0.0#
    Public Property __IsiKoprusu_IsiKoprusuGetir() As Double
        Get
            Return _IsiKoprusu_IsiKoprusuGetir
        End Get
        Set(ByVal Value As Double)
            _IsiKoprusu_IsiKoprusuGetir = Value
        End Set
    End Property

    ''' <summary>
    ''' Lazily created like the other DataSet properties. It is separate from dsIstKapi, although
    ''' assigning the same DataSet instance to both would make them share it.
    ''' </summary>
    Private _dsKapi As DataSet
    Public Property dsKapi() As DataSet
        Get
            ' Reading stores the new empty set, so a later read returns the same instance, not
            ' another new one.
            If _dsKapi Is Nothing Then _dsKapi = New DataSet
            Return _dsKapi
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _dsKapi Is Nothing Then _dsKapi = New DataSet
                ' Keeps the caller's reference. Edits the caller makes to that DataSet afterwards
                ' show up here too.
                _dsKapi = Value
            Catch ex As Exception
                _dsKapi = New DataSet
                _dsKapi = Value

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Separate storage from dsKapi. Assigning one leaves the other as it was.
    ''' </summary>
    Private _dsIstKapi As DataSet
    Public Property dsIstKapi() As DataSet
        Get
            If _dsIstKapi Is Nothing Then _dsIstKapi = New DataSet
            Return _dsIstKapi
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _dsIstKapi Is Nothing Then _dsIstKapi = New DataSet
                ' Ends holding exactly Value. Passing Nothing resets the field so that the next
                ' read creates an empty set.
                _dsIstKapi = Value
            Catch ex As Exception
                _dsIstKapi = New DataSet
                _dsIstKapi = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Starts as "Konutlar", while the Integer below starts at 8. They are separate fields, so
    ''' assigning either one leaves the other unchanged and the pair can fall out of step.
    ''' </summary>
    Private _OzgulDegerler_cmbBinalarText As String = "Konutlar"
    Public Property __OzgulDegerler_cmbBinalarText() As String
        Get
            Return _OzgulDegerler_cmbBinalarText
        End Get
        Set(ByVal Value As String)
            _OzgulDegerler_cmbBinalarText = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 8. Any Integer is accepted, and the class does not look up or update the matching
    ''' text above.
    ''' </summary>
    Private _OzgulDegerler_cmbBinalar As Integer = 8
    Public Property __OzgulDegerler_cmbBinalar() As Integer
        Get
            Return _OzgulDegerler_cmbBinalar
        End Get
        Set(ByVal Value As Integer)
            _OzgulDegerler_cmbBinalar = Value
        End Set
    End Property


    ''' <summary>
    ''' Integer rather than Boolean, so any number is stored, not just 0 and 1. Starts at 0.
    ''' </summary>
    Private _OzgulDegerler_rdbBuyukYukseklik As Integer = 0
    Public Property __OzgulDegerler_rdbBuyukYukseklik() As Integer
        Get
            Return _OzgulDegerler_rdbBuyukYukseklik
        End Get
        Set(ByVal Value As Integer)
            _OzgulDegerler_rdbBuyukYukseklik = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 1. The class does not tie this value to __OzgulDegerler_rdbBuyukYukseklik, so both
    ''' can be set to 1, or both to 0, at once.
    ''' </summary>
    Private _OzgulDegerler_rdbDogal As Integer = 1
    Public Property __OzgulDegerler_rdbDogal() As Integer
        Get
            Return _OzgulDegerler_rdbDogal
        End Get
        Set(ByVal Value As Integer)
            _OzgulDegerler_rdbDogal = Value
        End Set
    End Property

    ''' <summary>
    ''' OzgulDegerler numbers are plain stores. None of them is computed from another inside this
    ''' class, so changing this one leaves the others as they were.
    ''' </summary>
    Private _OzgulDegerler_txtAToplam As Double = 0.0#
    Public Property __OzgulDegerler_txtAToplam() As Double
        Get
            Return _OzgulDegerler_txtAToplam
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtAToplam = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero-default Double with no validation. A negative or zero value is stored as given.
    ''' </summary>
    Private _OzgulDegerler_txtVBrut As Double = 0.0#
    Public Property __OzgulDegerler_txtVBrut() As Double
        Get
            Return _OzgulDegerler_txtVBrut
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtVBrut = Value
        End Set
    End Property


    ''' <summary>
    ''' Stored independently: assigning __OzgulDegerler_txtAToplam or __OzgulDegerler_txtVBrut does
    ''' not change this value.
    ''' </summary>
    Private _OzgulDegerler_txtAV As Double = 0.0#
    Public Property __OzgulDegerler_txtAV() As Double
        Get
            Return _OzgulDegerler_txtAV
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtAV = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 19.0, unlike the other OzgulDegerler numbers, which start at 0.0.
    ''' </summary>
    Private _OzgulDegerler_txtTi As Double = 19.0#
    Public Property __OzgulDegerler_txtTi() As Double
        Get
            Return _OzgulDegerler_txtTi
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtTi = Value
        End Set
    End Property

    ''' <summary>
    ''' Independent of __Hesap_Hi: the two fields are separate, so setting one does not set the
    ''' other.
    ''' </summary>
    Private _OzgulDegerler_txtHi As Double = 0.0#
    Public Property __OzgulDegerler_txtHi() As Double
        Get
            Return _OzgulDegerler_txtHi
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtHi = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero-default Double store.
    ''' </summary>
    Private _OzgulDegerler_txtNh As Double = 0.0#
    Public Property __OzgulDegerler_txtNh() As Double
        Get
            Return _OzgulDegerler_txtNh
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtNh = Value
        End Set
    End Property

    ''' <summary>
    ''' Separate from __Hesap_Hh. Each keeps its own value.
    ''' </summary>
    Private _OzgulDegerler_txtHh As Double = 0.0#
    Public Property __OzgulDegerler_txtHh() As Double
        Get
            Return _OzgulDegerler_txtHh
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtHh = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain Double store with a zero default.
    ''' </summary>
    Private _OzgulDegerler_txtH As Double = 0.0#
    Public Property __OzgulDegerler_txtH() As Double
        Get
            Return _OzgulDegerler_txtH
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtH = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero default. The class does not calculate it, so it holds whatever value was last assigned.
    ''' </summary>
    Private _OzgulDegerler_txtHesaplananQ As Double = 0.0#
    Public Property __OzgulDegerler_txtHesaplananQ() As Double
        Get
            Return _OzgulDegerler_txtHesaplananQ
        End Get
        Set(ByVal Value As Double)
            _OzgulDegerler_txtHesaplananQ = Value
        End Set
    End Property


    ''' <summary>
    ''' Lazily created DataSet, independent of dsIstPencere.
    ''' </summary>
    Private _dsPencere As DataSet
    Public Property dsPencere() As DataSet
        Get
            If _dsPencere Is Nothing Then _dsPencere = New DataSet
            Return _dsPencere
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _dsPencere Is Nothing Then _dsPencere = New DataSet
                ' Stores the caller's reference after briefly creating a set that is then
                ' discarded.
                _dsPencere = Value
            Catch ex As Exception
                _dsPencere = New DataSet
                _dsPencere = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Separate field from dsPencere. A fresh instance gives each of them its own empty set on
    ''' first read.
    ''' </summary>
    Private _dsIstPencere As DataSet
    Public Property dsIstPencere() As DataSet
        Get
            If _dsIstPencere Is Nothing Then _dsIstPencere = New DataSet
            Return _dsIstPencere
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _dsIstPencere Is Nothing Then _dsIstPencere = New DataSet
                ' Ends holding Value. Nothing assigned here is replaced by an empty set on the
                ' next read.
                _dsIstPencere = Value
            Catch ex As Exception
                _dsIstPencere = New DataSet
                _dsIstPencere = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The Malzeme wall group has six DataSet properties: three kinds, each with a plain and an AU
    ''' variant. Every one follows the same lazy-create getter and reference-storing setter.
    ''' </summary>
    Private _Malzeme_DuvarDisHavayaAcik As DataSet
    Public Property Malzeme_DuvarDisHavayaAcik() As DataSet
        Get
            If _Malzeme_DuvarDisHavayaAcik Is Nothing Then _Malzeme_DuvarDisHavayaAcik = New DataSet
            Return _Malzeme_DuvarDisHavayaAcik
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_DuvarDisHavayaAcik Is Nothing Then _Malzeme_DuvarDisHavayaAcik = New DataSet
                ' Keeps the passed reference. The DataSet is shared, not duplicated.
                _Malzeme_DuvarDisHavayaAcik = Value
            Catch ex As Exception
                _Malzeme_DuvarDisHavayaAcik = New DataSet
                _Malzeme_DuvarDisHavayaAcik = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Separate DataSet from the other wall kinds. Assigning it affects no other property.
    ''' </summary>
    Private _Malzeme_DuvarIsitilmayanIcOrtamaBitisik As DataSet
    Public Property Malzeme_DuvarIsitilmayanIcOrtamaBitisik() As DataSet
        Get
            If _Malzeme_DuvarIsitilmayanIcOrtamaBitisik Is Nothing Then _Malzeme_DuvarIsitilmayanIcOrtamaBitisik = New DataSet
            Return _Malzeme_DuvarIsitilmayanIcOrtamaBitisik
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_DuvarIsitilmayanIcOrtamaBitisik Is Nothing Then _Malzeme_DuvarIsitilmayanIcOrtamaBitisik = New DataSet
                _Malzeme_DuvarIsitilmayanIcOrtamaBitisik = Value
            Catch ex As Exception
                _Malzeme_DuvarIsitilmayanIcOrtamaBitisik = New DataSet
                _Malzeme_DuvarIsitilmayanIcOrtamaBitisik = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Independent field. Reading it on a fresh instance creates its own empty set.
    ''' </summary>
    Private _Malzeme_DuvarTopragaTemasEden As DataSet
    Public Property Malzeme_DuvarTopragaTemasEden() As DataSet
        Get
            If _Malzeme_DuvarTopragaTemasEden Is Nothing Then _Malzeme_DuvarTopragaTemasEden = New DataSet
            Return _Malzeme_DuvarTopragaTemasEden
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_DuvarTopragaTemasEden Is Nothing Then _Malzeme_DuvarTopragaTemasEden = New DataSet
                _Malzeme_DuvarTopragaTemasEden = Value
            Catch ex As Exception
                _Malzeme_DuvarTopragaTemasEden = New DataSet
                _Malzeme_DuvarTopragaTemasEden = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The AU variant is a distinct field from Malzeme_DuvarDisHavayaAcik. The two hold the same
    ''' object only if a caller assigns the same instance to both.
    ''' </summary>
    Private _Malzeme_DuvarDisHavayaAcikAU As DataSet
    Public Property Malzeme_DuvarDisHavayaAcikAU() As DataSet
        Get
            If _Malzeme_DuvarDisHavayaAcikAU Is Nothing Then _Malzeme_DuvarDisHavayaAcikAU = New DataSet
            Return _Malzeme_DuvarDisHavayaAcikAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_DuvarDisHavayaAcikAU Is Nothing Then _Malzeme_DuvarDisHavayaAcikAU = New DataSet
                _Malzeme_DuvarDisHavayaAcikAU = Value
            Catch ex As Exception
                _Malzeme_DuvarDisHavayaAcikAU = New DataSet
                _Malzeme_DuvarDisHavayaAcikAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant with its own lazily created set.
    ''' </summary>
    Private _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU As DataSet
    Public Property Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU() As DataSet
        Get
            If _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU Is Nothing Then _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU = New DataSet
            Return _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU Is Nothing Then _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU = New DataSet
                _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU = Value
            Catch ex As Exception
                _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU = New DataSet
                _Malzeme_DuvarIsitilmayanIcOrtamaBitisikAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The last of the six wall properties. Like the others, it is created on first read.
    ''' </summary>
    Private _Malzeme_DuvarTopragaTemasEdenAU As DataSet
    Public Property Malzeme_DuvarTopragaTemasEdenAU() As DataSet
        Get
            If _Malzeme_DuvarTopragaTemasEdenAU Is Nothing Then _Malzeme_DuvarTopragaTemasEdenAU = New DataSet
            Return _Malzeme_DuvarTopragaTemasEdenAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_DuvarTopragaTemasEdenAU Is Nothing Then _Malzeme_DuvarTopragaTemasEdenAU = New DataSet
                _Malzeme_DuvarTopragaTemasEdenAU = Value
            Catch ex As Exception
                _Malzeme_DuvarTopragaTemasEdenAU = New DataSet
                _Malzeme_DuvarTopragaTemasEdenAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The Malzeme ceiling group has nine DataSet properties: three kinds, each with a plain, an AU
    ''' and an ASM variant.
    ''' </summary>
    Private _Malzeme_TavanUzeriAcik As DataSet
    Public Property Malzeme_TavanUzeriAcik() As DataSet
        Get
            If _Malzeme_TavanUzeriAcik Is Nothing Then _Malzeme_TavanUzeriAcik = New DataSet
            Return _Malzeme_TavanUzeriAcik
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanUzeriAcik Is Nothing Then _Malzeme_TavanUzeriAcik = New DataSet
                _Malzeme_TavanUzeriAcik = Value
            Catch ex As Exception
                _Malzeme_TavanUzeriAcik = New DataSet
                _Malzeme_TavanUzeriAcik = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Separate field. Reading it creates an empty set only for itself.
    ''' </summary>
    Private _Malzeme_TavanCatiliKullanilan As DataSet
    Public Property Malzeme_TavanCatiliKullanilan() As DataSet
        Get
            If _Malzeme_TavanCatiliKullanilan Is Nothing Then _Malzeme_TavanCatiliKullanilan = New DataSet
            Return _Malzeme_TavanCatiliKullanilan
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanCatiliKullanilan Is Nothing Then _Malzeme_TavanCatiliKullanilan = New DataSet
                _Malzeme_TavanCatiliKullanilan = Value
            Catch ex As Exception
                _Malzeme_TavanCatiliKullanilan = New DataSet
                _Malzeme_TavanCatiliKullanilan = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Independent of the other ceiling kinds. Assigning Nothing resets only this one.
    ''' </summary>
    Private _Malzeme_TavanCatiliKullanilmayan As DataSet
    Public Property Malzeme_TavanCatiliKullanilmayan() As DataSet
        Get
            If _Malzeme_TavanCatiliKullanilmayan Is Nothing Then _Malzeme_TavanCatiliKullanilmayan = New DataSet
            Return _Malzeme_TavanCatiliKullanilmayan
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanCatiliKullanilmayan Is Nothing Then _Malzeme_TavanCatiliKullanilmayan = New DataSet
                _Malzeme_TavanCatiliKullanilmayan = Value
            Catch ex As Exception
                _Malzeme_TavanCatiliKullanilmayan = New DataSet
                _Malzeme_TavanCatiliKullanilmayan = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant of the first ceiling kind, stored apart from its plain counterpart.
    ''' </summary>
    Private _Malzeme_TavanUzeriAcikAU As DataSet
    Public Property Malzeme_TavanUzeriAcikAU() As DataSet
        Get
            If _Malzeme_TavanUzeriAcikAU Is Nothing Then _Malzeme_TavanUzeriAcikAU = New DataSet
            Return _Malzeme_TavanUzeriAcikAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanUzeriAcikAU Is Nothing Then _Malzeme_TavanUzeriAcikAU = New DataSet
                _Malzeme_TavanUzeriAcikAU = Value
            Catch ex As Exception
                _Malzeme_TavanUzeriAcikAU = New DataSet
                _Malzeme_TavanUzeriAcikAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant with its own storage and lazy creation.
    ''' </summary>
    Private _Malzeme_TavanCatiliKullanilanAU As DataSet
    Public Property Malzeme_TavanCatiliKullanilanAU() As DataSet
        Get
            If _Malzeme_TavanCatiliKullanilanAU Is Nothing Then _Malzeme_TavanCatiliKullanilanAU = New DataSet
            Return _Malzeme_TavanCatiliKullanilanAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanCatiliKullanilanAU Is Nothing Then _Malzeme_TavanCatiliKullanilanAU = New DataSet
                _Malzeme_TavanCatiliKullanilanAU = Value
            Catch ex As Exception
                _Malzeme_TavanCatiliKullanilanAU = New DataSet
                _Malzeme_TavanCatiliKullanilanAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant. Writes to it do not reach the plain or ASM variants.
    ''' </summary>
    Private _Malzeme_TavanCatiliKullanilmayanAU As DataSet
    Public Property Malzeme_TavanCatiliKullanilmayanAU() As DataSet
        Get
            If _Malzeme_TavanCatiliKullanilmayanAU Is Nothing Then _Malzeme_TavanCatiliKullanilmayanAU = New DataSet
            Return _Malzeme_TavanCatiliKullanilmayanAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanCatiliKullanilmayanAU Is Nothing Then _Malzeme_TavanCatiliKullanilmayanAU = New DataSet
                _Malzeme_TavanCatiliKullanilmayanAU = Value
            Catch ex As Exception
                _Malzeme_TavanCatiliKullanilmayanAU = New DataSet
                _Malzeme_TavanCatiliKullanilmayanAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ASM variants exist for ceilings and floors but not for walls. This is the first of the three
    ''' ceiling ones.
    ''' </summary>
    Private _Malzeme_TavanUzeriAcikASM As DataSet
    Public Property Malzeme_TavanUzeriAcikASM() As DataSet
        Get
            If _Malzeme_TavanUzeriAcikASM Is Nothing Then _Malzeme_TavanUzeriAcikASM = New DataSet
            Return _Malzeme_TavanUzeriAcikASM
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanUzeriAcikASM Is Nothing Then _Malzeme_TavanUzeriAcikASM = New DataSet
                _Malzeme_TavanUzeriAcikASM = Value
            Catch ex As Exception
                _Malzeme_TavanUzeriAcikASM = New DataSet
                _Malzeme_TavanUzeriAcikASM = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ASM variant. It is a distinct DataSet unless a caller assigns a shared instance.
    ''' </summary>
    Private _Malzeme_TavanCatiliKullanilanASM As DataSet
    Public Property Malzeme_TavanCatiliKullanilanASM() As DataSet
        Get
            If _Malzeme_TavanCatiliKullanilanASM Is Nothing Then _Malzeme_TavanCatiliKullanilanASM = New DataSet
            Return _Malzeme_TavanCatiliKullanilanASM
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanCatiliKullanilanASM Is Nothing Then _Malzeme_TavanCatiliKullanilanASM = New DataSet
                _Malzeme_TavanCatiliKullanilanASM = Value
            Catch ex As Exception
                _Malzeme_TavanCatiliKullanilanASM = New DataSet
                _Malzeme_TavanCatiliKullanilanASM = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The last ceiling ASM variant, following the same lazy-create pattern.
    ''' </summary>
    Private _Malzeme_TavanCatiliKullanilmayanASM As DataSet
    Public Property Malzeme_TavanCatiliKullanilmayanASM() As DataSet
        Get
            If _Malzeme_TavanCatiliKullanilmayanASM Is Nothing Then _Malzeme_TavanCatiliKullanilmayanASM = New DataSet
            Return _Malzeme_TavanCatiliKullanilmayanASM
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TavanCatiliKullanilmayanASM Is Nothing Then _Malzeme_TavanCatiliKullanilmayanASM = New DataSet
                _Malzeme_TavanCatiliKullanilmayanASM = Value
            Catch ex As Exception
                _Malzeme_TavanCatiliKullanilmayanASM = New DataSet
                _Malzeme_TavanCatiliKullanilmayanASM = Value
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The Malzeme floor group mirrors the ceilings: three kinds, each with plain, AU and ASM
    ''' variants, nine properties in all.
    ''' </summary>
    Private _Malzeme_TabanDisHavayaAcik As DataSet
    Public Property Malzeme_TabanDisHavayaAcik() As DataSet
        Get
            If _Malzeme_TabanDisHavayaAcik Is Nothing Then _Malzeme_TabanDisHavayaAcik = New DataSet
            Return _Malzeme_TabanDisHavayaAcik
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanDisHavayaAcik Is Nothing Then _Malzeme_TabanDisHavayaAcik = New DataSet
                _Malzeme_TabanDisHavayaAcik = Value
            Catch ex As Exception
                _Malzeme_TabanDisHavayaAcik = New DataSet
                _Malzeme_TabanDisHavayaAcik = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Separate DataSet, created empty on first read.
    ''' </summary>
    Private _Malzeme_TabanIsitilmayanIcOrtamaBitisik As DataSet
    Public Property Malzeme_TabanIsitilmayanIcOrtamaBitisik() As DataSet
        Get
            If _Malzeme_TabanIsitilmayanIcOrtamaBitisik Is Nothing Then _Malzeme_TabanIsitilmayanIcOrtamaBitisik = New DataSet
            Return _Malzeme_TabanIsitilmayanIcOrtamaBitisik
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanIsitilmayanIcOrtamaBitisik Is Nothing Then _Malzeme_TabanIsitilmayanIcOrtamaBitisik = New DataSet
                _Malzeme_TabanIsitilmayanIcOrtamaBitisik = Value
            Catch ex As Exception
                _Malzeme_TabanIsitilmayanIcOrtamaBitisik = New DataSet
                _Malzeme_TabanIsitilmayanIcOrtamaBitisik = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Independent field. Assigning it leaves the other floor kinds untouched.
    ''' </summary>
    Private _Malzeme_TabanAcikGecitUzeri As DataSet
    Public Property Malzeme_TabanAcikGecitUzeri() As DataSet
        Get
            If _Malzeme_TabanAcikGecitUzeri Is Nothing Then _Malzeme_TabanAcikGecitUzeri = New DataSet
            Return _Malzeme_TabanAcikGecitUzeri
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanAcikGecitUzeri Is Nothing Then _Malzeme_TabanAcikGecitUzeri = New DataSet
                _Malzeme_TabanAcikGecitUzeri = Value
            Catch ex As Exception
                _Malzeme_TabanAcikGecitUzeri = New DataSet
                _Malzeme_TabanAcikGecitUzeri = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant of the first floor kind, stored apart from the plain one.
    ''' </summary>
    Private _Malzeme_TabanDisHavayaAcikAU As DataSet
    Public Property Malzeme_TabanDisHavayaAcikAU() As DataSet
        Get
            If _Malzeme_TabanDisHavayaAcikAU Is Nothing Then _Malzeme_TabanDisHavayaAcikAU = New DataSet
            Return _Malzeme_TabanDisHavayaAcikAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanDisHavayaAcikAU Is Nothing Then _Malzeme_TabanDisHavayaAcikAU = New DataSet
                _Malzeme_TabanDisHavayaAcikAU = Value
            Catch ex As Exception
                _Malzeme_TabanDisHavayaAcikAU = New DataSet
                _Malzeme_TabanDisHavayaAcikAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant with its own lazily created set.
    ''' </summary>
    Private _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU As DataSet
    Public Property Malzeme_TabanIsitilmayanIcOrtamaBitisikAU() As DataSet
        Get
            If _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU Is Nothing Then _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU = New DataSet
            Return _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU Is Nothing Then _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU = New DataSet
                _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU = Value
            Catch ex As Exception
                _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU = New DataSet
                _Malzeme_TabanIsitilmayanIcOrtamaBitisikAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' AU variant. Like the others, it holds whatever reference was last assigned.
    ''' </summary>
    Private _Malzeme_TabanAcikGecitUzeriAU As DataSet
    Public Property Malzeme_TabanAcikGecitUzeriAU() As DataSet
        Get
            If _Malzeme_TabanAcikGecitUzeriAU Is Nothing Then _Malzeme_TabanAcikGecitUzeriAU = New DataSet
            Return _Malzeme_TabanAcikGecitUzeriAU
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanAcikGecitUzeriAU Is Nothing Then _Malzeme_TabanAcikGecitUzeriAU = New DataSet
                _Malzeme_TabanAcikGecitUzeriAU = Value
            Catch ex As Exception
                _Malzeme_TabanAcikGecitUzeriAU = New DataSet
                _Malzeme_TabanAcikGecitUzeriAU = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ASM variant for floors, separate from the plain and AU fields.
    ''' </summary>
    Private _Malzeme_TabanDisHavayaAcikASM As DataSet
    Public Property Malzeme_TabanDisHavayaAcikASM() As DataSet
        Get
            If _Malzeme_TabanDisHavayaAcikASM Is Nothing Then _Malzeme_TabanDisHavayaAcikASM = New DataSet
            Return _Malzeme_TabanDisHavayaAcikASM
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanDisHavayaAcikASM Is Nothing Then _Malzeme_TabanDisHavayaAcikASM = New DataSet
                _Malzeme_TabanDisHavayaAcikASM = Value
            Catch ex As Exception
                _Malzeme_TabanDisHavayaAcikASM = New DataSet
                _Malzeme_TabanDisHavayaAcikASM = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ASM variant with independent storage.
    ''' </summary>
    Private _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM As DataSet
    Public Property Malzeme_TabanIsitilmayanIcOrtamaBitisikASM() As DataSet
        Get
            If _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM Is Nothing Then _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM = New DataSet
            Return _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM Is Nothing Then _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM = New DataSet
                _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM = Value
            Catch ex As Exception
                _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM = New DataSet
                _Malzeme_TabanIsitilmayanIcOrtamaBitisikASM = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The last floor ASM variant. A Nothing assignment is replaced by an empty set on the next
    ''' read.
    ''' </summary>
    Private _Malzeme_TabanAcikGecitUzeriASM As DataSet
    Public Property Malzeme_TabanAcikGecitUzeriASM() As DataSet
        Get
            If _Malzeme_TabanAcikGecitUzeriASM Is Nothing Then _Malzeme_TabanAcikGecitUzeriASM = New DataSet
            Return _Malzeme_TabanAcikGecitUzeriASM
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Malzeme_TabanAcikGecitUzeriASM Is Nothing Then _Malzeme_TabanAcikGecitUzeriASM = New DataSet
                _Malzeme_TabanAcikGecitUzeriASM = Value
            Catch ex As Exception
                _Malzeme_TabanAcikGecitUzeriASM = New DataSet
                _Malzeme_TabanAcikGecitUzeriASM = Value
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The Yogusma result group has eight DataSet properties: two for walls, three for ceilings and
    ''' three for floors. Each uses the same lazy-create getter.
    ''' </summary>
    Private _Yogusma_DuvarDisHavayaAcikSonuc As DataSet
    Public Property Yogusma_DuvarDisHavayaAcikSonuc() As DataSet
        Get
            If _Yogusma_DuvarDisHavayaAcikSonuc Is Nothing Then _Yogusma_DuvarDisHavayaAcikSonuc = New DataSet
            Return _Yogusma_DuvarDisHavayaAcikSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_DuvarDisHavayaAcikSonuc Is Nothing Then _Yogusma_DuvarDisHavayaAcikSonuc = New DataSet
                ' Stores the caller's DataSet by reference.
                _Yogusma_DuvarDisHavayaAcikSonuc = Value
            Catch ex As Exception
                _Yogusma_DuvarDisHavayaAcikSonuc = New DataSet
                _Yogusma_DuvarDisHavayaAcikSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Second wall result set, independent of the first.
    ''' </summary>
    Private _Yogusma_DuvarTopragaTemasEdenSonuc As DataSet
    Public Property Yogusma_DuvarTopragaTemasEdenSonuc() As DataSet
        Get
            If _Yogusma_DuvarTopragaTemasEdenSonuc Is Nothing Then _Yogusma_DuvarTopragaTemasEdenSonuc = New DataSet
            Return _Yogusma_DuvarTopragaTemasEdenSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_DuvarTopragaTemasEdenSonuc Is Nothing Then _Yogusma_DuvarTopragaTemasEdenSonuc = New DataSet
                _Yogusma_DuvarTopragaTemasEdenSonuc = Value
            Catch ex As Exception
                _Yogusma_DuvarTopragaTemasEdenSonuc = New DataSet
                _Yogusma_DuvarTopragaTemasEdenSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' First ceiling result set. It is separate from Malzeme_TavanUzeriAcik, even though both share
    ''' the same kind in their names.
    ''' </summary>
    Private _Yogusma_TavanUzeriAcikSonuc As DataSet
    Public Property Yogusma_TavanUzeriAcikSonuc() As DataSet
        Get
            If _Yogusma_TavanUzeriAcikSonuc Is Nothing Then _Yogusma_TavanUzeriAcikSonuc = New DataSet
            Return _Yogusma_TavanUzeriAcikSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_TavanUzeriAcikSonuc Is Nothing Then _Yogusma_TavanUzeriAcikSonuc = New DataSet
                _Yogusma_TavanUzeriAcikSonuc = Value
            Catch ex As Exception
                _Yogusma_TavanUzeriAcikSonuc = New DataSet
                _Yogusma_TavanUzeriAcikSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Its own field, created empty on first read.
    ''' </summary>
    Private _Yogusma_TavanCatiliKullanilanSonuc As DataSet
    Public Property Yogusma_TavanCatiliKullanilanSonuc() As DataSet
        Get
            If _Yogusma_TavanCatiliKullanilanSonuc Is Nothing Then _Yogusma_TavanCatiliKullanilanSonuc = New DataSet
            Return _Yogusma_TavanCatiliKullanilanSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_TavanCatiliKullanilanSonuc Is Nothing Then _Yogusma_TavanCatiliKullanilanSonuc = New DataSet
                _Yogusma_TavanCatiliKullanilanSonuc = Value
            Catch ex As Exception
                _Yogusma_TavanCatiliKullanilanSonuc = New DataSet
                _Yogusma_TavanCatiliKullanilanSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Independent result set. Writing it affects no Malzeme property.
    ''' </summary>
    Private _Yogusma_TavanCatiliKullanilmayanSonuc As DataSet
    Public Property Yogusma_TavanCatiliKullanilmayanSonuc() As DataSet
        Get
            If _Yogusma_TavanCatiliKullanilmayanSonuc Is Nothing Then _Yogusma_TavanCatiliKullanilmayanSonuc = New DataSet
            Return _Yogusma_TavanCatiliKullanilmayanSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_TavanCatiliKullanilmayanSonuc Is Nothing Then _Yogusma_TavanCatiliKullanilmayanSonuc = New DataSet
                _Yogusma_TavanCatiliKullanilmayanSonuc = Value
            Catch ex As Exception
                _Yogusma_TavanCatiliKullanilmayanSonuc = New DataSet
                _Yogusma_TavanCatiliKullanilmayanSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' First floor result set, stored separately from the Malzeme floor tables.
    ''' </summary>
    Private _Yogusma_TabanDisHavayaAcikSonuc As DataSet
    Public Property Yogusma_TabanDisHavayaAcikSonuc() As DataSet
        Get
            If _Yogusma_TabanDisHavayaAcikSonuc Is Nothing Then _Yogusma_TabanDisHavayaAcikSonuc = New DataSet
            Return _Yogusma_TabanDisHavayaAcikSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_TabanDisHavayaAcikSonuc Is Nothing Then _Yogusma_TabanDisHavayaAcikSonuc = New DataSet
                _Yogusma_TabanDisHavayaAcikSonuc = Value
            Catch ex As Exception
                _Yogusma_TabanDisHavayaAcikSonuc = New DataSet
                _Yogusma_TabanDisHavayaAcikSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Separate field with lazy creation.
    ''' </summary>
    Private _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc As DataSet
    Public Property Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc() As DataSet
        Get
            If _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc Is Nothing Then _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc = New DataSet
            Return _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc Is Nothing Then _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc = New DataSet
                _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc = Value
            Catch ex As Exception
                _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc = New DataSet
                _Yogusma_TabanIsitilmayanIcOrtamaBitisikSonuc = Value
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The last result set. Assigning Nothing makes the next read return a new empty set.
    ''' </summary>
    Private _Yogusma_TabanAcikGecitUzeriSonuc As DataSet
    Public Property Yogusma_TabanAcikGecitUzeriSonuc() As DataSet
        Get
            If _Yogusma_TabanAcikGecitUzeriSonuc Is Nothing Then _Yogusma_TabanAcikGecitUzeriSonuc = New DataSet
            Return _Yogusma_TabanAcikGecitUzeriSonuc
        End Get
        Set(ByVal Value As DataSet)
            Try ''Burada hata olursa yeni yarat
                If _Yogusma_TabanAcikGecitUzeriSonuc Is Nothing Then _Yogusma_TabanAcikGecitUzeriSonuc = New DataSet
                _Yogusma_TabanAcikGecitUzeriSonuc = Value
            Catch ex As Exception
                _Yogusma_TabanAcikGecitUzeriSonuc = New DataSet
                _Yogusma_TabanAcikGecitUzeriSonuc = Value
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The constructor body is empty, so a new instance holds only the field initializer values.
    ''' Every table field stays Nothing until its property is first read or assigned.
    ''' </summary>
    Public Sub New()

    End Sub


End Class
End Namespace
