' Shows one line at a time from a tips text file in a label and keeps the reading position between
' sessions in the NextOffset setting. Load and the next button read that stored position, then
' call TipAtOffset, which rereads the whole file, picks a line and saves the following position.
' The back button lowers a form-level position instead. A separate setting keeps the check box
' state.
Option Strict Off
Option Explicit On 
Public Class TipOfTheDay

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private IleriBasildiMi As Boolean = False

    ''' <summary>
    ''' Holds the position read from the setting on a forward step; the back button lowers it, never
    ''' below 1.
    ''' </summary>
    Dim offset As Integer

    Private Function NextTip(ByVal IleriMi As Boolean) As String
        'returns the next tip
        If IleriMi = True Then
            ' The default "1" applies when no position has been saved yet.
            offset = CInt(GetSetting("TipOfTheDay", "Parameters", "NextOffset", "1"))
            NextTip = TipAtOffset(offset)
            ' An empty line falls back to TipAtOffset(1), which saves the position again.
            If NextTip = "" Then NextTip = TipAtOffset(1)
        Else
            offset -= 1
            If offset < 1 Then
                offset = 1
            End If
            NextTip = TipAtOffset(offset)
        End If
    End Function

    Private Function TipAtOffset(ByVal offset As Integer) As String
        'Gets a specified tip
        Dim sLine As String
        Dim sInput As String
        Dim objFile As System.IO.StreamReader
        Dim sTips(0) As String
        Dim intTotalTips As Integer

        sLine = 500
        'Opent the file for reading

        objFile = System.IO.File.OpenText(IK_TNM.TanimFonksiyonlari.AppPath() & "TipOfDay\tips.txt")

        sInput = objFile.ReadToEnd()

        objFile.Close()

        sLine = Trim(sInput)
        sTips = Split(sLine, Chr(13) & Chr(10))
        intTotalTips = UBound(sTips) + 1

        ' The line returned is one past the position passed in. With 5 lines and offset 2, it
        ' returns sTips(2), the third line, and saves 3. An offset of 5 or more wraps round,
        ' returns the first line and saves 1.
        If offset >= intTotalTips Then
            offset = 1
        Else
            offset += 1
        End If

        'set return value
        TipAtOffset = sTips(offset - 1)

        SaveSetting("TipOfTheDay", "Parameters", "NextOffset", CStr(offset))
    End Function

    Private Sub btnNextTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextTip.Click
        IleriBasildiMi = True
        btnGeri.Enabled = True
        'Set the label 
        lblTip.Text = NextTip(True)


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Close the form

        Me.Close()
    End Sub

    Private Sub TipOfTheDay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Display a Tip

        TarihAl()
        btnGeri.Enabled = False
        lblTip.Text = NextTip(True)

        ' A stored "1", the default, leaves the box unchecked; CheckBox1_CheckedChanged saves "0"
        ' when it is checked.
        If GetSetting("SOLRAREX", "TipOfTheDay", "Deger", "1") = "1" Then
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
        End If

    End Sub

    Public Sub TarihAl()
        Dim TarihString As String

        TarihString = Date.Now.ToShortDateString()

        ' Keeps at most the first 10 characters of the short date.
        lblTarih.Text = "Tarih:" & Mid(TarihString, 1, 10)
    End Sub

    Private Sub btnGeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeri.Click
        lblTip.Text = NextTip(False)
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            SaveSetting("SOLRAREX", "TipOfTheDay", "Deger", "0")
        Else
            SaveSetting("SOLRAREX", "TipOfTheDay", "Deger", "1")
        End If
    End Sub
End Class
