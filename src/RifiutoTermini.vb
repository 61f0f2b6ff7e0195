''' <summary>
''' Shown once the terms are refused: the program can't be used, so this window only ends it.
''' </summary>
Public Class RifiutoTermini
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Start is only hidden, so closing this window ends the program.
    ''' </summary>
    Private Sub RifiutoTermini_close(sender As Object, e As EventArgs) Handles Me.Closed
        Application.Exit()
    End Sub
End Class
