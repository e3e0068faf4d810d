''' <summary>
''' A 50 by 50 picture box that stretches its image, where green, arabica or robusta sets both Name
''' and the image. A click adds 1 to the matching counter label on Form3 and disposes the control.
''' </summary>
Public Class coffee : Inherits PictureBox
    Dim gambar As Image
    Public Overrides Property BackgroundImage As Image
        Get
            ' Assigning to the property name inside Get sets its return value, so the stored field
            ' is returned.
            BackgroundImage = gambar
        End Get
        Set(value As Image)
            gambar = value
        End Set
    End Property

    Sub New()
        Width = 50
        Height = 50
        BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Sub green()
        Name = "green"
        gambar = My.Resources.greenpoop
    End Sub

    Sub arabica()
        Name = "arabica"
        gambar = My.Resources.yellowpoop
    End Sub

    Sub robusta()
        Name = "robusta"
        gambar = My.Resources.redpoop
    End Sub

    Sub coffee_Click(sender As Object, e As EventArgs) Handles Me.Click
        ' A control whose Name was never set by green, arabica or robusta ignores clicks and stays
        ' on the form.
        If Name = "green" Then
            Form3.Lbl_coffee1.countGreen("add", 1)
            ' Disposing right after counting removes the control, so each one is counted only
            ' once.
            Me.Dispose()
        ElseIf Name = "arabica" Then
            Form3.Lbl_coffee2.countArabica("add", 1)
            Me.Dispose()
        ElseIf Name = "robusta" Then
            Form3.Lbl_coffee3.countRobusta("add", 1)
            Me.Dispose()
        End If
    End Sub
End Class
