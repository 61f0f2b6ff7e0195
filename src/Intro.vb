''' <summary>
''' The program's window once the terms are accepted: each button opens one of the windows.
''' </summary>
Public Class Intro
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Visualizzatore.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Novità.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        VisualizzaAllerte.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Rain_View.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Updater.Show()
    End Sub

    ''' <summary>
    ''' Start is only hidden, so closing this window ends the program.
    ''' </summary>
    Private Sub Intro_close(sender As Object, e As EventArgs) Handles Me.Closed
        Application.Exit()
    End Sub
End Class
