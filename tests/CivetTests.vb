''' <summary>
''' Drives the civets directly, ticking their timers and advancing days through Lbl_inf8.day, to
''' check feeding, growing, bean drops, death and cleanup when the farm closes.
''' </summary>
Public Class CivetTests : Inherits GameTest

    <Fact>
    Public Sub AdultsTurnCherriesIntoBeansAndTheYoungGrowUp()
        Dim farm = Play("p", "5,5,2,1,1,3,0,0,0,0,0,1,300")
        Dim little = Civets(farm).Single(Function(c) c.Name.Contains("little"))
        Dim adult = Civets(farm).Single(Function(c) c.Name.Contains("adult"))
        Assert.True(adult.Timer1.Enabled)

        ' With green cherries in field 5, one tick spends one (3 to 2) and drops a green bean,
        ' which a click collects.
        adult.Timer1_Tick(Nothing, EventArgs.Empty)
        Assert.Equal("2", farm.Lbl_inf5.Text)
        Dim bean = farm.Controls.OfType(Of coffee)().Single()
        Assert.Equal("green", bean.Name)
        Click(bean)
        Assert.Equal("1", farm.Lbl_coffee1.Text)
        Assert.True(bean.IsDisposed)

        ' Each day both civets eat a vegetable, 5 to 3 and then to 1; on day three one eats the
        ' last and the other a fruit, as the young one turns adult.
        farm.Lbl_inf8.day("add", 1)
        Assert.Equal("3", farm.Lbl_inf1.Text)
        farm.Lbl_inf8.day("add", 1)
        Assert.Contains("little", little.Name)
        farm.Lbl_inf8.day("add", 1)
        Assert.Contains("adult", little.Name)
        Assert.Equal("0", farm.Lbl_inf1.Text)
        Assert.Equal("4", farm.Lbl_inf2.Text)
        Assert.Equal("2", farm.Lbl_inf4.Text)
    End Sub

    <Fact>
    Public Sub WithoutGreenAnAdultEatsArabicaAndWithNoCherryDropsNothing()
        Dim farm = Play("p", "5,5,2,0,1,0,0,1,0,0,0,1,300")
        Dim adult = Civets(farm).Single()
        adult.Timer1_Tick(Nothing, EventArgs.Empty)
        ' The second tick finds no cherry left, so Single() shows no second bean was dropped.
        adult.Timer1_Tick(Nothing, EventArgs.Empty)
        Assert.Equal("0", farm.Lbl_inf6.Text)
        Assert.Equal("arabica", farm.Controls.OfType(Of coffee)().Single().Name)
    End Sub

    <Fact>
    Public Sub AHungryCivetTakesTheDrugThenWeakensUntilItDies()
        Dim farm = Play("p", "0,0,1,1,0,0,0,0,0,0,0,1,300")
        Dim little = Civets(farm).Single()
        ' With no food, day one takes health to 75 and the drug restores it to 100; days two to
        ' four bring it down to 25, and it grows up on day three.
        farm.Lbl_inf8.day("add", 1)
        Assert.Equal("0", farm.Lbl_inf3.Text)
        For i = 1 To 3
            farm.Lbl_inf8.day("add", 1)
        Next
        little.Timer1_Tick(Nothing, EventArgs.Empty)
        Assert.False(little.IsDisposed)

        ' The fifth day takes health to 0, so the tick removes it as an adult, taking Lbl_inf4 to
        ' 0.
        farm.Lbl_inf8.day("add", 1)
        little.Timer1_Tick(Nothing, EventArgs.Empty)
        Assert.True(little.IsDisposed)
        Assert.Empty(Civets(farm))
        Assert.Equal("0", farm.Lbl_inf4.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheFarmSavesItAndEndsTheCivetsTimers()
        Dim farm = Play("p", "5,5,2,1,1,3,0,0,0,0,0,1,300")
        Dim civet = Civets(farm)(0)
        Click(farm.PictureBox2)
        Assert.True(civet.IsDisposed)
        Assert.False(civet.Timer1.Enabled)
        Assert.Equal("5,5,2,1,1,3,0,0,0,0,0,1,300", File.ReadAllText("p.txt"))
    End Sub
End Class
