Partial Public Class VELVEREN
    Inherits System.Windows.Forms.Form


End Class
