Imports System.Threading

Public Class frmWaiting
    Private m_MethodToCall As ThreadStart
    Private mReadyToStop As Boolean = False
    ''' <summary>
    ''' Show() at the end raises Load, which starts the work.
    ''' </summary>
    Public Sub New(ByVal methodToCall As ThreadStart, ByVal formHeader As String, ByVal description As String)
        MyBase.New()
        InitializeComponent()
        m_MethodToCall = methodToCall
        Me.Text = formHeader
        lblWaitText.Text = description
        Show()
    End Sub

    ''' <summary>
    ''' Runs methodToCall on its own thread and blocks the UI thread at Join until it returns.
    ''' </summary>
    Private Sub frmWaiting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim thread2 As New System.Threading.Thread(AddressOf UpdateProgressBarValue)
        thread2.Start()
        Dim t As New Thread(m_MethodToCall)
        t.Start()
        t.Join()
        mReadyToStop = True
    End Sub
    Private Sub UpdateProgressBarValue()
        While (mReadyToStop)
            pbProgressBar.Value += 20
            Thread.Sleep(250)
        End While
        Close()
    End Sub
End Class
