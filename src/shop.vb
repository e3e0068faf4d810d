''' <summary>
''' Turns the form into one shop item: an item method must be called first, setting the picture, the
''' price in Label1, the player name and the form's Name, which serves as the item tag. Clicking the
''' picture reads that tag to label the item on Form5. It then reads the player's comma-separated
''' file and either reports a locked coffee or passes the player, a quantity of 1 and the price to
''' Form5 and shows it.
''' </summary>
Public Class shop

    ''' <summary>
    ''' Player name from the last item method. It is the base of the file read on click, so an item
    ''' method must run before any click.
    ''' </summary>
    Dim xplay As String
    Private Sub shop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Public Sub vegetable(player As String)
        PictureBox1.BackgroundImage = My.Resources.vegetable
        Label1.Text = "5"
        xplay = player
        ' PictureBox1_Click matches this exact string, so a tag change must be made in both
        ' places.
        Me.Name = "vege"
    End Sub

    Public Sub fruit(player As String)
        PictureBox1.BackgroundImage = My.Resources.fruit
        Label1.Text = "5"
        xplay = player
        Me.Name = "fruit"
    End Sub
    Public Sub drug(player As String)
        PictureBox1.BackgroundImage = My.Resources.capsule01_20110830213904_00023
        Label1.Text = "10"
        xplay = player
        Me.Name = "drug"
    End Sub
    Public Sub civet(player As String)
        PictureBox1.BackgroundImage = My.Resources.luwak
        Label1.Text = "100"
        xplay = player
        Me.Name = "civet"
    End Sub
    Public Sub arabica(player As String)
        PictureBox1.BackgroundImage = My.Resources.kopi3
        xplay = player
        Label1.Text = "10"
        Me.Name = "arabica"
    End Sub

    Public Sub robusta(player As String)
        PictureBox1.BackgroundImage = My.Resources.kopi2
        xplay = player
        Label1.Text = "10"
        Me.Name = "robusta"
    End Sub

    Public Sub green(player As String)
        PictureBox1.BackgroundImage = My.Resources.kopi1
        xplay = player
        Label1.Text = "10"
        Me.Name = "green"
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If Me.Name = "vege" Then
            Form5.Label2.Text = "Vegetable"
        ElseIf Me.Name = "fruit" Then
            Form5.Label2.Text = "Fruit"
        ElseIf Me.Name = "robusta" Then
            Form5.Label2.Text = "Robusta"
        ElseIf Me.Name = "civet" Then
            Form5.Label2.Text = "Civet"
        ElseIf Me.Name = "arabica" Then
            Form5.Label2.Text = "Arabica"
        ElseIf Me.Name = "green" Then
            Form5.Label2.Text = "Green"
        ElseIf Me.Name = "drug" Then
            Form5.Label2.Text = "Drug"
        End If
        ' Needs at least 12 comma-separated values, since index 11 is read below.
        Dim fields() As String = Split(IO.File.ReadAllText(xplay & ".txt"), ",")
        ' Both coffees need at least 25 here, and robusta needs 50 in the next branch. For
        ' example, with fields(11) = 30, arabica passes and robusta is locked.
        If (Me.Name = "arabica" Or Me.Name = "robusta") And fields(11) < 25 Then
            MsgBox("This item is locked")

        ElseIf Me.Name = "robusta" And fields(11) < 50 Then

            MsgBox("This item is locked")


        Else
            Form5.player(xplay)
            ' Quantity starts at 1, and the price is copied from this form's Label1.
            Form5.TextBox1.Text = 1
            Form5.Label4.Text = Label1.Text

            Form5.Show()

        End If
    End Sub
End Class
