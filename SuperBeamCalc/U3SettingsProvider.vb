Imports System.Security.Permissions

''' <summary>
''' This class acts as a settings provider for the application settings, to be stored in the app data settings
''' file.
''' </summary>
Public Class U3SettingsProvider
    Inherits PortableSettingsProvider
    Private Const U3APPDATAPATH As String = "U3_APP_DATA_PATH"

    ''' <summary>
    ''' Settings go to the folder named by U3_APP_DATA_PATH; the base path is used only when reading
    ''' the variable throws.
    ''' </summary>
    Public Overrides Function GetAppSettingsPath() As String
        Try
            Return Environment.GetEnvironmentVariable(U3APPDATAPATH)
        Catch ex As Exception
            Return MyBase.GetAppSettingsPath()
        End Try
    End Function

End Class
