''' <summary>
''' Sets up the shop page: on load, each of the seven Shop controls receives the player name, which
''' player must have stored beforehand. Leaving through Btn_goTo1 or PictureBox2 finishes Cart1,
''' refreshes and shows Form3, then closes this form.
''' </summary>
Public Class Form4

    'define งานของแต่ละshop
    '       player ส่งไปที่shopj
    Dim xplay As String

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles Me.Load

        Shop1.vegetable(xplay)
        Shop2.fruit(xplay)
        Shop3.drug(xplay)
        Shop4.civet(xplay)
        Btn_goTo1.home()

        Shop5.robusta(xplay)
        Shop6.arabica(xplay)
        Shop7.green(xplay)

    End Sub

    Public Sub player(ByVal xPlayer As String)
        xplay = xPlayer
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Btn_goTo1_Click(sender, e)
    End Sub

    Private Sub Btn_goTo1_Click(sender As Object, e As EventArgs) Handles Btn_goTo1.Click
        Cart1.finish()
        Form3.refreshPage()
        Form3.Show()
        Me.Close()
    End Sub

End Class
