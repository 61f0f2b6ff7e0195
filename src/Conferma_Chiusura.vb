''' <summary>
''' Asks whether to close Visualizzatore.
''' </summary>
Public Class Conferma_Chiusura
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The viewer first: its Closed handler shows this window, which is still open then, so the
        ' call adds no second confirmation. Only then does this window close.
        Visualizzatore.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
