<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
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

    ''' <summary>
    ''' Declare makes this method implicitly Shared, bound to the Shell32 export on first call, and
    ''' Private keeps it callable only from this class. SHChangeNotify tells the shell that the
    ''' program changed something, so Explorer can refresh its views. wEventID picks the event, and
    ''' uFlags says how dwItem1 and dwItem2 are read. Ansi only governs how strings are marshalled
    ''' and every parameter here is an Integer, so it has no effect on these arguments.
    ''' </summary>
    Private Declare Ansi Function SHChangeNotify Lib "Shell32.dll" (ByVal wEventID As Integer, ByVal uFlags As Integer, ByVal dwItem1 As Integer, ByVal dwItem2 As Integer) As Integer
End Class
