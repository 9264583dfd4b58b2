' Stand-in for the VistaDB.Provider embedded database engine, which no registry serves. It holds
' only the members the program calls and hands the work on to SQLite through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace VistaDB.Provider

    Public Class VistaDBConnection
        Implements IDisposable

        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            ' Every backslash in the string becomes the platform's separator before SQLite sees
            ' it, not only those in the file path, unlike VistaDB, which gets the string
            ' unchanged. On Windows this changes nothing.
            Inner = New SqliteConnection(connectionString.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class VistaDBParameterCollection
        Private ReadOnly mInner As SqliteParameterCollection

        Friend Sub New(ByVal inner As SqliteParameterCollection)
            mInner = inner
        End Sub

        ' A name given without its @ still fills @name in the SQL.
        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            mInner.AddWithValue(If(name.StartsWith("@"), name, "@" & name), value)
        End Sub

        Public Sub Add(ByVal name As String, ByVal value As Object)
            AddWithValue(name, value)
        End Sub

        Public Sub Clear()
            mInner.Clear()
        End Sub
    End Class

    Public Class VistaDBCommand
        Implements IDisposable

        Friend ReadOnly Inner As SqliteCommand

        Public Sub New(ByVal commandText As String, ByVal connection As VistaDBConnection)
            Inner = New SqliteCommand(Translate(commandText), connection.Inner)
        End Sub

        Friend Sub New(ByVal inner As SqliteCommand)
            Me.Inner = inner
        End Sub

        ' The engine's dialect allows DELETE without FROM; SQLite does not.
        Private Shared Function Translate(ByVal sql As String) As String
            Return Regex.Replace(sql, "\bDELETE\s+(?!FROM\b)", "DELETE FROM ", RegexOptions.IgnoreCase)
        End Function

        Public Property CommandText As String
            Get
                ' Reading back gives the rewritten text, unlike a VistaDB command, which returns
                ' the text as it was set. After setting "DELETE Stats WHERE Id = 1", this returns
                ' "DELETE FROM Stats WHERE Id = 1".
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = Translate(value)
            End Set
        End Property

        Public ReadOnly Property Parameters As VistaDBParameterCollection
            Get
                Return New VistaDBParameterCollection(Inner.Parameters)
            End Get
        End Property

        Public Function ExecuteReader() As VistaDBDataReader
            Return New VistaDBDataReader(Inner.ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar()
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class VistaDBDataReader
        Implements IDisposable

        Private ReadOnly mInner As SqliteDataReader

        Friend Sub New(ByVal inner As SqliteDataReader)
            mInner = inner
        End Sub

        Public Function Read() As Boolean
            Return mInner.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return mInner(name)
            End Get
        End Property

        Public Sub Close()
            mInner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            mInner.Dispose()
        End Sub
    End Class

    Public Class VistaDBDataAdapter
        Friend ReadOnly Inner As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal connection As VistaDBConnection)
            Inner = New SqliteDataAdapter(selectCommandText, connection.Inner)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataRows As DataRow()) As Integer
            Return Inner.Update(dataRows)
        End Function

        Public WriteOnly Property InsertCommand As VistaDBCommand
            Set(ByVal value As VistaDBCommand)
                Inner.InsertCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property UpdateCommand As VistaDBCommand
            Set(ByVal value As VistaDBCommand)
                Inner.UpdateCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property DeleteCommand As VistaDBCommand
            Set(ByVal value As VistaDBCommand)
                Inner.DeleteCommand = value.Inner
            End Set
        End Property
    End Class

    Public Class VistaDBCommandBuilder
        Private ReadOnly mInner As New SqliteCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal adapter As VistaDBDataAdapter)
            DataAdapter = adapter
        End Sub

        Public WriteOnly Property DataAdapter As VistaDBDataAdapter
            Set(ByVal value As VistaDBDataAdapter)
                mInner.DataAdapter = value.Inner
            End Set
        End Property

        Public WriteOnly Property ConflictOption As ConflictOption
            Set(ByVal value As ConflictOption)
                mInner.ConflictOption = value
            End Set
        End Property

        Public Function GetInsertCommand() As VistaDBCommand
            Return New VistaDBCommand(mInner.GetInsertCommand())
        End Function

        Public Function GetUpdateCommand() As VistaDBCommand
            Return New VistaDBCommand(mInner.GetUpdateCommand())
        End Function

        Public Function GetDeleteCommand() As VistaDBCommand
            Return New VistaDBCommand(mInner.GetDeleteCommand())
        End Function
    End Class

End Namespace
