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
