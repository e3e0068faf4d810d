''' <summary>
''' Shows a player name in a handwriting font. Clicking it copies its text into Form1's name label,
''' shows Form1 and hides its own container, so Parent must be set before a click.
''' </summary>
Public Class lblName : Inherits Label
    Dim player As String

    Public Sub New()
        Left = 450
        BackColor = Color.White
        ForeColor = Color.Indigo
        Font = New Font("Lucida Handwriting", 20)
        Height = 35

    End Sub
    Public Sub play()

        Left = Parent.Width / 2 - 230
        Top = Parent.Height - 250
        BackColor = Color.Transparent
    End Sub
    Private Sub lblName_Click(sender As Object, e As EventArgs) Handles Me.Click

        player = Text

        Form1.LblName1.Text = player
        Form1.Show()

        Parent.Hide()


    End Sub
End Class
