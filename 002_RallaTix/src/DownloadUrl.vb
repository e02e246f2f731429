''' <summary>
''' Immutable record that pairs a download Uri with an optional target bitness and language. One of
''' four constructor overloads sets the values once, and read-only properties expose them. Callers
''' pick the overload that matches the qualifiers they need.
''' </summary>
Public Class DownloadUrl
    Public Sub New(ByVal url As System.Uri)
        Me._Url = url
    End Sub

    Public Sub New(ByVal url As System.Uri, ByVal bitness As RallaTix.Enums.DownloadBitness)
        Me._Url = url
        Me._Bitness = bitness
    End Sub

    Public Sub New(ByVal url As System.Uri, ByVal language As String)
        Me._Url = url
        Me._Language = language
    End Sub

    Public Sub New(ByVal url As System.Uri, ByVal bitness As RallaTix.Enums.DownloadBitness, ByVal language As String)
        Me._Url = url
        Me._Bitness = bitness
        Me._Language = language
    End Sub

    Public ReadOnly Property Url() As System.Uri
        Get
            Return Me._Url
        End Get
    End Property
    Private _Url As System.Uri
    Public ReadOnly Property Language() As String
        Get
            Return Me._Language
        End Get
    End Property
    Private _Language As String
    Public ReadOnly Property Bitness() As RallaTix.Enums.DownloadBitness
        Get
            Return Me._Bitness
        End Get
    End Property
    ''' <summary>
    ''' This initializer makes x32 the bitness for the two constructors that take none, while
    ''' Language stays Nothing unless passed.
    ''' </summary>
    Private _Bitness As RallaTix.Enums.DownloadBitness = Enums.DownloadBitness.x32

End Class
