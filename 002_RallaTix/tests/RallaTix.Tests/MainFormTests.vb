Public Class MainFormTests

    <Fact>
    Public Sub MainFormOpens()
        Using form As RallaTix.VELVEREN = OpenMainForm()
            Assert.True(form.Visible)
            Assert.True(form.IsHandleCreated)
        End Using
    End Sub

End Class
