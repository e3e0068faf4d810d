' Runs the civet farm screen for one player. On load it reads that player's comma-separated save
' file into the stat labels and places one civet control for each saved young or adult animal, in
' two rows. A timer advances the day label after every 15 seconds of accumulated ticks. Before
' another form is opened, save() rewrites the file from the labels and from a count of the civet
' controls, so the other form reads current values. refreshPage() later re-reads that file and
' adds civets until the form matches it.
Imports System.IO

Public Class Form3
    ''' <summary>
    ''' Milliseconds accumulated since the last day advance; Timer1_Tick resets it to zero.
    ''' </summary>
    Dim xTime As Integer = 0
    Dim player As String = ""
    ''' <summary>
    ''' Top positions of the two civet rows; each row holds up to five civets.
    ''' </summary>
    Dim Positian() As Integer = {250, 425}
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The player name picks the save file, so it must be set before any file access below.
        player = Form1.LblName1.Text
        PictureBox1.Left = 0
        PictureBox1.Top = 0
        PictureBox1.Width = Me.Width
        PictureBox1.Height = 150
        Btn_goTo1.shop()
        Btn_goTo2.sell()
        ' The save file is one line of 13 comma-separated fields, read here by position; fields 3
        ' and 4 are the young and adult civet counts. A file with fewer fields throws on the
        ' index, so keep this order matched to the write in save().
        Dim carray() As String = Split(File.ReadAllText(player + ".txt"), ",")
        Lbl_inf1.Vegetable("new", carray(0))
        Lbl_inf2.Fruit("new", carray(1))
        Lbl_inf3.Drug("new", carray(2))
        Lbl_inf4.Civet("new", carray(3), carray(4))
        Lbl_inf5.BGreen("new", carray(5))
        Lbl_coffee1.countGreen("new", carray(6))
        Lbl_inf6.BArabica("new", carray(7))
        Lbl_coffee2.countArabica("new", carray(8))
        Lbl_inf7.BRobusta("new", carray(9))
        Lbl_coffee3.countRobusta("new", carray(10))
        Lbl_inf8.day("new", carray(11))
        Lbl_cash1.cash(carray(12))
        Timer1.Enabled = True

        ' Adults are placed first and young second, so they fill the row slots in that order. The
        ' string fields are converted to Integer implicitly, and a count of 0 runs no iteration.
        For i As Integer = 0 To carray(4) - 1
            addCivet(i)
        Next i
        For i As Integer = 0 To carray(3) - 1
            addCivetlit(i)
        Next i
    End Sub
    Private Sub Btn_goTo1_Click(sender As Object, e As EventArgs) Handles Btn_goTo1.Click
        ' Stopping the timer and every civet freezes the farm while the shop is open; refreshPage
        ' enables the timer and calls play() on each civet.
        Timer1.Enabled = False
        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                obj.pause()
            End If
        Next

        ' Saving first lets Form4 read current values from the file.
        save()
        Form4.player(player)
        Form4.Cart1.player(player)
        Form4.Show()
        ' Hiding rather than closing keeps the existing civet controls, so refreshPage only has to
        ' add the missing ones.
        Me.Hide()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        save()
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub save()
        Dim civet As Integer = 0
        Dim littleCount As Integer = 0
        ' A civet counts as young if its Name contains "little" and as adult if it contains
        ' "adult". A civet with neither in its Name is not counted and is absent from the saved
        ' totals.
        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                If obj.Name.Contains("little") Then
                    littleCount += 1
                ElseIf obj.Name.Contains("adult") Then
                    civet += 1
                End If
            End If
        Next
        ' The field order must match the reads in Form3_Load and refreshPage. Fields 3 and 4 come
        ' from the control counts above, not from Lbl_inf4.
        File.WriteAllText(player + ".txt", Lbl_inf1.Text & "," & Lbl_inf2.Text & "," & Lbl_inf3.Text & "," & littleCount & "," & civet & "," & Lbl_inf5.Text & "," & Lbl_coffee1.Text & "," & Lbl_inf6.Text & "," & Lbl_coffee2.Text & "," & Lbl_inf7.Text & "," & Lbl_coffee3.Text & "," & Lbl_inf8.Text & "," & Lbl_cash1.Text)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        xTime += Timer1.Interval
        ' With an Interval of 1000, for example, the fifteenth tick reaches 15000 and adds one
        ' day.
        If xTime >= 15000 Then
            Lbl_inf8.day("add", 1)
            xTime = 0
        End If
    End Sub
    Public Sub addCivet(ByVal number As Integer)
        Dim civetCount As Integer = 0
        Dim newCivet As civet = New civet()
        ' Any civet already at the first row's Top counts, young or adult. With two there, the new
        ' one gets Left 5 + 2 * 160 = 325.
        newCivet.Top = Positian(0)
        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                If obj.top = Positian(0) Then
                    civetCount += 1
                End If
            End If
        Next
        If civetCount < 5 Then
            newCivet.Left = 5 + civetCount * 160
        Else
            civetCount = 0
            newCivet.Top = Positian(1)
            For Each obj In Me.Controls
                If TypeOf obj Is civet Then
                    If obj.top = Positian(1) Then
                        civetCount += 1
                    End If

                End If
            Next
            If civetCount < 5 Then
                newCivet.Left = 5 + civetCount * 160
            End If
        End If

        ' Appending the loop index keeps the names distinct within one load.
        newCivet.Name = newCivet.Name & number
        ' Only adults get adult(); addCivetlit below places civets the same way without this call.
        newCivet.adult()
        Me.Controls.Add(newCivet)
    End Sub
    Public Sub addCivetlit(ByVal number As Integer)

        Dim civetCount As Integer = 0
        Dim newCivet As civet = New civet()
        newCivet.Top = Positian(0)
        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                If obj.top = Positian(0) Then
                    civetCount += 1
                End If
            End If
        Next
        If civetCount < 5 Then
            newCivet.Left = 5 + civetCount * 160
        Else
            civetCount = 0
            newCivet.Top = Positian(1)
            For Each obj In Me.Controls
                If TypeOf obj Is civet Then
                    If obj.top = Positian(1) Then
                        civetCount += 1
                    End If
                End If
            Next
            If civetCount < 5 Then
                newCivet.Left = 5 + civetCount * 160
            End If
        End If

        newCivet.Name = newCivet.Name & number
        Me.Controls.Add(newCivet)
    End Sub
    Public Sub refreshPage()

        ' Re-reads the file, which the form opened from this one may have rewritten, and reloads
        ' every label from it.
        Dim carray() As String = Split(File.ReadAllText(player + ".txt"), ",")
        Lbl_inf1.Vegetable("new", carray(0))
        Lbl_inf2.Fruit("new", carray(1))
        Lbl_inf3.Drug("new", carray(2))
        Lbl_inf4.Civet("new", carray(3), carray(4))
        Lbl_inf5.BGreen("new", carray(5))
        Lbl_coffee1.countGreen("new", carray(6))
        Lbl_inf6.BArabica("new", carray(7))
        Lbl_coffee2.countArabica("new", carray(8))
        Lbl_inf7.BRobusta("new", carray(9))
        Lbl_coffee3.countRobusta("new", carray(10))
        Lbl_inf8.day("new", carray(11))
        Lbl_cash1.cash(carray(12))
        Timer1.Enabled = True
        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                obj.play()
            End If
        Next
        Dim civetCount As Integer = 0
        Dim littleCount As Integer = 0
        Dim civet As Integer = 0
        Dim little As Integer = 0

        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                If obj.Name.Contains("little") Then
                    littleCount += 1
                ElseIf obj.Name.Contains("adult") Then
                    civetCount += 1
                End If
            End If
        Next
        ' If the file lists 4 adults and the form holds 2, this adds civets numbered 2 and 3. A
        ' file count lower than the form's adds nothing and removes nothing.
        civet = carray(4) - civetCount
        little = carray(3) - littleCount
        If civet > 0 Then
            For i As Integer = civetCount To carray(4) - 1
                addCivet(i)
            Next i
        End If
        If little > 0 Then
            For i As Integer = littleCount To carray(3) - 1
                addCivetlit(i)
            Next i
        End If



    End Sub

    ''' <summary>
    ''' Like the shop button, this one saves before Form8 reads the file.
    ''' </summary>
    Private Sub Btn_goTo2_Click(sender As Object, e As EventArgs) Handles Btn_goTo2.Click
        Timer1.Enabled = False
        For Each obj In Me.Controls
            If TypeOf obj Is civet Then
                obj.pause()
            End If
        Next
        save()
        Form8.players(player)
        ' Unlike the shop button, this one leaves the form shown.
        Form8.Show()
    End Sub
End Class
