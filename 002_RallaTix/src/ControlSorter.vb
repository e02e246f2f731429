Imports System.Globalization
''' <summary>
''' Sorts A Panel.
''' </summary>
Friend Class ControlSorter

    ''' <summary>
    ''' Sort the given Panel.
    ''' </summary>
    ''' <param name="parentPanel">The Panel to be sorted.</param>
    Friend Shared Sub Sort(parentPanel As Panel)
        Dim appList As New List(Of AppItem)

        ' Only check boxes drive rows; a picture box is placed only through its paired check box.
        For Each ctrl As Control In parentPanel.Controls
            If TypeOf ctrl Is CheckBox Then
                Try
                    Dim PictureboxCtrl As PictureBox = GetAssociatedPictureBox(DirectCast(ctrl, CheckBox), parentPanel)
                    appList.Add(New AppItem(ctrl.Text, DirectCast(ctrl, CheckBox), PictureboxCtrl))
                Catch
                    ' A check box with no paired icon is hidden and left out of the layout.
                    ctrl.Visible = False
                End Try

            End If
        Next
        appList.Sort()
        AlignControls(appList)
    End Sub

    ''' <summary>
    ''' Get the PictureBox Associated with the given checkbox in the given panel.
    ''' </summary>
    ''' <param name="checkboxCtrl">The CheckBox control.</param>
    ''' <param name="parentPanel">The parent panel that contain the given checkbox control.</param>
    Private Shared Function GetAssociatedPictureBox(checkboxCtrl As CheckBox, parentPanel As Panel) As PictureBox

        For Each ctrl As Control In parentPanel.Controls
            If TypeOf ctrl Is PictureBox Then
                ' Pairs by name, case-insensitive: check box "chkFoo" takes picture box
                ' "chkFoo_ico".
                If ctrl.Name.StartsWith(checkboxCtrl.Name, StringComparison.OrdinalIgnoreCase) AndAlso String.Compare(ctrl.Name.Substring(checkboxCtrl.Name.Length), "_ico", True, CultureInfo.InvariantCulture) = 0 Then
                    Return DirectCast(ctrl, PictureBox)
                End If
            End If
        Next
        ' Caught in Sort, where it marks the check box as unpaired.
        Throw New ArgumentOutOfRangeException(String.Format("Unable to find the icone associated with {0}.", checkboxCtrl.Name))
    End Function

    ''' <summary>
    ''' AlignControls.
    ''' </summary>
    ''' <param name="appList">A list of of apps.</param>
    Private Shared Sub AlignControls(appList As List(Of AppItem))
        Const ControlHeight As Integer = 25
        Const ColumnCheckboxX As Integer = 3
        Const ColumnPictureboxX As Integer = 32
        For row As Integer = 0 To appList.Count - 1
            ' Rows are 25 pixels apart starting at y=2, so row 3 sits at y=77.
            Dim verticalGap As Integer = 2 + row * ControlHeight
            ' The icon goes at x=3 and the check box at x=32.
            appList(row).PictureboxControl.Location = New Point(ColumnCheckboxX, verticalGap)
            appList(row).CheckboxControl.Location = New Point(ColumnPictureboxX, verticalGap)
        Next
    End Sub
End Class
