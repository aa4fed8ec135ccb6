''' <summary>
''' Shows a list of gameplay options, displays the chosen option's preview picture and, on Apply,
''' copies that option's folder into the application's startup folder. The load handler selects the
''' first entry, and the selection and Apply handlers both build paths from the selected item's
''' text, so the preview and the copied files come from the same option folder.
''' </summary>
Public Class GamePlayForm
    Private Sub GamePlayForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GameplayItems.SelectedIndex = 0
        GamePlayTITLE.Font = FormMainMenu.ConthraxSemiBold
    End Sub

    Private Sub Gameplay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GameplayItems.SelectedIndexChanged

        Dim SelectedGamePlay = GameplayItems.SelectedItem.ToString()

        ' The picture path is built from the item's display text, so an item shown as X loads
        ' Gameplay\X\Preview.jpg under the startup folder.
        GameplayPreview.ImageLocation = Application.StartupPath + "\CALROLIA Professionals Patch Launcher\Gameplay\" + SelectedGamePlay + "\Preview.jpg"

    End Sub

    Private Sub ApplyGameplay_Click(sender As Object, e As EventArgs) Handles ApplyGameplay.Click


        Dim SelectedGamePlay = GameplayItems.SelectedItem.ToString()
        ' With overwrite set to True, matching files in the startup folder are replaced, while
        ' files the option lacks are left in place.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\CALROLIA Professionals Patch Launcher\Gameplay\" + SelectedGamePlay + "\", Application.StartupPath, True)
        MessageBox.Show("Successfully Changed Gameplay", "CALROLIA Professionals Patch Launcher", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
