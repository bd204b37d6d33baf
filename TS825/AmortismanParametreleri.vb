' A form that shows up to five label pairs for each of two lookup tables, and fills two text boxes
' from a combo box. On load, each table from AmortismanKazanVerimiDondur and
' AmortismanAltIsilDegeriDondur is read row by row: column 1 goes to one label and column 0 to its
' partner, and any pairs left unused are hidden. LoadComboAndValue binds the combo to the first
' table, and each selection splits its DefaultValue on "|" into the two text boxes. The
' constructor turns on double buffering.
Imports System.Drawing.Design
Imports IK_TNM.TanimFonksiyonlari
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Public Class AmortismanParametreleri

    ''' <summary>
    ''' Painting to an off-screen buffer, with all painting done in WM_PAINT, cuts flicker when the
    ''' form redraws.
    ''' </summary>
    Public Sub EnableDoubleBuffering()
        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(ControlStyles.DoubleBuffer Or _
        ControlStyles.UserPaint Or _
        ControlStyles.AllPaintingInWmPaint, _
        True)

        ' UpdateStyles applies the new style bits to the form's existing window.
        Me.UpdateStyles()
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Scaled to a wider system font (Mono), the right-anchored groups grow past the page: the
        ' form keeps its designed size.
        Me.AutoScaleMode = AutoScaleMode.None
        ' This runs after InitializeComponent, so the styles apply to the form once its controls
        ' are built.
        EnableDoubleBuffering()
        'Add any initialization after the InitializeComponent() call

    End Sub
    Private Sub AmortismanParametreleri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are fetched before any label is touched. Each row fills one label pair, and
        ' the row's position picks which pair.
        Dim dt As DataTable = AmortismanKazanVerimiDondur()
        Dim dt2 As DataTable = AmortismanAltIsilDegeriDondur()
        If dt.Rows.Count > 0 Then
            ' c is the 1-based position of the row. Rows after the fifth are still counted but
            ' have no labels.
            Dim c As Integer = 1
            For Each dr As DataRow In dt.Rows
                If c = 1 Then
                    lblY1.Text = CType(dr(1), String)
                    lby1b.Text = CType(dr(0), String)
                ElseIf c = 2 Then
                    lblY2.Text = CType(dr(1), String)
                    lby2b.Text = CType(dr(0), String)
                ElseIf c = 3 Then
                    lblY3.Text = CType(dr(1), String)
                    lby3b.Text = CType(dr(0), String)
                ElseIf c = 4 Then
                    lblY4.Text = CType(dr(1), String)
                    lby4b.Text = CType(dr(0), String)
                ElseIf c = 5 Then
                    lblY5.Text = CType(dr(1), String)
                    lby5b.Text = CType(dr(0), String)
                End If
                c = c + 1
            Next
            ' After the loop, c is one past the row count. With 3 rows it ends at 4 and becomes 3,
            ' so the next loop runs i = 5, 4 and hides pairs 5 and 4. With 7 rows it becomes 7 and
            ' is clamped to 5, so the loop runs zero times.
            c = c - 1
            If c > 5 Then
                c = 5
            End If
            For i As Integer = 5 To c + 1 Step -1
                If i = 1 Then
                    lblY1.Visible = False
                    lby1b.Visible = False
                ElseIf i = 2 Then
                    lblY2.Visible = False
                    lby2b.Visible = False
                ElseIf i = 3 Then
                    lblY3.Visible = False
                    lby3b.Visible = False
                ElseIf i = 4 Then
                    lblY4.Visible = False
                    lby4b.Visible = False
                ElseIf i = 5 Then
                    lblY5.Visible = False
                    lby5b.Visible = False
                End If
            Next
        Else
            ' With an empty table, no pair has text, so all five are hidden.
            lblY1.Visible = False
            lby1b.Visible = False
            lblY2.Visible = False
            lby2b.Visible = False
            lblY3.Visible = False
            lby3b.Visible = False
            lblY4.Visible = False
            lby4b.Visible = False
            lblY5.Visible = False
            lby5b.Visible = False
        End If
        ' The second table follows the same steps with the A label pairs, and its own counter is
        ' reset to 1.
        If dt2.Rows.Count > 0 Then
            Dim c As Integer = 1
            For Each dr As DataRow In dt2.Rows
                If c = 1 Then
                    lblA1.Text = CType(dr(1), String)
                    lblA1B.Text = CType(dr(0), String)
                ElseIf c = 2 Then
                    lblA2.Text = CType(dr(1), String)
                    lblA2B.Text = CType(dr(0), String)
                ElseIf c = 3 Then
                    lblA3.Text = CType(dr(1), String)
                    lblA3B.Text = CType(dr(0), String)
                ElseIf c = 4 Then
                    lblA4.Text = CType(dr(1), String)
                    lblA4B.Text = CType(dr(0), String)
                ElseIf c = 5 Then
                    lblA5.Text = CType(dr(1), String)
                    lblA5B.Text = CType(dr(0), String)
                End If
                c = c + 1
            Next
            c = c - 1
            If c > 5 Then
                c = 5
            End If
            For i As Integer = 5 To c + 1 Step -1
                If i = 1 Then
                    lblA1.Visible = False
                    lblA1B.Visible = False
                ElseIf i = 2 Then
                    lblA2.Visible = False
                    lblA2B.Visible = False
                ElseIf i = 3 Then
                    lblA3.Visible = False
                    lblA3B.Visible = False
                ElseIf i = 4 Then
                    lblA4.Visible = False
                    lblA4B.Visible = False
                ElseIf i = 5 Then
                    lblA5.Visible = False
                    lblA5B.Visible = False
                End If
            Next
        Else
            lblA1.Visible = False
            lblA1B.Visible = False
            lblA2.Visible = False
            lblA2B.Visible = False
            lblA3.Visible = False
            lblA3B.Visible = False
            lblA4.Visible = False
            lblA4B.Visible = False
            lblA5.Visible = False
            lblA5B.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Load does not call this method, so the combo stays empty until other code does.
    ''' DisplayMember and ValueMember name the columns that the first table's rows must have.
    ''' </summary>
    Public Sub LoadComboAndValue()
        cmbYakitTuru.DataSource = AmortismanKazanVerimiDondur()
        cmbYakitTuru.DisplayMember = "YakitTipi"
        cmbYakitTuru.ValueMember = "DefaultValue"
    End Sub
    Private Sub cmbYakitTuru_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbYakitTuru.SelectedIndexChanged
        Try
            ' When SelectedValue is a whole row view, the DefaultValue column is read from it.
            ' Otherwise the conversion throws, and the Catch block treats SelectedValue as the
            ' value itself.
            Dim dr As DataRowView = cmbYakitTuru.SelectedValue
            ' A value such as "X|Y" puts X in txtKazanVerimi and Y in txtAltIsilDegeri. Any parts
            ' after the second are ignored.
            Dim st() As String = dr("DefaultValue").ToString.Split("|")
            Me.txtKazanVerimi.Text = st(0)
            Me.txtAltIsilDegeri.Text = st(1)
        Catch ex As Exception
            ' This handles the same "|" split when SelectedValue is already the bound DefaultValue
            ' rather than a row view.
            Dim st() As String = cmbYakitTuru.SelectedValue.ToString.Split("|")
            Me.txtKazanVerimi.Text = st(0)
            Me.txtAltIsilDegeri.Text = st(1)
        End Try
    End Sub
End Class
