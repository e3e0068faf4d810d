''' <summary>
''' Checks the best-score screen that the menu's Btn_goTo4 opens: it shows the player with the most
''' money in field 12, or a blank name and 0 when player.txt lists nobody.
''' </summary>
Public Class BestScoreTests : Inherits GameTest

    <Fact>
    Public Sub TheRichestPlayerIsShownAndNoPlayerShowsNone()
        File.WriteAllText("player.txt", "ann" & vbNewLine & "bob" & vbNewLine & "cat" & vbNewLine)
        File.WriteAllText("ann.txt", "5,5,2,2,0,3,0,0,0,0,0,1,300")
        File.WriteAllText("bob.txt", "5,5,2,2,0,3,0,0,0,0,0,1,450")
        ' bob and cat tie at 450, so expecting bob means the earlier player in the list keeps
        ' first place on a tie.
        File.WriteAllText("cat.txt", "5,5,2,2,0,3,0,0,0,0,0,1,450")
        MyProject.Forms.Form1.Show()
        Click(MyProject.Forms.Form1.Btn_goTo4)
        Assert.Equal("bob", MyProject.Forms.Form7.Lbl_inf1.Text)
        Assert.Equal("450", MyProject.Forms.Form7.Lbl_inf2.Text)
        Click(MyProject.Forms.Form7.PictureBox2)
        Assert.True(MyProject.Forms.Form1.Visible)

        File.WriteAllText("player.txt", "")
        Click(MyProject.Forms.Form1.Btn_goTo4)
        Assert.Equal("", MyProject.Forms.Form7.Lbl_inf1.Text)
        Assert.Equal("0", MyProject.Forms.Form7.Lbl_inf2.Text)
    End Sub
End Class
