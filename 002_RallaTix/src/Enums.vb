''' <summary>
''' Groups the DownloadBitness enum, whose Both, x32 and x64 values qualify a DownloadUrl.
''' </summary>
Public Class Enums
    Public Enum DownloadBitness
        Both
        x32
        x64
    End Enum
End Class
