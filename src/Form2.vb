Public Class Form2

    ''' <summary>
    ''' Lists the names in player.txt each time the form is shown, so a player just registered on
    ''' Form6 is there. Each name is followed by vbNewLine, so the last piece is no player.
    ''' </summary>
    Private Sub Form2_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        For Each old In Controls.OfType(Of lblName)().ToArray()
            old.Dispose()
        Next
        Dim players() As String = Split(IO.File.ReadAllText("player.txt"), vbNewLine)
        For i = 0 To UBound(players) - 1
            Dim name As New lblName()
            name.AutoSize = True
            name.Text = players(i)
            name.Top = 230 + i * 40
            Controls.Add(name)
            name.BringToFront()
        Next
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Form6.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Form1.Show()
        Me.Hide()
    End Sub
End Class
