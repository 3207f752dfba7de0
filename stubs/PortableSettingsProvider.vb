' Settings are kept by property name: GetPropertyValues reads each one from the root's child
' element of that name and leaves the property's default when it is missing, and SetPropertyValues
' writes every value back and saves the file.
Imports System.Configuration
Imports System.IO
Imports System.Xml.Linq

' Stand-in for PortableSettingsProvider (a settings provider library, not to be had here): keeps
' the application's settings in one XML file in the folder GetAppSettingsPath names.
Public Class PortableSettingsProvider
    Inherits SettingsProvider

    Public Overrides Property ApplicationName As String = Application.ProductName

    Public Overrides Sub Initialize(ByVal name As String, ByVal config As Specialized.NameValueCollection)
        MyBase.Initialize(If(String.IsNullOrEmpty(name), "PortableSettingsProvider", name), config)
    End Sub

    ''' <summary>The folder of the settings file: by default, the program's own.</summary>
    Public Overridable Function GetAppSettingsPath() As String
        Return Path.GetDirectoryName(Application.ExecutablePath)
    End Function

    Private Function SettingsFile() As String
        Return Path.Combine(GetAppSettingsPath(), ApplicationName & ".settings")
    End Function

    Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal properties As SettingsPropertyCollection) As SettingsPropertyValueCollection
        Dim values As New SettingsPropertyValueCollection
        Dim doc As XDocument = If(File.Exists(SettingsFile()), XDocument.Load(SettingsFile()), Nothing)
        For Each prop As SettingsProperty In properties
            Dim value As New SettingsPropertyValue(prop)
            Dim stored As XElement = If(doc Is Nothing, Nothing, doc.Root.Element(prop.Name))
            If stored IsNot Nothing Then value.SerializedValue = stored.Value
            value.IsDirty = False
            values.Add(value)
        Next
        Return values
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal values As SettingsPropertyValueCollection)
        Dim doc As XDocument = If(File.Exists(SettingsFile()), XDocument.Load(SettingsFile()), New XDocument(New XElement("Settings")))
        For Each value As SettingsPropertyValue In values
            doc.Root.SetElementValue(value.Name, value.SerializedValue)
        Next
        doc.Save(SettingsFile())
    End Sub
End Class
