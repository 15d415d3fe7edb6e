' Loads site settings by deserializing Config.xml from a given folder into a ConfigurationData
' whose Sites list holds one Site per entry. Every Site field is a plain string, so no value is
' parsed or checked here.
Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Reads the sites of Config.xml in the given folder.
''' </summary>
Public Class ApplicationConfiguration
    Public Function ReadConfiguration(ByVal folder As String) As ConfigurationData
        ' StreamReader throws FileNotFoundException when the folder has no Config.xml. The Using
        ' block still closes the file after the deserialized object is returned.
        Using reader As New StreamReader(Path.Combine(folder, "Config.xml"))
            Return CType(New XmlSerializer(GetType(ConfigurationData)).Deserialize(reader), ConfigurationData)
        End Using
    End Function
End Class

Public Class ConfigurationData
    Public Property Sites As New List(Of Site)
End Class

Public Class Site
    Public Property SiteCode As String
    Public Property SiteName As String
    Public Property EmailAddress As String
    Public Property DatabaseType As String
    Public Property DatabaseName As String
    Public Property AppCode As String
    Public Property DataSource As String
    Public Property PortNumber As String
    Public Property Owner As String
    Public Property LockIP As String
    Public Property DBUserName As String
    Public Property DBPassword As String
End Class
