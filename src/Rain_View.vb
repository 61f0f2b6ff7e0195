''' <summary>
''' Layout and controls come from the designer partial; this part closes the window.
''' </summary>
Class Rain_View
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes only this window.
        Me.Close()
    End Sub
End Class
