''' <summary>
''' Lets the user pick a pitch from a list, previews it, and on Apply swaps it into the loader's
''' current pitch folder. The load handler applies the fonts held by FormMainMenu and selects the
''' first entry. The selection and Apply handlers both use the selected item's text as a folder
''' name, so each pitch needs a matching preview folder and a matching options folder.
''' </summary>
Public Class PitchModule2



    Private Sub PitchModule2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PitchTITLE.Font = FormMainMenu.ConthraxSemiBold
        PitchItems.SelectedIndex = 0

        PitchItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular
        PitchItems.Font = FormMainMenu.PFBeauSansProRegular
        ApplyPitch.Font = FormMainMenu.PFBeauSansProSemiBoldL
    End Sub


    Private Sub PitchItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PitchItems.SelectedIndexChanged

        Dim SelectedPitch = PitchItems.SelectedItem.ToString()

        ' An item shown as X loads GFX\Pitch\X\Preview.jpg, which sits apart from the options
        ' folder that Apply copies from.
        PitchPreview.ImageLocation = Application.StartupPath + "\CALROLIA Professionals Patch Launcher\GFX\Pitch\" + SelectedPitch + "\Preview.jpg"

    End Sub

    Private Sub ApplyPitch_Click(sender As Object, e As EventArgs) Handles ApplyPitch.Click


        Dim SelectedPitch = PitchItems.SelectedItem.ToString()
        ' The earlier pitch's files are cleared first, once the chosen pitch's folder is found.
        Dim Current = My.Computer.FileSystem.GetDirectoryInfo(Application.StartupPath + "\content\superLoader\RESOURCES\pitches\current")
        ' Both folders must exist before the recursive delete runs, so a missing option folder
        ' leaves the current pitch untouched.
        If Current.Exists AndAlso My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\content\superLoader\RESOURCES\pitches\options\" + SelectedPitch) Then Current.Delete(True)
        ' The copy runs whether or not the delete happened. After a delete, current holds only the
        ' chosen pitch's files. Otherwise the copy overwrites matching files and leaves any other
        ' files in place.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\content\superLoader\RESOURCES\pitches\options\" + SelectedPitch + "\", Application.StartupPath + "\content\superLoader\RESOURCES\pitches\current", True)
        MessageBox.Show("Successfully Changed Pitch", "CALROLIA Professionals Patch Launcher", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


End Class
