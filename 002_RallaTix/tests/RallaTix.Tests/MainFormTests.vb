Imports System.Security.Principal

Public Class MainFormTests

    ''' <summary>
    ''' Starts the main form the way the program's start does (Windows authentication, then the
    ''' form shown) and checks that the window opens.
    ''' </summary>
    <Fact>
    Public Sub MainFormOpens()
        AppDomain.CurrentDomain.SetPrincipalPolicy(PrincipalPolicy.WindowsPrincipal)
        Threading.Thread.CurrentPrincipal = New WindowsPrincipal(WindowsIdentity.GetCurrent())
        Dim form As New RallaTix.VELVEREN()
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.True(form.IsHandleCreated)
        form.Dispose()
    End Sub

End Class
