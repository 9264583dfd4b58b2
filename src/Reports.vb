' Loads the report catalog from the embedded Reports resource by XML deserialization and lets
' callers pick out the reports that match both a report type and a data type through the default
' indexer. The indexer stores the two search keys in instance fields and then calls List.FindAll
' with FindByType, which reads those fields.
Imports System.Xml
Imports System.Xml.Serialization
Public Class Reports

    Public Shared Function GetReports() As Reports
        Dim Serializer As New XmlSerializer(GetType(Reports))

        ' The resource text is parsed as a whole document, and each call builds a new Reports
        ' instance.
        Dim Reader As New XmlTextReader(My.Resources.Reports, XmlNodeType.Document, Nothing)
        Return CType(Serializer.Deserialize(Reader), Reports)
    End Function

    Public Sub New()

    End Sub
    Private mItems As New List(Of Report)
    Public Property Items() As List(Of Report)
        Get
            Return mItems
        End Get
        Set(ByVal value As List(Of Report))
            mItems = value
        End Set
    End Property

#Region "Collection Functions to Find"

    ''' <summary>
    ''' Returns a new list that is empty, not Nothing, when no report matches both keys.
    ''' </summary>
    Default Public ReadOnly Property ItemsByType(ByVal report_type As ReportType, ByVal data_type As ReportDataType) As List(Of Report)
        Get
            mReportTypeToFind = report_type
            mReportDataTypeToFind = data_type
            Return mItems.FindAll(AddressOf FindByType)
        End Get
    End Property

    Dim mReportTypeToFind As ReportType
    Dim mReportDataTypeToFind As ReportDataType
    ''' <summary>
    ''' Both ReportType and DataType must match; a report that matches only one of them is left out.
    ''' </summary>
    Private Function FindByType(ByVal r As Report) As Boolean
        If r.ReportType = mReportTypeToFind AndAlso r.DataType = mReportDataTypeToFind Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

End Class
