Imports System.IO
Imports System.Reflection
Imports IK_TNM
Imports TS825

' The Yardım menu: the help page and the tip of the day.
Public Class YardimTests

    ' Runs Ac with a viewer as MONO_HELP_VIEWER, from another folder, and returns the files the
    ' viewer was given that it found, once Adet of them have come.
    Friend Shared Function GostericiyeVerilenler(ByVal Adet As Integer, ByVal Ac As Action) As String()
        ' A fresh random folder holds the viewer script and its output file, so earlier runs leave
        ' nothing behind in it.
        Dim Klasor As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Klasor)
        Dim Gosterici As String = Path.Combine(Klasor, "gosterici.sh")
        Dim Sonuc As String = Path.Combine(Klasor, "sayfa.txt")
        ' The script appends its argument to the output only when that file exists, so a wrong
        ' path yields no line at all.
        File.WriteAllText(Gosterici, "#!/bin/sh" & vbLf & "[ -f ""$1"" ] && echo ""$1"" >> """ & Sonuc & """" & vbLf)
        ' The script must be executable to be run as the viewer.
        Process.Start("chmod", "+x """ & Gosterici & """").WaitForExit()
        Dim EskiKlasor As String = Environment.CurrentDirectory
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Gosterici)
        ' Working from the new folder makes a path relative to the current directory miss, so only
        ' a path beside the exe can be found.
        Environment.CurrentDirectory = Klasor
        Try
            Ac()
            Dim Bekle As Stopwatch = Stopwatch.StartNew()
            ' The viewer runs on its own, so this polls every 100 ms until Adet lines have come or
            ' 5 s have passed.
            While (Not File.Exists(Sonuc) OrElse File.ReadAllLines(Sonuc).Length < Adet) AndAlso Bekle.ElapsedMilliseconds < 5000
                Threading.Thread.Sleep(100)
            End While
            ' An empty array comes back when the viewer wrote nothing.
            Return If(File.Exists(Sonuc), File.ReadAllLines(Sonuc), New String() {})
        Finally
            Environment.CurrentDirectory = EskiKlasor
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
        End Try
    End Function

    <Fact>
    Public Sub YardimKonulari_OpensTheHelpPageBesideTheExeFromAnyFolder()
        Dim frm As New AnaForm
        Assert.Equal({TanimFonksiyonlari.AppPath() & "Help/TS825.htm"}, GostericiyeVerilenler(1, Sub() CType(GetType(AnaForm).GetProperty("mnHelpdosyasi", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), MenuItem).PerformClick()))
    End Sub

    <Fact>
    Public Sub GununIpucu_ShowsTheTipsOfTheFileForwardAndBack()
        Dim Ipuclari() As String = Split(File.ReadAllText(TanimFonksiyonlari.AppPath() & "TipOfDay/tips.txt").Trim(), vbCrLf)
        ' The stored offset makes the form open on tip 1, and Tikla then steps forward to tip 2
        ' and back.
        Interaction.SaveSetting("TipOfTheDay", "Parameters", "NextOffset", "1")
        Using frm As New TipOfTheDay
            frm.Show()
            Dim Ipucu As Control = frm.Controls.Find("lblTip", True)(0)
            Assert.Equal(Ipuclari(1), Ipucu.Text)
            Tikla(frm, "btnNextTip")
            Assert.Equal(Ipuclari(2), Ipucu.Text)
            Tikla(frm, "btnGeri")
            Assert.Equal(Ipuclari(1), Ipucu.Text)
        End Using
    End Sub

End Class
