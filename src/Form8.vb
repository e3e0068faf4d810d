Public Class Form8

    Dim xplay As String

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles Me.Load
        Request1.green(xplay)
        Request2.arabica(xplay)
        Request3.robusta(xplay)
    End Sub

    ''' <summary>
    ''' Call this before the form loads, since Form8_Load passes xplay to every request.
    ''' </summary>
    Public Sub players(ByVal xPlayer As String)
        xplay = xPlayer
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Form3.refreshPage()
        Me.Close()
    End Sub

End Class
