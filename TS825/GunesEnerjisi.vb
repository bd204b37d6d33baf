' Defines a Windows Forms form whose fields are its controls: group boxes and radio buttons named
' with the prefixes Kuzey, Dogu, Bati, Guney and Yatay and combinations of them, text boxes and
' check boxes that share suffixes such as RKuzey, plus a tab control, combo box, tool tip and
' buttons. Construction runs the base Form constructor, then InitializeComponent, then
' EnableDoubleBuffering, in that order. Dispose releases the components container only on an
' explicit dispose, then always defers to the base Form. The fields _dizi, dsGunesIsiKazanci and
' frmGunesII start as Nothing, and this class's Dispose does not release them.
Partial Public Class GunesEnerjisi
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls declared below stay Nothing until InitializeComponent assigns them, so no code
    ''' in this constructor may touch a control before that call.
    ''' </summary>
    Public Sub New()
        ' The base Form is fully constructed first, so the form's own properties are ready when
        ' InitializeComponent sets them.
        MyBase.New()
        InitializeComponent()
        ' This runs after InitializeComponent, so every control it could reach already exists;
        ' moving it earlier would let it meet Nothing fields.
        EnableDoubleBuffering()
    End Sub

    ''' <summary>
    ''' This follows the standard dispose pattern. disposing is True when Dispose() is called
    ''' explicitly and False when the finalizer calls it. Managed objects are released only in the
    ''' True case, because during finalization they may already have been finalized.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' On the finalizer path this block is skipped and only the base class cleanup below runs.
        If disposing Then
            ' The guard covers a form whose container was never created; calling Dispose on
            ' Nothing would raise a NullReferenceException.
            If Not (components Is Nothing) Then
                ' Disposing the container disposes every component that was added to it, so those
                ' components need no separate cleanup here.
                components.Dispose()
            End If
        End If
        ' This runs on both paths, letting Form release its window handle and its child controls
        ' whatever the value of disposing is.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events with Handles clauses. Assigning a new
    ''' control to such a field detaches the old handlers and attaches them to the new control.
    ''' Friend makes the fields reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents grpKuzey1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblToplam As System.Windows.Forms.Label
    Friend WithEvents txtToplam As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Radio buttons that share a parent container are mutually exclusive in Windows Forms, so
    ''' which group box holds each one decides which choices can be made together.
    ''' </summary>
    Friend WithEvents rdbKuzeyRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' Any controls placed on this tab control's pages are created whenever the form is, even while
    ''' their page is not showing.
    ''' </summary>
    Friend WithEvents tbCtrlGunes As System.Windows.Forms.TabControl
    Friend WithEvents rdbKuzeyRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rdbKuzeyRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents grpDogu1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ToolTip shows text for controls only after SetToolTip has been called for each of them.
    ''' </summary>
    Friend WithEvents toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents grpDogu2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents rdbDoguRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents rdbDoguG050 As System.Windows.Forms.RadioButton
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents grpBox03 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRKuzey As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents rdbDoguG075 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDoguG085 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDoguRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents grpBati2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rdbDoguRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBatiG050 As System.Windows.Forms.RadioButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents rdbBatiG075 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpBati1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbBatiG085 As System.Windows.Forms.RadioButton
    Friend WithEvents grpGuney2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbGuneyG050 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents rdbGuneyG075 As System.Windows.Forms.RadioButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents rdbBatiRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyG085 As System.Windows.Forms.RadioButton
    Friend WithEvents grpKuzey2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKuzeyG050 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rdbKuzeyG075 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents rdbBatiRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyG085 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents grpDogu3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbBatiRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtDoguAp As System.Windows.Forms.TextBox
    Friend WithEvents grpGuney1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpBati3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents rdbGuneyRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents grpGuney3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents rdbGuneyRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtGuneyAp As System.Windows.Forms.TextBox
    Friend WithEvents grpKuzey3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents rdbGuneyRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents txtBatiAp As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents txtRDogu As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblEnterA As System.Windows.Forms.Label
    Friend WithEvents lblToplamA As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnDegerleriAta As System.Windows.Forms.Button
    ''' <summary>
    ''' The combo box's SelectedIndex is -1 while nothing is selected, so reading the selection
    ''' needs that case handled.
    ''' </summary>
    Friend WithEvents cmbPencereList As System.Windows.Forms.ComboBox
    Friend WithEvents rdbYatayRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYatayRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYatayRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents txtYatayAp As System.Windows.Forms.TextBox
    Friend WithEvents txtKuzeyAp As System.Windows.Forms.TextBox
    Friend WithEvents rdbGuneyDoguRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyDoguRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGuneyDoguRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYatayG085 As System.Windows.Forms.RadioButton
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents rdbYatayG075 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYatayG050 As System.Windows.Forms.RadioButton
    Friend WithEvents txtGYatay As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The check boxes and text boxes are paired only by name, for example chkBoxGYatay with
    ''' txtGYatay and chkBoxRYatay with txtRYatay; no shown code links them.
    ''' </summary>
    Friend WithEvents chkBoxGYatay As System.Windows.Forms.CheckBox
    Friend WithEvents grpYatay2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents txtRYatay As System.Windows.Forms.TextBox
    Friend WithEvents chkBoxRYatay As System.Windows.Forms.CheckBox
    Friend WithEvents grpYatay1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents grpyatay3 As System.Windows.Forms.GroupBox
    Friend WithEvents grpKuzeyBati2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKuzeyBatiRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyBatiRAy060 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyBatiRAy080 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyDoguRAy050 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKuzeyDoguRAy060 As System.Windows.Forms.RadioButton

    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents rdbGuneyBatiG075 As System.Windows.Forms.RadioButton
    Friend WithEvents txtRBati As System.Windows.Forms.TextBox
    Friend WithEvents rdbGuneyBatiG050 As System.Windows.Forms.RadioButton
    Friend WithEvents grpGuneyBati2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKuzeyDoguG085 As System.Windows.Forms.RadioButton
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents rdbKuzeyDoguG075 As System.Windows.Forms.RadioButton
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents rdbKuzeyDoguG050 As System.Windows.Forms.RadioButton
    Friend WithEvents grpKuzeyDogu2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents chkBoxRDogu As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxRBati As System.Windows.Forms.CheckBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents txtRGuneyDogu As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents chkBoxRKuzeyBati As System.Windows.Forms.CheckBox
    Friend WithEvents txtRKuzeyBati As System.Windows.Forms.TextBox
    Friend WithEvents grpKuzeyDogu1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBoxRGuneyDogu As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxRKuzeyDogu As System.Windows.Forms.CheckBox
    Friend WithEvents grpGuneyDogu1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRKuzeyDogu As System.Windows.Forms.TextBox
    Friend WithEvents grpGuneyBati1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBoxRGuneyBati As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxRGuney As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A check box starts unchecked unless InitializeComponent sets Checked, so its first
    ''' CheckedChanged event comes from the first change after that.
    ''' </summary>
    Friend WithEvents chkBoxRKuzey As System.Windows.Forms.CheckBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents txtRGuney As System.Windows.Forms.TextBox
    Friend WithEvents txtRGuneyBati As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
#End Region

    ' Degisken tanimlamalari
    Private lblTemp As System.Windows.Forms.Label
    ''' <summary>
    ''' These two labels are declared without WithEvents, so no Handles clause can bind to them.
    ''' They stay Nothing until they are assigned.
    ''' </summary>
    Private lblTemp2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The public array starts as Nothing, so any caller must check it before reading Length or
    ''' indexing it.
    ''' </summary>
    Public _dizi() As String
    ''' <summary>
    ''' The DataSet is public and starts as Nothing. It is not in the components container, so
    ''' disposing the form leaves it for its owner to release.
    ''' </summary>
    Public dsGunesIsiKazanci As System.Data.DataSet

    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as Nothing, and this class's Dispose
    ''' neither closes nor disposes it.
    ''' </summary>
    Dim frmGunesII As GunesDialog
End Class
