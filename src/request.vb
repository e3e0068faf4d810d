Public Class request
    Dim xplay As String
    Dim field As Integer
    Dim price As Integer
    Private Sub request_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Leaves a 30-pixel right margin, e.g. parent 1024 wide gives Left 764.
        Me.Left = Me.Parent.Width - Me.Width - 30
    End Sub

    Public Sub green(player As String)
        kind("Green", player, 6, 20)
    End Sub

    Public Sub arabica(player As String)
        kind("Arabica", player, 8, 30)
    End Sub

    Public Sub robusta(player As String)
        kind("Robusta", player, 10, 40)
    End Sub

    ''' <summary>
    ''' Shows the beans held in the save file's field index and the day (field 11); each bean
    ''' sells for unitPrice.
    ''' </summary>
    Private Sub kind(name As String, player As String, index As Integer, unitPrice As Integer)
        Label4.Text = name
        xplay = player
        field = index
        price = unitPrice
        Dim fields() As String = Split(IO.File.ReadAllText(xplay & ".txt"), ",")
        Label5.Text = fields(field)
        Label2.Text = fields(11)
    End Sub

    ''' <summary>
    ''' Sells every bean of this request's kind: the money (field 12) rises by beans x price.
    ''' </summary>
    Public Sub fulfill()
        Dim fields() As String = Split(IO.File.ReadAllText(xplay & ".txt"), ",")
        fields(12) = CInt(fields(12)) + fields(field) * price
        fields(field) = 0
        IO.File.WriteAllText(xplay & ".txt", Join(fields, ","))
        Label5.Text = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        fulfill()
    End Sub
End Class
