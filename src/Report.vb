''' <summary>
''' Describes one report: its names, query, file name, integer type codes, parameters and which
''' filter controls a page should show. FilterOptionsToShow takes a bit mask and unpacks it into
''' eight read-only Boolean flags, one for each FILTER_OPTIONS_ constant, so callers set the mask
''' once and then read single flags. The other properties store their values unchanged. Reports
''' deserializes a list of these and filters it by ReportType and DataType.
''' </summary>
Public Class Report
    Private mReportName As String
    Private mReportType As Int32
    Private mShortName As String
    Private mQuery As String
    Private mReportParameters As ReportParameters
    Private mReportFileName As String
    Private mDataType As Integer
    ''' <summary>
    ''' Starts False, so a report has no total row unless the value is set.
    ''' </summary>
    Private mShowTotalRow As Boolean = False
    Private mStatColumnChooser As Integer
    ''' <summary>
    ''' The field is stored as the StatViewFilterGroupBy enum while the GroupBy property reads and
    ''' writes Integer, so each access converts implicitly between the two.
    ''' </summary>
    Private mGroupBy As StatViewFilter.StatViewFilterGroupBy

    Public Property GroupBy() As Integer
        Get
            Return mGroupBy
        End Get
        Set(ByVal value As Integer)
            mGroupBy = value
        End Set
    End Property

