''' <summary>
''' Opens the market from the farm and fulfils two requests, checking the money earned, the emptied
''' bean fields and that the farm resumes.
''' </summary>
Public Class SellTests : Inherits GameTest

    <Fact>
    Public Sub FulfillSellsTheBeansCollectedAndTheFarmGoesOn()
        Dim farm = Play("p", "5,5,2,0,1,3,3,0,0,0,2,7,300")
        farm.Lbl_coffee1.countGreen("add", 1)
        Click(farm.Btn_goTo2)
        Dim market = MyProject.Forms.Form8
        Assert.False(farm.Timer1.Enabled)
        Assert.Equal("Green", market.Request1.Label4.Text)
        Assert.Equal("4", market.Request1.Label5.Text)
        Assert.Equal("7", market.Request1.Label2.Text)

        ' The 4 green beans, 3 saved in field 6 plus 1 collected, sell for 80, raising money to
        ' 380.
        Click(market.Request1.Button1)
        Assert.Equal("5,5,2,0,1,3,0,0,0,0,2,7,380", File.ReadAllText("p.txt"))
        Assert.Equal("0", market.Request1.Label5.Text)
        ' The 2 robusta beans in field 10 sell for another 80.
        Click(market.Request3.Button1)
        Assert.Equal("5,5,2,0,1,3,0,0,0,0,0,7,460", File.ReadAllText("p.txt"))

        Click(market.PictureBox2)
        Assert.True(market.IsDisposed)
        Assert.Equal("460", farm.Lbl_cash1.Text)
        Assert.Equal("0", farm.Lbl_coffee1.Text)
        Assert.True(farm.Timer1.Enabled)
        Assert.True(Civets(farm).Single().Timer1.Enabled)
    End Sub
End Class
