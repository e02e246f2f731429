#Region "Imports"

Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Xml

#End Region

Partial Public Class DefinitionReader

#Region "Variables"

    'Constant
    Private Shared ReadOnly DEFINITION_URL As String = "https://updates.example/freeupdater/definitions/definitions.xml"
    Private Shared ReadOnly USER_AGENT As String = "RallaTix Home Updater"

    'Application
    Public Shared ReadOnly UNBREAKABLE_SPACE As Char = Chr(160)
    Public Shared ReadOnly REGULAR_SPACE As Char = Chr(32)

#End Region

#Region "Public Methods"

    Public Shared Sub DownloadDefinitionFile(destinationPath As String)
        Dim defFile As New FileInfo(destinationPath)
        ' Deleting first means a failed download leaves no definition file behind rather than the
        ' stale one.
        If defFile.Exists Then
            defFile.Delete()
        End If
        Using defReader As New WebClient
            ' This setting is process-wide, so it applies to every later connection in the
            ' application, not just this client.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            defReader.Headers.Add(HttpRequestHeader.UserAgent, USER_AGENT)
            defReader.DownloadFile(DEFINITION_URL, defFile.FullName)
        End Using
    End Sub

#End Region

End Class
