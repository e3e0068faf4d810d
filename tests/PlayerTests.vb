''' <summary>
''' Registers two players through Form6 and checks their default saves, the listing on Form2,
''' choosing one, and starting the farm from that save.
''' </summary>
Public Class PlayerTests : Inherits GameTest

    Private Shared Sub Register(name As String)
        Click(MyProject.Forms.Form2.PictureBox2)
        Assert.True(MyProject.Forms.Form6.Visible)
        MyProject.Forms.Form6.TextBox1.Text = name
        Click(MyProject.Forms.Form6.Btn_goTo3)
    End Sub

    <Fact>
    Public Sub RegisteredPlayersAreListedAndOneChosenPlays()
        Register("ann")
        Assert.Equal("5,5,2,2,0,3,0,0,0,0,0,1,300", File.ReadAllText("ann.txt"))
        Assert.Equal("", MyProject.Forms.Form6.TextBox1.Text)
        Register("bob")
        Assert.Equal("ann" & vbNewLine & "bob" & vbNewLine, File.ReadAllText("player.txt"))

        ' Ordering by Top matches file order, since Form2 places the i-th name at 230 + i * 40.
        Dim names = MyProject.Forms.Form2.Controls.OfType(Of lblName)().OrderBy(Function(n) n.Top).ToArray()
        Assert.True(MyProject.Forms.Form2.Visible)
        Assert.Equal({"ann", "bob"}, names.Select(Function(n) n.Text))
        Click(names(1))
        Assert.Equal("bob", MyProject.Forms.Form1.LblName1.Text)
        Assert.False(MyProject.Forms.Form2.Visible)

        Click(MyProject.Forms.Form1.Btn_goTo1)
        Assert.True(MyProject.Forms.Form3.Visible)
        Assert.Equal("300", MyProject.Forms.Form3.Lbl_cash1.Text)
        ' The default save holds 2 young civets in field 3 and 300 money, which the farm shows.
        Assert.Equal(2, Civets(MyProject.Forms.Form3).Length)
    End Sub
End Class
