''' <summary>
''' Buys from the shop tiles and checks the save file after each purchase, the cart's listing, the
''' farm reloaded on return, and that bad quantities change nothing.
''' </summary>
Public Class CartTests : Inherits GameTest

    ''' <summary>
    ''' A tile's PictureBox1 opens the quantity box on Form5, and Button1 confirms it.
    ''' </summary>
    Private Shared Sub Buy(tile As shop, quantity As String)
        Click(tile.PictureBox1)
        MyProject.Forms.Form5.TextBox1.Text = quantity
        Click(MyProject.Forms.Form5.Button1)
    End Sub

    <Fact>
    Public Sub PurchasesAreSavedListedAndReachTheFarm()
        Dim farm = Play("p", "5,5,2,2,0,3,0,0,0,0,0,1,300")
        Click(farm.Btn_goTo1)
        Dim shop = MyProject.Forms.Form4
        Assert.True(shop.Visible)

        Buy(shop.Shop1, "3")
        ' Three vegetables for $15 raise field 0 from 5 to 8 and money from 300 to 285.
        Assert.Equal("8,5,2,2,0,3,0,0,0,0,0,1,285", File.ReadAllText("p.txt"))
        Buy(shop.Shop4, "1")
        Buy(shop.Shop7, "2")
        ' The civet costs 100 and adds to field 3, and two green cherries cost 20 and add to field
        ' 5, leaving 285 - 120 = 165.
        Assert.Equal("8,5,2,3,0,5,0,0,0,0,0,1,165", File.ReadAllText("p.txt"))
        Assert.Equal({"3 Vegetable $15", "1 Civet $100", "2 Green $20"}, shop.Cart1.ListBox1.Items.Cast(Of String)())

        Click(shop.PictureBox2)
        Assert.True(shop.IsDisposed)
        Assert.True(farm.Visible)
        Assert.Equal("8", farm.Lbl_inf1.Text)
        Assert.Equal("165", farm.Lbl_cash1.Text)
        ' Field 3 now holds 3 young civets and field 4 no adults, so 3 civets appear.
        Assert.Equal(3, Civets(farm).Length)
        Assert.True(farm.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub AnEmptyZeroOrNonNumericQuantityBuysNothing()
        Play("p", "5,5,2,2,0,3,0,0,0,0,0,1,300")
        Click(MyProject.Forms.Form3.Btn_goTo1)
        For Each quantity In {"", "0", "a"}
            Buy(MyProject.Forms.Form4.Shop1, quantity)
        Next
        Buy(MyProject.Forms.Form4.Shop4, "")
        Assert.Equal("5,5,2,2,0,3,0,0,0,0,0,1,300", File.ReadAllText("p.txt"))
    End Sub
End Class
