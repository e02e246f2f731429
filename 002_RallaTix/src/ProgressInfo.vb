''' <summary>
''' Message object carrying a title and body text, each with its own display style. The shorter
''' constructors all chain into the four-argument one, which fills missing parts with an empty title
''' and the Default style.
''' </summary>
Public Class ProgressInfo

    ''' <summary>
    ''' Unlike the other overloads, a lone text gets the Information style.
    ''' </summary>
    Public Sub New(ByVal text As System.String)
        Me.New(String.Empty, ProgressInfoStyle.Default, text, ProgressInfoStyle.Information)
    End Sub

    Public Sub New(ByVal title As System.String, ByVal text As System.String)
        Me.New(title, ProgressInfoStyle.Default, text, ProgressInfoStyle.Default)
    End Sub

    Public Sub New(ByVal text As System.String, ByVal textStyle As ProgressInfoStyle)
        Me.New(String.Empty, ProgressInfoStyle.Default, text, textStyle)
    End Sub

    Public Sub New(ByVal title As System.String, ByVal titleStyle As ProgressInfoStyle, ByVal text As System.String)
        Me.New(title, titleStyle, text, ProgressInfoStyle.Default)
    End Sub

    ''' <summary>
    ''' Arguments are stored as given, so a Nothing title or text overrides the empty-string
    ''' initializers.
    ''' </summary>
    Public Sub New(ByVal title As System.String, ByVal titleStyle As ProgressInfoStyle, ByVal text As System.String, ByVal textStyle As ProgressInfoStyle)
        Me.Title = title
        Me.TitleStyle = titleStyle
        Me.Text = text
        Me.TextStyle = textStyle
    End Sub

    Public Property Text As String = System.String.Empty

    Public Property TextStyle As ProgressInfoStyle = ProgressInfoStyle.Default

    Public Property Title As String = System.String.Empty

    Public Property TitleStyle As ProgressInfoStyle = ProgressInfoStyle.Default

    ''' <summary>
    ''' An empty title still leaves the separating space: title "" and text "Done" give " Done".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return System.String.Format("{0} {1}", Me.Title, Me.Text)
    End Function

    Public Enum ProgressInfoStyle
        [Default]
        Information
        Success
        Failed
        Link
    End Enum

End Class
