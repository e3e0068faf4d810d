<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test plays in a fresh temporary directory, where the game reads player.txt and writes its
''' save files, and starts from new default forms.
''' </summary>
Public MustInherit Class GameTest : Implements IDisposable
    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ReadOnly home As String = Environment.CurrentDirectory

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        File.WriteAllText("player.txt", "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        With MyProject.Forms
            .Form1 = Nothing
            .Form2 = Nothing
            .Form3 = Nothing
            .Form4 = Nothing
            .Form5 = Nothing
            .Form6 = Nothing
            .Form7 = Nothing
            .Form8 = Nothing
        End With
        Environment.CurrentDirectory = home
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Clicks a control as a player does, through its Click event.</summary>
    Protected Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Picks the player on the main menu and presses PLAY, which opens the farm.</summary>
    Protected Shared Function Play(player As String, save As String) As Form3
        File.WriteAllText(player & ".txt", save)
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.LblName1.Text = player
        Click(MyProject.Forms.Form1.Btn_goTo1)
        Return MyProject.Forms.Form3
    End Function

    Protected Shared Function Civets(farm As Form3) As civet()
        Return farm.Controls.OfType(Of civet)().ToArray()
    End Function
End Class
