''' <summary>
''' Supplies a scratch folder under the current temp path, creating it on demand. Also empties a
''' folder on a best-effort basis while keeping the folder itself.
''' </summary>
Public Class FileSystemUtil

    Private Shared ReadOnly TEMP_FOLDER_NAME = "Home Updater"

    ''' <summary>
    ''' No return type is declared, so the full path comes back as Object; the folder exists on
    ''' return.
    ''' </summary>
    Public Shared Function GetWorkingFolder()
        Dim tempFolder As New System.IO.DirectoryInfo(System.IO.Path.Combine(System.IO.Path.GetTempPath, TEMP_FOLDER_NAME))
        If Not tempFolder.Exists Then
            tempFolder.Create()
        End If
        Return tempFolder.FullName
    End Function

    Public Shared Sub DeleteFolderContent(ByVal folderPath As String)
        ' Clean working folder
        Try
            Dim _DirInfo As New System.IO.DirectoryInfo(folderPath)
            If _DirInfo.Exists Then
                ' Clean files
                For Each _FileInfo As System.IO.FileInfo In _DirInfo.GetFiles
                    ' Each deletion fails on its own, so a locked file is skipped and the rest are
                    ' still removed.
                    Try
                        _FileInfo.Delete()
                    Catch ex As Exception
                    End Try
                Next
                ' Clean folders
                For Each _FolderInfo As System.IO.DirectoryInfo In _DirInfo.GetDirectories
                    ' Delete(True) removes the subfolder recursively.
                    Try
                        _FolderInfo.Delete(True)
                    Catch ex As Exception
                    End Try
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
