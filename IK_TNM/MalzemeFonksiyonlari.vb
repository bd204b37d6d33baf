' Fills a ListView with material rows and builds the strings that go with each item. MalzemeDoldur
' asks TanimFonksiyonlari.MalzemeDegerleriGetir for the rows under an ID and inserts each one at a
' running position. It indents each label by level through BosluklariAyarla, which calls
' AltMaddesiVarMi to decide whether a " + " marker is shown, adds three formatted value columns
' and stores a fixed-width tag from TagOlustur. KodIDGetir and MalzemeAltSinirGetir copy ID/code
' pairs or filtered rows out of a DataTable, and all methods are Shared with no stored state.
Imports System.Windows.Forms

Public Class MalzemeFonksiyonlari
    Public Structure MalzemeKod
        Dim ID As Integer
        Dim Kod As String
    End Structure
    Public Structure MalzemeOzellik
        Dim ID, BagID As Integer
        Dim Cesit As Byte
    End Structure
    ''' <summary>
    ''' Copies MalzemeID and Kod from every row of dt, in row order, into a MalzemeKod array
    ''' returned as Array.
    ''' </summary>
    Public Shared Function KodIDGetir(ByVal dt As DataTable) As Array
        Dim index As Int32
        Dim i As Integer = 0
        index = 0

        Dim Malzemeler() As MalzemeKod
        For Each dr As DataRow In dt.Rows
            ' Growing to i+1 on each row leaves one spare element, so n rows give n+1 elements
            ' with the last at default values; an empty table never enters the loop and Nothing is
            ' returned.
            ReDim Preserve Malzemeler(i + 1)
            Malzemeler(i).ID = dr.Item("MalzemeID")
            Malzemeler(i).Kod = dr.Item("Kod")
            i += 1
        Next
        Return Malzemeler
    End Function
    ''' <summary>
    ''' index is the list position before which the first row goes; rows are inserted in order at
    ''' index, index+1 and so on, pushing later items down, and dt is the full material table used
    ''' for every lookup.
    ''' </summary>
    Public Shared Function MalzemeDoldur( _
    ByVal MlzList As Object, ByVal lwMlz As ListView, _
    ByVal ID As Integer, ByVal index As Integer, _
    ByVal dt As DataTable)

        Dim dttemp As DataTable
        Dim strAdi As String
        Dim Malzemeler() As MalzemeKod = CType(MlzList, MalzemeKod())
        Dim oldml As Integer = UBound(Malzemeler)
        ReDim Preserve Malzemeler(oldml + 1)

        dttemp = TanimFonksiyonlari.MalzemeDegerleriGetir(dt, ID)

        For Each dr As DataRow In dttemp.Rows
            Malzemeler(oldml).ID = dr.Item("MalzemeID")
            Malzemeler(oldml).Kod = dr.Item("Kod")
            strAdi = dr.Item("Kod") & "   " & dr.Item("Ad")
            ' index is raised before use so index-1 is the slot for this row; with index 3 the
            ' first three rows land at positions 3, 4 and 5.
            index += 1

            lwMlz.Items.Insert(index - 1, BosluklariAyarla(strAdi, dr.Item("Cesit"), dr.Item("MalzemeID"), dt))
            If dr.Item("BirimHacim").ToString = "" Then
                lwMlz.Items(index - 1).SubItems.Add("")
            Else
                ' Values longer than one character get their dots turned into commas for display,
                ' while a one-character value has a dot replaced by a space, so a lone "." shows
                ' as blank.
                lwMlz.Items(index - 1).SubItems.Add(IIf(Len(dr.Item("BirimHacim")) > 1, Replace(dr.Item("BirimHacim"), ".", ","), _
                   Replace(dr.Item("BirimHacim"), ".", " ")))
            End If
            lwMlz.Items(index - 1).SubItems.Add(IIf(Len(dr.Item("Iletkenlik")) > 1, Replace(dr.Item("Iletkenlik"), ".", ","), _
                   Replace(dr.Item("Iletkenlik"), ".", " ")))
            lwMlz.Items(index - 1).SubItems.Add(IIf(Len(dr.Item("DifFaktoru")) > 1, Replace(dr.Item("DifFaktoru"), ".", ","), _
                   Replace(dr.Item("DifFaktoru"), ".", " ")))
            ' The tag packs MalzemeID, KokID, a 0 flag and Cesit in the fixed layout of
            ' TagOlustur.
            lwMlz.Items(index - 1).Tag = MalzemeFonksiyonlari.TagOlustur(dr.Item("MalzemeID"), dr.Item("KokID"), 0, dr.Item("Cesit"))
        Next
    End Function
    ''' <summary>
    ''' Right-aligns each of the four values in a four-character field, so ID 12, BagID 3, acikmi 0,
    ''' Cesit 2 give "  12   3   0   2", 16 characters that can be cut at fixed offsets; each value
    ''' must be at most four characters long because Space gets 4 minus its length.
    ''' </summary>
    Public Shared Function TagOlustur(ByVal ID As Integer, ByVal BagID As Integer, ByVal acikmi As Byte, ByVal Cesit As Integer) As String
        TagOlustur = _
        Space(4 - Len(CStr(ID))) & _
        CStr(ID) & _
        Space(4 - Len(CStr(BagID))) & _
        CStr(BagID) & _
        Space(4 - Len(CStr(acikmi))) & _
        CStr(acikmi) & _
        Space(4 - Len(CStr(Cesit))) & _
        CStr(Cesit)
        Return TagOlustur
    End Function
    ''' <summary>
    ''' Indents a label by its level Cesit: items with children get a " + " marker after 0, 5, 13,
    ''' 24 or 38 spaces for Cesit 0 to 4 (Cesit+34 above that), childless items get Cesit*9 spaces,
    ''' so Cesit 3 gives 27, and level 5 gets 47; a childless item with Cesit outside 0 to 5 matches
    ''' no case and Nothing is returned.
    ''' </summary>
    Public Shared Function BosluklariAyarla(ByVal Str As String, ByVal Cesit As Integer, ByVal ID As Integer, ByVal dt As DataTable)
        If AltMaddesiVarMi(dt, ID) = True Then
            Select Case Cesit
                Case 0
                    BosluklariAyarla = Space(Cesit) + " + " + Str
                Case 1
                    BosluklariAyarla = Space(Cesit + 4) + " + " + Str
                Case 2
                    BosluklariAyarla = Space(Cesit + 11) + " + " + Str
                Case 3
                    BosluklariAyarla = Space(Cesit + 21) + " + " + Str
                Case 4
                    BosluklariAyarla = Space(Cesit + 34) + " + " + Str
                Case Else
                    BosluklariAyarla = Space(Cesit + 34) + " + " + Str
            End Select
        Else
            Select Case Cesit
                Case 0, 1, 2, 3, 4
                    BosluklariAyarla = Space(Cesit * 9) & Str
                Case 5
                    BosluklariAyarla = Space(Cesit * 9 + 2) & Str
            End Select
        End If

        Return BosluklariAyarla
    End Function


    ''' <summary>
    ''' Counts the rows MalzemeDegerleriGetir returns for rootID and reports True when there is at
    ''' least one.
    ''' </summary>
    Public Shared Function AltMaddesiVarMi(ByVal dt As DataTable, ByVal rootID As Int32) As Boolean
        Dim dt1 As DataTable
        Dim i As Integer = 0

        dt1 = TanimFonksiyonlari.MalzemeDegerleriGetir(dt, rootID)
        For Each dr As DataRow In dt1.Rows
            i += 1
        Next

        If i = 0 Then
            AltMaddesiVarMi = False
        Else
            AltMaddesiVarMi = True
        End If
    End Function
    ''' <summary>
    ''' Builds a fresh table with the nine columns below and copies in the rows of dt whose KokID
    ''' equals KokID and whose MalzemeID is greater than ID.
    ''' </summary>
    Public Shared Function MalzemeAltSinirGetir( _
    ByVal ID As Integer, _
    ByVal KokID As Integer, _
    ByVal dt As DataTable) As DataTable

        Dim dt1 As New DataTable

        Dim cMalzemeID As New DataColumn("MalzemeID")
        With cMalzemeID
            .AutoIncrement = True
            .DataType = System.Type.GetType("System.Int64")
        End With
        dt1.Columns.Add(cMalzemeID)

        Dim cKokID As New DataColumn("KokID")
        With cKokID
            .DataType = System.Type.GetType("System.Int64")
        End With
        dt1.Columns.Add(cKokID)

        Dim cCesit As New DataColumn("Cesit")
        With cCesit
            .DataType = System.Type.GetType("System.Int64")
        End With
        dt1.Columns.Add(cCesit)

        Dim cAd As New DataColumn("Ad")
        With cAd
            .DataType = System.Type.GetType("System.String")
        End With
        dt1.Columns.Add(cAd)

        Dim cBirimHacim As New DataColumn("BirimHacim")
        With cBirimHacim
            .DataType = System.Type.GetType("System.String")
        End With
        dt1.Columns.Add(cBirimHacim)

        Dim cIletkenlik As New DataColumn("Iletkenlik")
        With cIletkenlik
            .DataType = System.Type.GetType("System.String")
        End With
        dt1.Columns.Add(cIletkenlik)

        Dim cDifFaktoru As New DataColumn("DifFaktoru")
        With cDifFaktoru
            .DataType = System.Type.GetType("System.String")
        End With
        dt1.Columns.Add(cDifFaktoru)

        Dim cKod As New DataColumn("Kod")
        With cKod
            .DataType = System.Type.GetType("System.String")
        End With
        dt1.Columns.Add(cKod)

        Dim cOrderColumn As New DataColumn("OrderColumn")
        With cOrderColumn
            .DataType = System.Type.GetType("System.Int64")
        End With
        dt1.Columns.Add(cOrderColumn)

        ' Rows are added by ItemArray, so dt must have the same columns in the same order as dt1;
        ' each matching row's values are copied, not the row itself.
        For Each dr As DataRow In dt.Select("KokID =" & CStr(KokID) & "AND MalzemeID >" & CStr(ID)).Clone
            dt1.Rows.Add(dr.ItemArray)
        Next

        Return dt1
    End Function

End Class