#Region "Filter Options To Show On Page"
    Private mFilterOptionsGroupBy As Boolean
    Private mFilterOptionsSortBy As Boolean
    Private mFilterOptionsPlayer As Boolean
    Private mFilterOptionsGame As Boolean
    Private mFilterOptionsOpponent As Boolean
    Private mFilterOptionsSeason As Boolean
    Private mFilterOptionsLocation As Boolean
    Private mFilterOptionsDate As Boolean
    ''' <summary>
    ''' Each constant is a distinct power of two, so the constants can be combined with Or; for
    ''' example GROUP_BY Or PLAYER Or DATE is 1 + 4 + 128 = 133.
    ''' </summary>
    Public Const FILTER_OPTIONS_GROUP_BY As Integer = 1
    Public Const FILTER_OPTIONS_SORT_BY As Integer = 2
    Public Const FILTER_OPTIONS_PLAYER As Integer = 4
    Public Const FILTER_OPTIONS_GAME As Integer = 8
    Public Const FILTER_OPTIONS_OPPONENT As Integer = 16
    Public Const FILTER_OPTIONS_SEASON As Integer = 32
    Public Const FILTER_OPTIONS_LOCATION As Integer = 64
    Public Const FILTER_OPTIONS_DATE As Integer = 128

    ''' <summary>
    ''' These flags have no setters and XmlSerializer skips read-only properties, so they change
    ''' only when FilterOptionsToShow is assigned, and they stay False until then.
    ''' </summary>
    Public ReadOnly Property FilterOptionsGroupBy() As Boolean
        Get
            Return mFilterOptionsGroupBy
        End Get
    End Property

    Public ReadOnly Property FilterOptionsSortBy() As Boolean
        Get
            Return mFilterOptionsSortBy
        End Get
    End Property

    Public ReadOnly Property FilterOptionsPlayer() As Boolean
        Get
            Return mFilterOptionsPlayer
        End Get
    End Property

    Public ReadOnly Property FilterOptionsGame() As Boolean
        Get
            Return mFilterOptionsGame
        End Get
    End Property

    Public ReadOnly Property FilterOptionsOpponent() As Boolean
        Get
            Return mFilterOptionsOpponent
        End Get
    End Property

    Public ReadOnly Property FilterOptionsSeason() As Boolean
        Get
            Return mFilterOptionsSeason
        End Get
    End Property

    Public ReadOnly Property FilterOptionsLocation() As Boolean
        Get
            Return mFilterOptionsLocation
        End Get
    End Property

    Public ReadOnly Property FilterOptionsDate() As Boolean
        Get
            Return mFilterOptionsDate
        End Get
    End Property

    ''' <summary>
    ''' The mask the eight flags come from; its default of 0 means no filter options are shown.
    ''' </summary>
    Private mFilterOptionsToShow As UInt32
    Public Property FilterOptionsToShow() As UInt32
        Get
            Return mFilterOptionsToShow
        End Get
        Set(ByVal value As UInt32)
            ' The raw mask is kept as given, so the getter returns any bits above 128 even though
            ' no flag reads them.
            mFilterOptionsToShow = value

            ' And with a constant gives a nonzero result only when that bit is set, and If treats
            ' nonzero as True; with mask 133, 133 And 1 = 1 sets this flag, while 133 And 2 = 0
            ' clears SortBy below.
            If mFilterOptionsToShow And FILTER_OPTIONS_GROUP_BY Then
                mFilterOptionsGroupBy = True
            Else
                ' Every branch writes its flag, so a new mask also clears the flags whose bits are
                ' absent and does not keep values from the previous mask.
                mFilterOptionsGroupBy = False
            End If

            If mFilterOptionsToShow And FILTER_OPTIONS_SORT_BY Then
                mFilterOptionsSortBy = True
            Else
                mFilterOptionsSortBy = False
            End If

            If mFilterOptionsToShow And FILTER_OPTIONS_PLAYER Then
                mFilterOptionsPlayer = True
            Else
                mFilterOptionsPlayer = False
            End If

            If mFilterOptionsToShow And FILTER_OPTIONS_GAME Then
                mFilterOptionsGame = True
            Else
                mFilterOptionsGame = False
            End If

            If mFilterOptionsToShow And FILTER_OPTIONS_OPPONENT Then
                mFilterOptionsOpponent = True
            Else
                mFilterOptionsOpponent = False
            End If

            If mFilterOptionsToShow And FILTER_OPTIONS_SEASON Then
                mFilterOptionsSeason = True
            Else
                mFilterOptionsSeason = False
            End If

            If mFilterOptionsToShow And FILTER_OPTIONS_LOCATION Then
                mFilterOptionsLocation = True
            Else
                mFilterOptionsLocation = False
            End If

            ' This is the highest bit checked, so a mask of 255 turns on all eight flags.
            If mFilterOptionsToShow And FILTER_OPTIONS_DATE Then
                mFilterOptionsDate = True
            Else
                mFilterOptionsDate = False
            End If
        End Set
    End Property
#End Region

    Public Property StatColumnChooser() As Integer
        Get
            Return mStatColumnChooser
        End Get
        Set(ByVal value As Integer)
            mStatColumnChooser = value
        End Set
    End Property

    Public Property ShowTotalRow() As Boolean
        Get
            Return mShowTotalRow
        End Get
        Set(ByVal value As Boolean)
            mShowTotalRow = value
        End Set
    End Property

    ''' <summary>
    ''' Reports.FindByType compares this against a ReportDataType value when it selects reports.
    ''' </summary>
    Public Property DataType() As Integer
        Get
            Return mDataType
        End Get
        Set(ByVal value As Integer)
            mDataType = value
        End Set
    End Property

    Public Property ReportFileName() As String
        Get
            Return mReportFileName
        End Get
        Set(ByVal value As String)
            mReportFileName = value
        End Set
    End Property

    Public Property ReportName() As String
        Get
            Return mReportName
        End Get
        Set(ByVal value As String)
            mReportName = value
        End Set
    End Property

    ''' <summary>
    ''' Reports.FindByType compares this against a ReportType value.
    ''' </summary>
    Public Property ReportType() As Int32
        Get
            Return mReportType
        End Get
        Set(ByVal value As Int32)
            mReportType = value
        End Set
    End Property

    Public Property ShortName() As String
        Get
            Return mShortName
        End Get
        Set(ByVal value As String)
            mShortName = value
        End Set
    End Property

    Public Property Query() As String
        Get
            Return mQuery
        End Get
        Set(ByVal value As String)
            mQuery = value
        End Set
    End Property

    ''' <summary>
    ''' Not created by this class, so it is Nothing until it is assigned or filled by
    ''' deserialization.
    ''' </summary>
    Public Property ReportParameters() As ReportParameters
        Get
            Return mReportParameters
        End Get
        Set(ByVal value As ReportParameters)
            mReportParameters = value
        End Set
    End Property
End Class
