''' <summary>
''' Holds one named report parameter: an internal name, a display label, an integer type code and a
''' value of any type. ParameterType is a plain Int32, and the nested ReportParameterType enum lists
''' codes numbered 0 to 3 that can be compared with it after conversion.
''' </summary>
Public Class ReportParameter
    Private mParameterName As String
    Private mDisplayName As String
    Private mParameterType As Int32
    ''' <summary>
    ''' Stored as Object with no check against ParameterType, so readers must convert the value
    ''' themselves.
    ''' </summary>
    Private mValue As Object

    Public Property Value() As Object
        Get
            Return mValue
        End Get
        Set(ByVal value As Object)
            mValue = value
        End Set
    End Property

    Public Property ParameterName() As String
        Get
            Return mParameterName
        End Get
        Set(ByVal value As String)
            mParameterName = value
        End Set
    End Property

    Public Property DisplayName() As String
        Get
            Return mDisplayName
        End Get
        Set(ByVal value As String)
            mDisplayName = value
        End Set
    End Property

    Public Property ParameterType() As Int32
        Get
            Return mParameterType
        End Get
        Set(ByVal value As Int32)
            mParameterType = value
        End Set
    End Property

    ''' <summary>
    ''' Members take the default values BooleanType 0, HiddenType 1, StatColumnType 2 and
    ''' GameChooserType 3.
    ''' </summary>
    Public Enum ReportParameterType
        BooleanType
        HiddenType
        StatColumnType
        GameChooserType
    End Enum
End Class
