''' <summary>
''' The shop's cart: each purchase is written to the player's save file at once and listed here.
''' </summary>
Public Class cart
    Dim xplay As String
    ' The save file field of each item, by its position here.
    Dim items() As String = {"Vegetable", "Fruit", "Drug", "Civet", "", "Green", "", "Arabica", "", "Robusta"}

    Public Sub player(ByVal xPlayer As String)
        xplay = xPlayer
    End Sub

    ''' <summary>
    ''' Adds total to the item's field and takes price off the money (field 12). Bought civets are
    ''' young, so "Civet" adds to field 3.
    ''' </summary>
    Public Sub buy(item As String, total As Integer, price As Integer)
        Dim fields() As String = Split(IO.File.ReadAllText(xplay & ".txt"), ",")
        Dim index As Integer = Array.IndexOf(items, item)
        fields(index) = CInt(fields(index)) + total
        fields(12) = CInt(fields(12)) - price
        IO.File.WriteAllText(xplay & ".txt", Join(fields, ","))
        ListBox1.Items.Add(total & " " & item & " $" & price)
    End Sub

    Public Sub finish()
        ListBox1.Items.Clear()
    End Sub
End Class
