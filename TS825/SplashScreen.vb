Imports System.Threading

Namespace SplashScreen
    ''' <summary>
    ''' The splash runs its own message loop on its own thread, so AnaForm's worker thread only
    ''' calls the Shared members below; each hands its work to the splash thread through Invoke.
    ''' </summary>
    Public Class SplashScreen

        Private Shared frmSplash As SplashScreen = Nothing

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Public Shared Sub ShowSplashScreen()
            If Not frmSplash Is Nothing Then Exit Sub
            Dim t As New Thread(AddressOf SplashCalistir)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ' Returns once the window exists, so SetStatus and CloseForm always find it.
            While frmSplash Is Nothing OrElse Not frmSplash.IsHandleCreated
                Thread.Sleep(20)
            End While
        End Sub

        Private Shared Sub SplashCalistir()
            Dim frm As New SplashScreen
            AddHandler frm.HandleCreated, Sub(s, e) frmSplash = frm
            Application.Run(frm)
        End Sub

        Public Shared Sub SetStatus(ByVal Durum As String)
            If frmSplash Is Nothing Then Exit Sub
            frmSplash.Invoke(New Action(Of String)(AddressOf frmSplash.DurumYaz), Durum)
        End Sub

        Private Sub DurumYaz(ByVal Durum As String)
            lblStatus.Text = Durum
        End Sub

        Public Shared Sub CloseForm()
            If frmSplash Is Nothing Then Exit Sub
            frmSplash.Invoke(New MethodInvoker(AddressOf frmSplash.Close))
            frmSplash = Nothing
        End Sub

    End Class
End Namespace
