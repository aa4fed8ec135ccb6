''' <summary>
''' Error dialog whose button closes it and whose link opens a fixed web address in the default
''' handler.
''' </summary>
Public Class ERRORFORM
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()

    End Sub

    Private Sub WebsiteLink_Click(sender As Object, e As EventArgs) Handles WebsiteLink.Click
        System.Diagnostics.Process.Start("http://www.launcher-home.example")

    End Sub
End Class
