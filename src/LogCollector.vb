Imports System.IO

''' <summary>
''' Gathers what support needs into one text file: system information, the content of each listed
''' file and, when asked, the current team database (as Base64, since it is binary).
''' </summary>
Public Class LogCollector
    Public IncludeSystemInfo As Boolean
    Public IncludeCurrentDB As Boolean
    Public FilesToProcess As New List(Of String)

    Public Sub CreateLog(ByVal fileName As String)
        Using writer As New StreamWriter(fileName)
            If IncludeSystemInfo Then
                writer.WriteLine("=== System information")
                writer.WriteLine(APP_NAME & " " & My.Application.Info.Version.ToString)
                writer.WriteLine("OS: " & Environment.OSVersion.ToString)
                writer.WriteLine("CLR: " & Environment.Version.ToString)
                writer.WriteLine("Machine: " & Environment.MachineName)
                writer.WriteLine("Date: " & Now.ToString)
            End If
            For Each logFile As String In FilesToProcess
                writer.WriteLine("=== File: " & logFile)
                writer.WriteLine(File.ReadAllText(logFile))
            Next
            If IncludeCurrentDB Then
                Dim dbFile As String = COMMON_APP_PATH & "\" & SAMPLE_DB_FILE
                writer.WriteLine("=== Database: " & dbFile)
                writer.WriteLine(Convert.ToBase64String(File.ReadAllBytes(dbFile)))
            End If
        End Using
    End Sub
End Class
