''' <summary>
''' Represents an app in the list of all apps. 
''' </summary>
Friend Class AppItem
    Implements IComparable(Of AppItem)
    ''' <summary>
    ''' Display Name of the app.
    ''' </summary>
    Dim _DisplayName As String
    ''' <summary>
    ''' Checkbox control associated with this app.
    ''' </summary>
    Dim _CheckboxControl As CheckBox
    ''' <summary>
    ''' Picture control Associated with this app
    ''' </summary>
    Dim _PictureboxControl As PictureBox

    ''' <summary>
    ''' Create a new AppItem
    ''' </summary>
    ''' <param name="name">DisplayName of the app.</param>
    ''' <param name="checkbox">CheckBox control associated with this app.</param>
    ''' <param name="picturebox">Picturebox control associated with this app.</param>
    Friend Sub New(name As String, checkbox As CheckBox, picturebox As PictureBox)
        ' Stores references to the existing controls, so positioning through the properties moves
        ' the controls on the panel itself.
        _DisplayName = name
        _CheckboxControl = checkbox
        _PictureboxControl = picturebox
    End Sub

    ''' <summary>
    ''' DisplayName of this app.
    ''' </summary>
    Friend ReadOnly Property DisplayName() As String
        Get
            Return _DisplayName
        End Get
    End Property

    ''' <summary>
    ''' checkbox control associated with this app.
    ''' </summary>
    Friend ReadOnly Property CheckboxControl() As CheckBox
        Get
            Return _CheckboxControl
        End Get
    End Property
    ''' <summary>
    ''' Picturebox control associated with this app.
    ''' </summary>
    Friend ReadOnly Property PictureboxControl() As PictureBox
        Get
            ' Set only by the constructor; ControlSorter never builds an item without a paired
            ' picture box.
            Return _PictureboxControl
        End Get
    End Property
    ''' <summary>
    ''' Implementation of IComparable(Of T)
    ''' </summary>
    ''' <param name="other">An other AppItem.</param>
    ''' <returns>A negative number, zero or a positive number.</returns>
    Public Function CompareTo(other As AppItem) As Integer Implements IComparable(Of AppItem).CompareTo
        ' A null other is rejected rather than ordered.
        If other Is Nothing Then
            Throw New ArgumentNullException("other")
        End If
        ' Case-insensitive and culture-sensitive, so order follows the current culture; "apple"
        ' and "Apple" compare equal.
        Return String.Compare(Me.DisplayName, other.DisplayName, True)
    End Function
End Class
