' Runs a purchase dialog for one item, with the unit price taken from Label4's initial text and
' the item name from Label2. player must be called before the form loads, because loading reads
' that player's comma-separated file to get the money and the civet count.
Imports System.IO

Public Class Form5
    Dim price As Integer
    Dim money As Integer
    Dim civet As Integer = 0
    Dim xPlay As String

    Public Sub player(ByVal xPlayer As String)
        xPlay = xPlayer
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        ' Quantities below 1, including non-numeric text, show 0. For example, a price of 50 and a
        ' quantity of 3 shows 150.
        If Val(TextBox1.Text) < 1 Then
            Label4.Text = 0
        Else
            Label4.Text = price * Val(TextBox1.Text)
        End If

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        price = Label4.Text

        Dim fields As String() = Split(File.ReadAllText(xPlay & ".txt"), ",")
        money = fields(12)

        civet = civet + fields(3) + fields(4)

        Me.Refresh()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim total As Integer

        If Label2.Text = "Civet" Then
            total = civet + Val(TextBox1.Text)
            ' For example, 5 civets already owned plus 3 requested gives 8, so the purchase is
            ' refused.
            If total > 7 Then
                MsgBox("you can only have up to 7 civet")
            ElseIf Label4.Text <= money Then
                Form4.Cart1.buy(Label2.Text, Val(TextBox1.Text), Label4.Text)
                Me.Close()
            Else
                MsgBox("Your don't have enough money")
            End If
        Else
            If Label4.Text <= money Then
                Form4.Cart1.buy(Label2.Text, Val(TextBox1.Text), Label4.Text)
                Me.Close()
            Else
                MsgBox("Your don't have enough money")
            End If
        End If

    End Sub

End Class
