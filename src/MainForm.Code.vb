Partial Public Class MainForm

    Private DBclass As New DBrfm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MenuItemExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemExit.Click
        Me.Close()
    End Sub

End Class
