''' <summary>
''' A civet on Form3's farm. Name holds "little" or "adult"; once a game day grow() ages and feeds
''' it, and every 5 seconds while it plays its timer lets an adult turn one coffee cherry into a
''' bean.
''' </summary>
Public Class civet : Inherits PictureBox
    Dim health As Integer = 100
    Dim age As Integer = 0
    Friend WithEvents Timer1 As New Timer With {.Interval = 5000, .Enabled = True}

    Sub New()
        Name = "little"
        Width = 150
        Height = 150
        BackgroundImage = My.Resources.luwak
        BackgroundImageLayout = ImageLayout.Stretch
        Image = My.Resources.health_100_
    End Sub

    Sub adult()
        Name = Name.Replace("little", "adult")
    End Sub

    Sub pause()
        Timer1.Stop()
    End Sub

    Sub play()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Called by lbl_inf.day inside a For Each over Form3's controls, so it adds and removes none.
    ''' A civet eats a vegetable, else a fruit, else loses 25 health; below full health it takes a
    ''' drug where there is one.
    ''' </summary>
    Sub grow()
        age += 1
        If age = 3 And Name.Contains("little") Then
            adult()
            Form3.Lbl_inf4.Civet("grow", 0, 1)
        End If
        If Form3.Lbl_inf1.Text > 0 Then
            Form3.Lbl_inf1.Vegetable("min", 1)
        ElseIf Form3.Lbl_inf2.Text > 0 Then
            Form3.Lbl_inf2.Fruit("min", 1)
        Else
            health -= 25
        End If
        If health < 100 And Form3.Lbl_inf3.Text > 0 Then
            Form3.Lbl_inf3.Drug("min", 1)
            health = 100
        End If
        If health = 100 Then
            Image = My.Resources.health_100_
        ElseIf health = 75 Then
            Image = My.Resources.health_75_
        ElseIf health = 50 Then
            Image = My.Resources.health_50_
        ElseIf health = 25 Then
            Image = My.Resources.health_25_
        End If
    End Sub

    ''' <summary>
    ''' A civet with no health left dies; an adult eats a green cherry, else an arabica, else a
    ''' robusta, and drops a bean of that kind at its feet.
    ''' </summary>
    Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If health <= 0 Then
            If Name.Contains("little") Then
                Form3.Lbl_inf4.Civet("min", 1, 0)
            Else
                Form3.Lbl_inf4.Civet("min", 0, 1)
            End If
            Dispose()
        ElseIf Name.Contains("adult") Then
            Dim bean As New coffee()
            If Form3.Lbl_inf5.Text > 0 Then
                Form3.Lbl_inf5.BGreen("min", 1)
                bean.green()
            ElseIf Form3.Lbl_inf6.Text > 0 Then
                Form3.Lbl_inf6.BArabica("min", 1)
                bean.arabica()
            ElseIf Form3.Lbl_inf7.Text > 0 Then
                Form3.Lbl_inf7.BRobusta("min", 1)
                bean.robusta()
            Else
                bean.Dispose()
                Return
            End If
            bean.Location = New Point(Right - bean.Width, Bottom - bean.Height)
            Form3.Controls.Add(bean)
            bean.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The timer ends with the civet, so no tick follows once Form3 or the civet is disposed.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Timer1.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
