''' <summary>
''' On load, sends PictureBox1 behind the other controls, then calls Btn_goTo3.add.
''' </summary>
Public Class Form6


    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.SendToBack()
        Btn_goTo3.add()
    End Sub
End Class
