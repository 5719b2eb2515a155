Imports System.Net
Imports system.Xml
Imports Microsoft.Win32

Public Class AppUpdater

    ''' <summary>
    ''' Probes the same manifest URL that GetNewVersionInfo loads; any failure to get a response,
    ''' including HTTP error statuses that GetResponse raises as exceptions, yields False instead of
    ''' propagating.
    ''' </summary>
    Private Function IsConnectionAvailable() As Boolean
        Dim response As WebResponse
        Dim uri As New Uri("http://www.updates.example/programs/OT10Update/OTUpdate.xml")
        Dim request As WebRequest = WebRequest.Create(uri)
        Try
            response = request.GetResponse()
            response.Close()
            request = Nothing
            Return True
        Catch ex As Exception
            If response IsNot Nothing Then response.Close()
            request = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the inner XML of the first CMVersion element in the remote manifest, or an empty
    ''' string when the element is absent or loading fails.
    ''' </summary>
    Private Function GetNewVersionInfo() As String
        Dim oInfo As String = ""
        Dim oReader As XmlDocument = New XmlDocument
        Try
            oReader.Load("http://www.updates.example/programs/OT10Update/OTUpdate.xml")
            Dim oNode As XmlNode = oReader.GetElementsByTagName("CMVersion").Item(0)
            If oNode IsNot Nothing Then oInfo = oNode.InnerXml
        Catch ex As Exception
            oInfo = ""
        End Try
        Return oInfo
    End Function

    Public Sub New()
    End Sub

    Public Function IsNewVersionAvailable() As Boolean
        If IsConnectionAvailable() Then
            Dim newVersion As String = GetNewVersionInfo()
            ' An empty result means the manifest gave no version, so no update is reported.
            If newVersion = "" Then Return False
            Dim CurrentVersion As String = Application.ProductVersion
            Dim newversionformat As New Version(newVersion)
            Dim currentversionformat As New Version(CurrentVersion)
            If newversionformat > currentversionformat Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Public Sub DownloadUpdate()
        Dim regkey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Syrilia\OfficeTherapy\v10.0.0")
        ' The working directory is used only when the registry key cannot be opened.
        Dim InstallDir As String = Environment.CurrentDirectory
        If Not regkey Is Nothing Then
            InstallDir = regkey.GetValue("InstallDir")
            regkey.Close()
        End If
        Dim wc As WebClient = New WebClient
        ' DownloadFile blocks until the file is written, so the installer is complete before
        ' Process.Start launches it.
        wc.DownloadFile("https://www.updates.example/programs/OT10Update/CMUpdate.exe", InstallDir + "\CMUpdate.exe")
        Process.Start(InstallDir + "\CMUpdate.exe")
    End Sub

    Private Shared Sub DownloadProgressCallback(sender As Object, e As DownloadProgressChangedEventArgs)
    End Sub

End Class
