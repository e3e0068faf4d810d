''' <summary>
''' Keeps a cash amount in money and shows it as its text. addcash and mincash change the amount by
''' sum, cash replaces it, and nothing keeps it from going negative.
''' </summary>
Public Class lbl_cash : Inherits Label
    Dim money As Integer = 0
    Public Sub New()


        BackColor = Color.CadetBlue
        ForeColor = Color.White
        Font = New Font("Arial", 15)
        Height = 30

    End Sub
    Public Sub addcash(sum As Integer)
        money += sum
        Text = money
    End Sub
    Public Sub mincash(sum As Integer)
        money -= sum
        Text = money
    End Sub
    Public Sub cash(sum As Integer)
        money = sum
        Text = money
    End Sub

End Class
