''' <summary>
''' Wraps a report's ReportParameter list, which starts empty rather than Nothing.
''' </summary>
Public Class ReportParameters

    Public Sub New()

    End Sub
    Private mItems As New List(Of ReportParameter)
    Public Property Items() As List(Of ReportParameter)
        Get
            Return mItems
        End Get
        Set(ByVal value As List(Of ReportParameter))
            mItems = value
        End Set
    End Property
End Class
