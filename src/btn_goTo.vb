' A PictureBox acting as a button: after creation, one setup sub picks its image and may set size,
' position and Name, and the Click handler acts on that Name. For "add" it takes a name from a
' TextBox on the parent and rejects it if its file exists or player.txt already holds five
' entries. Otherwise it records the name, creates the player's file with starting values and shows
' Form2. For "play" it opens Form3 if the lblName player's file exists.
Imports System.Windows.Forms
Public Class btn_goTo
    Inherits PictureBox
    Private gambar As Image
    ''' <summary>
    ''' The setup subs write gambar directly, so this property returns whichever resource was chosen
    ''' last.
    ''' </summary>
    Public Overrides Property BackgroundImage As Image
        Get
            Return gambar
        End Get
        Set(value As Image)
            gambar = value
        End Set
    End Property

    Public Sub New()
        Me.Width = 153
        Me.Height = 60
        Me.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Sub player()
        gambar = My.Resources.PLAYER
    End Sub
    Sub play()
        gambar = My.Resources.PLAY
        Me.Name = "play"
    End Sub
    Sub add()
        gambar = My.Resources.ADD
        Me.Width = 100
        Me.Height = 50
        Me.Name = "add"
    End Sub
    Sub shop()
        gambar = My.Resources.SHOP
        Me.Top = 160
        ' Uses Parent.Width, so the control must be added to a parent before shop or sell is
        ' called.
        Me.Left = Me.Parent.Width - 180
        Me.Width = 150
        Me.Height = 75
    End Sub
    Sub home()
        gambar = My.Resources.HOME
    End Sub
    Sub sell()
        gambar = My.Resources.SELL
        Me.Top = 240
        Me.Left = Me.Parent.Width - 180
        Me.Width = 150
        Me.Height = 75
        Me.Name = "sell"
    End Sub
    Private Sub btn_goTo_Click(sender As Object, e As EventArgs) Handles Me.Click
        If Me.Name = "add" Then
            Dim temTEXT As String = ""
            ' If the parent holds several TextBoxes, the last one in Controls supplies the name.
            For Each ctrl In Me.Parent.Controls
                If TypeOf ctrl Is TextBox Then
                    temTEXT = ctrl.text
                End If
            Next
            If Not temTEXT = "" Then
                If System.IO.File.Exists(temTEXT & ".txt") Then
                    MsgBox("This name has been registered")
                Else
                    'now we check the player.txt to check how many player registered

                    Dim checkPlayer = System.IO.File.ReadAllText("player.txt")
                    Dim x() As String = Split(checkPlayer, vbNewLine)
                    Dim upper = UBound(x)

                    ' Each name ends with vbNewLine, so five names split into six parts (the last
                    ' empty), giving UBound 5 and refusal.
                    If upper >= 5 Then
                        MsgBox("You can only have up to 5 users")
                    Else
                        System.IO.File.AppendAllText("player.txt", temTEXT & vbNewLine)
                        System.IO.File.AppendAllText(temTEXT & ".txt", ("5,5,2,2,0,3,0,0,0,0,0,1,300"))

                        For Each ctrl In Me.Parent.Controls
                            If TypeOf ctrl Is TextBox Then
                                ctrl.text = ""
                            End If
                        Next
                        Form2.Show()

                    End If
                End If
            Else
                MsgBox("Please insert name player")
            End If

        ElseIf Me.Name = "play" Then
            Dim GetlblName As String = ""
            For Each ctrl In Me.Parent.Controls
                ' As above, the last matching lblName wins.
                If TypeOf ctrl Is lblName Then
                    GetlblName = ctrl.text
                End If
            Next
            If GetlblName = "" Then
                MsgBox("Please choose player first")
            ElseIf Not System.IO.File.Exists(GetlblName & ".txt") Then
                MsgBox("This player is not registered")
            Else
                Form3.Show()
                Me.Parent.Hide()

            End If
        End If

    End Sub
End Class
