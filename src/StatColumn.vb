''' <summary>
''' Describes one statistic shown as a column: its short and long labels, the data column it reads,
''' its stat group, sort direction and number format. Group, sort direction and format are stored as
''' plain Integers, so the nested enums give the expected values but nothing enforces them.
''' </summary>
Public Class StatColumn
    Private mGroup As Integer
    Private mShortName As String
    Private mLongName As String
    Private mSortDirection As Integer
    Private mNumberFormat As Integer
    Private mColumnName As String
    Private mDisplayBitColumn As Integer

    ''' <summary>
    ''' With default enum values, a SortDirection of 0 means Descending and 1 means Ascending.
    ''' </summary>
    Public Enum StatColumnSortDirection
        Descending
        Ascending
    End Enum

    ''' <summary>
    ''' NoDecimal is 0, ThreePlaces 1, TwoPlaces 2 and OnePlace 3, so the numbers do not follow the
    ''' decimal count.
    ''' </summary>
    Public Enum StatColumnNumberFormat
        NoDecimal
        ThreePlaces
        TwoPlaces
        OnePlace
    End Enum

    ''' <summary>
    ''' Stored in Group as Hitting 0, Pitching 1 and Fielding 2.
    ''' </summary>
    Public Enum StatColumnGroup
        Hitting
        Pitching
        Fielding
    End Enum


    Public Property DisplayBitColumn() As Integer
        Get
            Return mDisplayBitColumn
        End Get
        Set(ByVal value As Integer)
            mDisplayBitColumn = value
        End Set
    End Property

    Public Property SortDirection() As Integer
        Get
            Return mSortDirection
        End Get
        Set(ByVal value As Integer)
            mSortDirection = value
        End Set
    End Property

    Public Property NumberFormat() As Integer
        Get
            Return mNumberFormat
        End Get
        Set(ByVal value As Integer)
            mNumberFormat = value
        End Set
    End Property

    Public Property ColumnName() As String
        Get
            Return mColumnName
        End Get
        Set(ByVal value As String)
            mColumnName = value
        End Set
    End Property

    Public Property Group() As Integer
        Get
            Return mGroup
        End Get
        Set(ByVal value As Integer)
            mGroup = value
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

    Public Property LongName() As String
        Get
            Return mLongName
        End Get
        Set(ByVal value As String)
            mLongName = value
        End Set
    End Property

    Public Sub New()

    End Sub

End Class
