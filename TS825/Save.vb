' A modal form that saves the rows of a table passed in by the caller under a typed name, lists
' the names already stored, and deletes the selected one. The caller must call DtGetir before the
' save button is used, because SaveData reads that copy. A name already stored is refused.
Option Strict On

Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class Save
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
    Dim dtSaveTable As DataTable

    Private Sub Save_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KayitliIsimleriGetir()
    End Sub
    ''' <summary>
    ''' DtGetir stores a copy of the caller's table, so later edits by the caller don't change what
    ''' is saved.
    ''' </summary>
    Public Sub DtGetir(ByVal dt As DataTable)
        dtSaveTable = New DataTable
        dtSaveTable = dt.Copy()
    End Sub

    Private Sub btnKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKaydet.Click
        If txtKayitAdi.Text = "" Then
            MsgBox("Kayıt Alanı Boş Bırakılamaz", , "Uyarı")
        Else
            SaveData(txtKayitAdi.Text)
        End If
        ' The list is refreshed whether or not the save went through.
        KayitliIsimleriGetir()
    End Sub

    Private Function SaveData(ByVal Isim As String) As Object

        Dim KayitAlindimi As Integer
        ' Only a result of zero counts as a free name; any other value is treated as already
        ' taken.
        KayitAlindimi = IK_TNM.TanimFonksiyonlari.BilesenListesiAdKontrol(Isim)

        If KayitAlindimi = 0 Then
            ' Each row is stored under the same name. The passed table must have these four
            ' columns.
            For Each r As DataRow In dtSaveTable.Rows
                IK_TNM.TanimFonksiyonlari.BilesenListesiKaydet(Isim, CStr(r.Item("d(m)")), CStr(r.Item("Malzeme Adı")), CStr(r.Item("Lamda(W/mK)")), CStr(r.Item("µ")))
            Next
            MsgBox("Kayıt Edildi", , "Uyarı")
            txtKayitAdi.Text = ""
            ' Closed, not hidden: under Mono a hidden modal form keeps the program waiting on it.
            Me.Close()
        Else
            MsgBox("Girilen kayıt sistemde mevcuttur." & Chr(13) & Chr(10) & "Lütfen yeni bir isim giriniz.", , "Uyarı")
            txtKayitAdi.Focus()
            txtKayitAdi.Text = ""
        End If
    End Function

    Private Sub btnCikis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCikis.Click
        Me.Close()
    End Sub
    Public Sub KayitliIsimleriGetir()
        lstKayitlar.DataSource = IK_TNM.TanimFonksiyonlari.BilesenListesiGetir()
        lstKayitlar.DisplayMember = "KayitAdi"
        lstKayitlar.ValueMember = "KayitAdi"
    End Sub

    Private Sub btnSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSil.Click
        Try
            ' Only Yes deletes; No and Cancel both leave the list unchanged.
            If MsgBox("Silmek istediğinizden eminmisiniz?", MsgBoxStyle.YesNoCancel, "Uyarı") = MsgBoxResult.Yes Then
                Dim ID As String
                ' SelectedValue holds the KayitAdi of the chosen entry, because
                ' KayitliIsimleriGetir sets it as ValueMember.
                ID = CType(lstKayitlar.SelectedValue, String)
                IK_TNM.TanimFonksiyonlari.BilesenSil(ID)
                Call KayitliIsimleriGetir()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Uyarı")
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever the form is shown and again when it is hidden.
    ''' </summary>
    Private Sub Save_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        IK_TNM.TanimFonksiyonlari.SetFormPosition(Me)
    End Sub
End Class
