Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form

    Friend WithEvents Chk_Vuze As System.Windows.Forms.CheckBox
    Friend WithEvents Website As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The WebBrowser control also needs an STA thread, and its navigation is asynchronous.
    ''' DocumentCompleted can fire once for each frame, so code waiting for a page has to check
    ''' which URL completed.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

End Class
