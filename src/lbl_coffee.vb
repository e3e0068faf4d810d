''' <summary>
''' Holds three separate bean counts but shows only one in its Text: whichever count method ran
''' last. Each method takes act "add" to increase its count or "new" to replace it. Any other act
''' leaves the count unchanged and just shows it again. Text is 0 until the first call.
''' </summary>
Public Class lbl_coffee : Inherits Label
    Dim green As Integer
    Dim arabica As Integer
    Dim Robusta As Integer
    Public Sub New()
        BackColor = Color.CadetBlue
        ForeColor = Color.White
        Font = New Font("Arial", 15)
        Height = 30
        Text = 0
    End Sub
    Public Sub countArabica(act As String, total As Integer)
        If act = "add" Then
            arabica += total
        ElseIf act = "new" Then
            arabica = total
        End If
        Text = arabica
    End Sub
    Public Sub countRobusta(act As String, total As Integer)
        If act = "add" Then
            Robusta += total
        ElseIf act = "new" Then
            Robusta = total
        End If
        Text = Robusta
    End Sub

    Public Sub countGreen(act As String, total As Integer)
        If act = "add" Then
            green += total
        ElseIf act = "new" Then
            green = total
        End If
        Text = green
    End Sub

End Class
