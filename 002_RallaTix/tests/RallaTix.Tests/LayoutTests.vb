Public Class LayoutTests

    ''' <summary>
    ''' After the form has loaded, each app panel lists its apps in name order, one row each,
    ''' with every check box beside its own icon.
    ''' </summary>
    <Fact>
    Public Sub AppPanelsAreSortedWithEachBoxBesideItsIcon()
        Using form As RallaTix.VELVEREN = OpenMainForm()
            For Each panel As Panel In {form.Panel_MainApps, form.Panel_PortableApps}
                panel.Visible = True ' unfolded, if the scan folded it (none of its apps installed)
                Dim boxes = panel.Controls.OfType(Of CheckBox).OrderBy(Function(b) b.Top).ToList
                Assert.NotEmpty(boxes)
                For i As Integer = 0 To boxes.Count - 1
                    Dim box = boxes(i)
                    Dim icon = panel.Controls(box.Name & "_ICO")
                    Assert.True(box.Visible, box.Name)
                    Assert.Equal(box.Top, icon.Top)
                    Assert.True(icon.Right <= box.Left, box.Name)
                    If i > 0 Then
                        Assert.True(String.Compare(boxes(i - 1).Text, box.Text, True) <= 0, boxes(i - 1).Text & " / " & box.Text)
                        Assert.True(boxes(i - 1).Bottom <= box.Top, box.Name)
                    End If
                Next
            Next
        End Using
    End Sub

End Class
