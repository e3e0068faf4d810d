''' <summary>
''' Menu form that lays out its labels and hides two picture boxes when loaded, then routes clicks.
''' Btn_goTo2 and Btn_goTo4 show another form and hide this one, PictureBox2 exits the application,
''' and Btn_goTo3 and PictureBox3 show and hide the same pair of picture boxes.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centers the label horizontally. For example, with a form width of 800 and a label width
        ' of 200, Left becomes 300.
        Label1.Left = CInt((Me.Width - Me.Label1.Width) / 2)
        Label4.Left = CInt((Me.Width - Me.Label4.Width) / 2)
        ' Places Label5 300 pixels left of the form's midpoint, so a form width of 1000 gives Left
        ' 200.
        Label5.Left = CInt((Me.Width / 2 - 300))

        Label4.Top = 100
        Label1.Top = 225
        ' Keeps Label5 250 pixels above the form's bottom edge.
        Label5.Top = Me.Height - 250

        Btn_goTo1.play()
        Btn_goTo2.player()
        LblName1.play()

        ' These two stay hidden until Btn_goTo3 is clicked.
        PictureBox1.Visible = False
        PictureBox3.Visible = False
    End Sub

    Private Sub Btn_goTo2_Click(sender As Object, e As EventArgs) Handles Btn_goTo2.Click
        Form2.Show()
        ' The form is hidden rather than closed, so this instance is kept.
        Me.Hide()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Application.Exit()
    End Sub

    Private Sub Btn_goTo4_Click(sender As Object, e As EventArgs) Handles Btn_goTo4.Click
        Form7.Show()
        Me.Hide()
    End Sub

    Private Sub Btn_goTo3_Click(sender As Object, e As EventArgs) Handles Btn_goTo3.Click
        PictureBox1.Visible = True
        PictureBox3.Visible = True
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        PictureBox1.Visible = False
        PictureBox3.Visible = False
    End Sub
End Class
