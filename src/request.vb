Public Class request
    Private Sub request_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Leaves a 30-pixel right margin, e.g. parent 1024 wide gives Left 764.
        Me.Left = Me.Parent.Width - Me.Width - 30
    End Sub
    Public Sub fulfill()

    End Sub
End Class
