''' <summary>
''' On load, calls bestScore on Lbl_inf1 with "Name" and on Lbl_inf2 with "Score"; clicking
''' PictureBox2 shows Form1 first, then closes this form.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lbl_inf1.bestScore("Name")
        Lbl_inf2.bestScore("Score")

    End Sub

    '----------------------------------------------
    '-----------------X----------------------------
    '----------------------------------------------
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Form1.Show()
        Me.Close()
    End Sub


End Class
