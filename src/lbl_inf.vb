''' <summary>
''' Displays one of several stock counters, a day counter or the best saved score. Each counter
''' method uses the same act values: "new" sets the count and renames the control, "add" and "min"
''' change it, "show" redisplays it, and any other act does nothing. Text shows whichever counter
''' was last touched. Advancing the day also makes every civet control on the same parent grow.
''' </summary>
Public Class lbl_inf : Inherits Label
    Dim xArabica As Integer
    Dim xRobusta As Integer
    Dim xGreen As Integer
    Dim xVege As Integer
    Dim xFruit As Integer
    Dim xDrug As Integer
    Dim xCivet As Integer
    Dim xCivetadl As Integer
    Dim xCivetlit As Integer
    Dim xDay As Integer
    Public Sub New()
        BackColor = Color.CadetBlue
        ForeColor = Color.White
        Font = New Font("Arial", 15)
        Height = 30
        Text = 0
    End Sub
    ''' <summary>
    ''' Name is set only on "new". add, min and show leave it unchanged, and show ignores total.
    ''' </summary>
    Public Sub BArabica(act As String, total As Integer)

        If act = "new" Then
            Name = "BArabica"
            xArabica = total
            Text = xArabica
        ElseIf act = "add" Then
            xArabica += total
            Text = xArabica
        ElseIf act = "min" Then
            xArabica -= total
            Text = xArabica
        ElseIf act = "show" Then
            Text = xArabica
        End If
    End Sub
    Public Sub BRobusta(act As String, total As Integer)
        If act = "new" Then
            Name = "BRobusta"
            xRobusta = total
            Text = xRobusta
        ElseIf act = "add" Then
            xRobusta += total
            Text = xRobusta
        ElseIf act = "min" Then
            xRobusta -= total
            Text = xRobusta
        ElseIf act = "show" Then
            Text = xRobusta
        End If
    End Sub
    Public Sub BGreen(act As String, total As Integer)
        If act = "new" Then
            Name = "BGreen"
            xGreen = total
            Text = xGreen
        ElseIf act = "add" Then
            xGreen += total
            Text = xGreen
        ElseIf act = "min" Then
            xGreen -= total
            Text = xGreen
        ElseIf act = "show" Then
            Text = xGreen
        End If
    End Sub
    Public Sub Vegetable(act As String, total As Integer)
        If act = "new" Then
            Name = "Vegetable"
            xVege = total
            Text = xVege
        ElseIf act = "add" Then
            xVege += total
            Text = xVege
        ElseIf act = "min" Then
            xVege -= total
            Text = xVege
        ElseIf act = "show" Then
            Text = xVege
        End If
    End Sub
    Public Sub Fruit(act As String, total As Integer)
        If act = "new" Then
            Name = "Fruit"
            xFruit = total
            Text = xFruit
        ElseIf act = "add" Then
            xFruit += total
            Text = xFruit
        ElseIf act = "min" Then
            xFruit -= total
            Text = xFruit
        ElseIf act = "show" Then
            Text = xFruit
        End If
    End Sub
    Public Sub Drug(act As String, total As Integer)
        If act = "new" Then
            Name = "Drug"
            xDrug = total
            Text = xDrug
        ElseIf act = "add" Then
            xDrug += total
            Text = xDrug
        ElseIf act = "min" Then
            xDrug -= total
            Text = xDrug
        ElseIf act = "show" Then
            Text = xDrug
        End If
    End Sub

    ''' <summary>
    ''' Keeps adults and young apart and shows their sum. "add" raises only the young count, "min"
    ''' lowers both by separate amounts, and "grow" moves total from young to adults. For example,
    ''' with 3 adults and 4 young, grow 2 gives 5 adults and 2 young, and 7 is still shown.
    ''' </summary>
    Public Sub Civet(act As String, totallittle As Integer, total As Integer)
        If act = "new" Then
            Name = "Civet"
            xCivetadl = total
            xCivetlit = totallittle
            xCivet = xCivetadl + xCivetlit
            Text = xCivet
        ElseIf act = "add" Then
            xCivetlit += totallittle
            xCivet = xCivetadl + xCivetlit
            Text = xCivet
        ElseIf act = "min" Then
            xCivetlit -= totallittle
            xCivetadl -= total
            xCivet = xCivetadl + xCivetlit
            Text = xCivet
        ElseIf act = "grow" Then
            xCivetadl += total
            xCivetlit -= total
            xCivet = xCivetadl + xCivetlit
            Text = xCivet
        ElseIf act = "show" Then
            Text = xCivet
        End If

    End Sub
    Public Sub day(act As String, total As Integer)
        If act = "new" Then
            Name = "day"
            xDay = total
            Text = xDay
        ElseIf act = "add" Then
            ' On "add" the day always advances by exactly one, and total is not used. Any act
            ' other than "new" or "add" changes nothing.
            xDay += 1
            Text = xDay


            ' ctrl is typed Object, so grow() is resolved at run time on each sibling of type
            ' civet. This needs Parent to be set.
            For Each ctrl As Object In Parent.Controls
                If TypeOf ctrl Is civet Then
                    ctrl.grow()
                End If
            Next
        End If

    End Sub

    Public Sub bestScore(kind As String)

        Dim allPlayers As String
        Dim total As Integer
        Dim players() As String
        Dim allScore() As Integer



        ' player.txt lists one player name per line, and each name has its own file that is read
        ' below. Each name is followed by vbNewLine, so the last piece is empty and is no player.
        allPlayers = IO.File.ReadAllText("player.txt")
        players = Split(allPlayers, vbNewLine)
        ReDim allScore(UBound(players))


        ' Stops one short of the last piece, so the final allScore slot stays 0. Each score is the
        ' 13th comma-separated field (index 12) of that player's file.
        For i = 0 To UBound(players) - 1
            Dim save As String = IO.File.ReadAllText(players(i) + ".txt")
            Dim fields() As String = Split(save, ",")
            allScore(i) = fields(12)

        Next


        total = 0
        Dim BestPlayer As String = ""
        ' Ties do not replace the first highest score. With scores 5, 9, 9 the second player wins
        ' with 9. If no score is above 0, the name stays empty and the score stays 0. A kind other
        ' than Name or Score leaves Text unchanged.
        For i = 0 To UBound(allScore)
            If allScore(i) > total Then
                total = allScore(i)
                BestPlayer = players(i)
            End If
        Next
        If (kind = "Name") Then
            Text = BestPlayer
        ElseIf (kind = "Score") Then
            Text = CStr(total)
        End If
    End Sub
End Class
