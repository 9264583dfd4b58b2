Imports System.Threading

Public Class frmWaiting
    Private mMethodToCall As ThreadStart
    Private mReadyToStop As Boolean = False
    ''' <summary>
    ''' Show() at the end raises Load, which starts the work.
    ''' </summary>
    Public Sub New(ByVal methodToCall As ThreadStart, ByVal formHeader As String, ByVal description As String)
        MyBase.New()
        InitializeComponent()
        mMethodToCall = methodToCall
        Me.Text = formHeader
        lblWaitText.Text = description
        Show()
    End Sub

    ''' <summary>
    ''' Runs methodToCall on its own thread, which sets mReadyToStop when it returns, so the form
    ''' stays responsive while it works.
    ''' </summary>
    Private Sub frmWaiting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim progressThread As New System.Threading.Thread(AddressOf UpdateProgressBarValue)
        progressThread.Start()
        Dim workThread As New Thread(Sub()
                                         mMethodToCall()
                                         mReadyToStop = True
                                     End Sub)
        workThread.Start()
    End Sub
    Private Sub UpdateProgressBarValue()
        ' The bar and the form belong to the UI thread, so they are changed through Invoke. The bar
        ' starts again from 0 after it is full.
        While (Not mReadyToStop)
            Invoke(Sub() pbProgressBar.Value = (pbProgressBar.Value + 20) Mod 120)
            Thread.Sleep(250)
        End While
        Invoke(New MethodInvoker(AddressOf Close))
    End Sub
End Class
