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

    ''' <summary>
    ''' Reads the definitions file into the fields of Variables: each element sets the field of the
    ''' same name, with its non-breaking spaces made regular ones. Elements without such a field are
    ''' passed over.
    ''' </summary>
    Public Shared Sub ReadDefinitionFile(definitionPath As String)
        For Each element As XElement In XDocument.Load(definitionPath).Root.Descendants
            Dim field As Reflection.FieldInfo = GetType(Variables).GetField(element.Name.LocalName)
            If field IsNot Nothing AndAlso Not element.HasElements AndAlso (field.FieldType Is GetType(String) OrElse field.FieldType.IsPrimitive) Then
                field.SetValue(Nothing, Convert.ChangeType(element.Value.Replace(UNBREAKABLE_SPACE, REGULAR_SPACE), field.FieldType))
            End If
        Next
    End Sub

#End Region

End Class
