' Lets the user pick a saved component group and preview its rows in a grid before choosing to
' load it. On load, the combo box is filled from BilesenListesiGetir. Selecting an entry asks
' BilesenListele for that group's table and binds it to dgYukle. The load and exit buttons set
' BilesenYukle to True or False and close the form, so the caller reads that flag afterwards.
Option Explicit On 

Imports IK_TNM.TanimFonksiyonlari

Partial Public Class Load

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Definitions"
    ''' <summary>
    ''' Starts False, so closing the form any way other than the load button reports no load.
    ''' </summary>
    Private YuklemeDurumu As Boolean = False
    Private dtTemplate As DataTable
#End Region


#Region "properties"
    ''' <summary>
    ''' Typed Object but backed by a Boolean; the setter passes the value through CBool, which
    ''' throws for values it cannot convert.
    ''' </summary>
    Public Property BilesenYukle() As Object
        Get
            Return YuklemeDurumu
        End Get
        Set(ByVal Value As Object)
            YuklemeDurumu = CBool(Value)
        End Set
    End Property


#End Region
#Region "Formkontrolleri"
    ''' <summary>
    ''' The combo box is filled first, and that fill closes the form when the database has no
    ''' groups.
    ''' </summary>
    Private Sub Load_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        KayitlariGetir()
        TableOlustur()
    End Sub

    Private Sub btnYukle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYukle.Click

        BilesenYukle = True
        Close()

    End Sub

    Private Sub btnCikis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCikis.Click

        BilesenYukle = False
        Close()

    End Sub

    Public Sub KayitlariGetir()
        'combobox?? doldur.
        Dim dtKayitlar As New DataTable
        Dim dR As DataRow

        dtKayitlar = BilesenListesiGetir()

        cmbKayitlar.Items.Clear()

        If dtKayitlar.Rows.Count > 0 Then
            For Each dR In dtKayitlar.Rows

                cmbKayitlar.Items.Add(dR("KayitAdi"))

            Next
            ' Setting the index raises SelectedValueChanged, so the first group is listed in the
            ' grid at once.
            cmbKayitlar.SelectedIndex = 0
        Else
            MessageBox.Show("Veri Tabanında projeye dahil edilebilecek bileşen grubu bulunamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            BilesenYukle = False
            Close()
        End If
    End Sub

    Private Sub cmbKayitlar_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKayitlar.SelectedValueChanged

        dtTemplate = BilesenListele(cmbKayitlar.Text)

        ' The grid's first table style must exist, and its MappingName must match the bound
        ' table's name for the style to apply.
        dgYukle.TableStyles(0).MappingName = dtTemplate.TableName
        dgYukle.DataSource = dtTemplate

    End Sub
    Public Sub TableOlustur()

        'Datasetin template tablosunu oluştur.
        dtTemplate = New DataTable("KayitTable")


        Dim dcDM As DataColumn = New DataColumn("DM")
        dcDM.DataType = Type.GetType("System.Double")
        dcDM.DefaultValue = 0
        dcDM.ColumnName = "DM"
        dtTemplate.Columns.Add(dcDM)

        Dim dcBilesen As DataColumn = New DataColumn("Bilesen")
        dcBilesen.DataType = Type.GetType("System.String")
        dcBilesen.ColumnName = "Bilesen"
        ' Storing a Bilesen value longer than 200 characters throws an exception.
        dcBilesen.MaxLength = 200
        dtTemplate.Columns.Add(dcBilesen)

        Dim dcLamda As DataColumn = New DataColumn("Lamda")
        dcLamda.DataType = Type.GetType("System.Double")
        dcLamda.ColumnName = "Lamda"
        dtTemplate.Columns.Add(dcLamda)

        Dim dcU As DataColumn = New DataColumn("U")
        dcU.ColumnName = "U"
        dcU.DataType = Type.GetType("System.Int64")
        dtTemplate.Columns.Add(dcU)

    End Sub

#End Region

   ''' <summary>
   ''' Runs both when the form is shown and when it is hidden.
   ''' </summary>
   Private Sub Load_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Call SetFormPosition(Me)
    End Sub
End Class
