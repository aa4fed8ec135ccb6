Public Class ERRORFORM
    ''' <summary>
    ''' The form has no border or control box, so this button is its only close.
    ''' </summary>
    Private Sub GunaButton1_Click(sender As Object, e As EventArgs) Handles GunaButton1.Click
        Me.Close()

    End Sub

    Private Sub GunaLabel2_Click(sender As Object, e As EventArgs) Handles GunaLabel2.Click
        System.Diagnostics.Process.Start("http://www.launcher-home.example")

    End Sub
End Class
