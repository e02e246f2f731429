''' <summary>
''' Appends timestamped lines to a log file set by shared properties. Any failure while writing is
''' swallowed, so logging never interrupts the caller. Setting DisableLogFile turns writes off.
''' </summary>
Friend Class Logger

    Friend Shared Property DisableLogFile As Boolean = False

    Friend Shared Property RallaTixLogFileName As String = "RallaTix.log"
    Friend Shared Property RallaTixLogFolder As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' This path is fixed from the folder's starting value when the class initializes. Changing
    ''' RallaTixLogFolder or RallaTixLogFileName later does not change where lines are written.
    ''' </summary>
    Friend Shared Property RallaTixLogFile As String = System.IO.Path.Combine(RallaTixLogFolder, "RallaTix.log")

    Friend Shared Sub Write(ByVal text As System.String)
        Try
            If Not DisableLogFile Then
                If Not System.IO.Directory.Exists(RallaTixLogFolder) Then
                    System.IO.Directory.CreateDirectory(RallaTixLogFolder)
                End If
                Using SW As New System.IO.StreamWriter(RallaTixLogFile, True)
                    SW.WriteLine(String.Format("{0} - {1}", Microsoft.VisualBasic.Now, text))
                End Using
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
