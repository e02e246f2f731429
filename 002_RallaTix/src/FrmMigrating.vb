''' <summary>
''' Status window whose label text is set at construction and replaced by UpdateText.
''' </summary>
Public Class FrmMigrating

    Public Sub New(ByVal text As String)
        Me.InitializeComponent()
        Me.LblStatus.Text = text
    End Sub

    Public Sub UpdateText(ByVal text As String)
        Me.LblStatus.Text = text
    End Sub
End Class
