Imports System.Reflection

' Windows Forms under Mono wants one thread at a time: the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestFramework("TS825.Tests.TestSetup", "TS825.Tests")>

''' <summary>
''' Under Mono the tests' domain has its base directory without the closing separator that the
''' program's paths beside the exe take for granted (AppPath() &amp; "DB\…"); it is given one here.
''' </summary>
Public Class TestSetup
    Inherits Xunit.Sdk.XunitTestFramework

    Public Sub New(ByVal messageSink As Xunit.Abstractions.IMessageSink)
        MyBase.New(messageSink)
        Dim Kurulum As PropertyInfo = GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance)
        If Kurulum IsNot Nothing AndAlso Not AppDomain.CurrentDomain.BaseDirectory.EndsWith("/") Then
            CType(Kurulum.GetValue(AppDomain.CurrentDomain), AppDomainSetup).ApplicationBase = AppDomain.CurrentDomain.BaseDirectory & "/"
        End If
    End Sub

End Class

''' <summary>
''' What the test classes share: opening a project file, reaching a page's controls and members,
''' closing message boxes, and the program's tr-TR culture.
''' </summary>
Friend Module TestYardimcilari

    Friend Const Gizli As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ' A project file opened as DosyadanOku reads it.
    Friend Function ProjeAc(ByVal Yol As String) As Global.TS825.AnaForm
        Dim frm As New Global.TS825.AnaForm
        frm.YeniProjeyeHazirlikYap()
        frm.DosyadanOku(Yol)
        Return frm
    End Function

    Friend Function Bul(ByVal frm As Form, ByVal Ad As String) As Control
        Return frm.Controls.Find(Ad, True)(0)
    End Function

    Friend Sub Cagir(ByVal o As Object, ByVal Ad As String, ByVal ParamArray Degerler() As Object)
        o.GetType().GetMethod(Ad, Gizli).Invoke(o, Degerler)
    End Sub

    ' A click on the control, as the user makes it.
    Friend Sub Tikla(ByVal frm As Form, ByVal Ad As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Bul(frm, Ad), New Object() {EventArgs.Empty})
    End Sub

    Private ReadOnly Kapaticilar As New List(Of Timer)

    ' DosyayaYaz ends with a message box: this closes every message box once it is up, until the
    ' returned timer is stopped.
    Friend Function MesajKutulariniKapat() As Timer
        Dim t As New Timer With {.Interval = 200}
        Kapaticilar.Add(t)
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If frm.Modal AndAlso frm.GetType().Name = "MessageBoxForm" Then frm.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ' Stops the closers that earlier tests left running, for a test that answers its own boxes.
    Friend Sub MesajKapaticilariniDurdur()
        Kapaticilar.ForEach(Sub(t) t.Stop())
    End Sub

    ' The program runs under tr-TR (AnaForm); the thread's culture comes back on Dispose.
    Friend Function TurkceKultur() As IDisposable
        Dim Onceki As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
        Return New KulturGeriAl With {.Kultur = Onceki}
    End Function

    Private Class KulturGeriAl
        Implements IDisposable
        Public Kultur As Globalization.CultureInfo
        Public Sub Dispose() Implements IDisposable.Dispose
            Threading.Thread.CurrentThread.CurrentCulture = Kultur
        End Sub
    End Class

End Module

''' <summary>
''' A test class whose every test runs under the program's tr-TR culture.
''' </summary>
Public MustInherit Class TurkceKulturluTest
    Implements IDisposable

    Private ReadOnly Kultur As IDisposable = TurkceKultur()

    Public Sub Dispose() Implements IDisposable.Dispose
        Kultur.Dispose()
    End Sub

End Class
