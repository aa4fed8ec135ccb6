''' <summary>
''' Two buttons copy a prepared folder over the application's startup folder, overwriting matching
''' files: one installs the FIFA Club World Cup set, the other the default set.
''' </summary>
Public Class CustomCup

    Private Sub ApplyFWCW_Click(sender As Object, e As EventArgs) Handles ApplyFWCW.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\CALROLIA Professionals Patch Selector\MISC\CustomCup\FWCW", Application.StartupPath, True)
        MessageBox.Show("Successfully Changed KONAMI CUP TO FIFA CLUB WORLD CUP", "CALROLIA Professionals Patch Selector", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ApplyDefault_Click(sender As Object, e As EventArgs) Handles ApplyDefault.Click
        ' Unlike ApplyFWCW, this shows no confirmation.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\CALROLIA Professionals Patch Selector\MISC\CustomCup\Default", Application.StartupPath, True)
    End Sub
End Class
