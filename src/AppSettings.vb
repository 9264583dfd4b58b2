' Stores application settings, which here are just a license number, as XML in app.xml under
' COMMON_APP_PATH. SaveSettings serializes the current instance with XmlSerializer. The shared
' OpenSettings reads that file back, or returns a new instance with default values when the file
' is absent.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO

Public Class AppSettings
    Public Sub SaveSettings()
        Dim SettingsFileName As String = COMMON_APP_PATH & "\app.xml"
        Dim serializer As New XmlSerializer(GetType(AppSettings))
        Dim writer As New StreamWriter(SettingsFileName)
        serializer.Serialize(writer, Me)
        writer.Close()
    End Sub
    Public Shared Function OpenSettings() As AppSettings
        Dim Serializer As New XmlSerializer(GetType(AppSettings))
        Dim AppPath As String = COMMON_APP_PATH & "\app.xml"
        If File.Exists(AppPath) Then
            Dim Reader As New XmlTextReader(New StreamReader(AppPath))
            ' With no resolver, the reader does not fetch external DTDs or entities that the file
            ' refers to.
            Reader.XmlResolver = Nothing
            Dim SettingsList As AppSettings = CType(Serializer.Deserialize(Reader), AppSettings)
            Reader.Close()
            Return SettingsList
        Else
            Return New AppSettings
        End If
    End Function

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor to create the instance it fills.
    ''' </summary>
    Public Sub New()

    End Sub

    Private mLicenseNumber As UInt64 = 0
    Public Property LicenseNumber() As UInt64
        Get
            Return mLicenseNumber
        End Get
        Set(ByVal value As UInt64)
            mLicenseNumber = value
        End Set
    End Property


End Class
