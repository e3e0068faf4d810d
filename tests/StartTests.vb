''' <summary>
''' Starts the main form as the application framework does and checks the menu, whose PictureBox1
''' and PictureBox3 stay hidden until Btn_goTo3 shows them and PictureBox3 hides them again.
''' </summary>
Public Class StartTests : Inherits GameTest

    <Fact>
    Public Sub MainFormIsTheMenuWithCreditsHiddenUntilAsked()
        Dim app = MyProject.Application
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, so reflection reaches them; the main form
        ' must be Form1's default instance.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim menu As Form1 = app.GetType().GetProperty("MainForm", hidden).GetValue(app)
        Assert.Same(MyProject.Forms.Form1, menu)

        menu.Show()
        Assert.Equal("play", menu.Btn_goTo1.Name)
        Assert.NotNull(menu.Btn_goTo2.BackgroundImage)
        Assert.False(menu.PictureBox1.Visible)
        Assert.False(menu.PictureBox3.Visible)
        Click(menu.Btn_goTo3)
        Assert.True(menu.PictureBox1.Visible)
        Assert.True(menu.PictureBox3.Visible)
        Click(menu.PictureBox3)
        Assert.False(menu.PictureBox1.Visible)
        Assert.False(menu.PictureBox3.Visible)
    End Sub
End Class
