''' <summary>
''' Lets the user pick a graphics option from GFXItems, shows that option's Preview.jpg, and on
''' Apply copies the option's folder into the current gfx folder.
''' </summary>
Public Class ColorsGFX

    Private Sub ColorsGFX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ColorsTITLE.Font = FormMainMenu.ConthraxSemiBold

        ' Selecting the first item raises SelectedIndexChanged, so a preview loads at startup; an
        ' empty list makes this assignment throw.
        GFXItems.SelectedIndex = 0
        GFXItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular
        GFXItems.Font = FormMainMenu.PFBeauSansProRegular
        ApplyGFX.Font = FormMainMenu.PFBeauSansProSemiBoldL
    End Sub

    Private Sub GFXItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GFXItems.SelectedIndexChanged
        Dim selectedGFX As String = GFXItems.SelectedItem.ToString()
        ' The item's text names a subfolder, so an item "X" gives ...\GFX\GFX\X\Preview.jpg.
        GFXPreview.ImageLocation = Application.StartupPath & "\CALROLIA Professionals Patch Launcher\GFX\GFX\" & selectedGFX & "\Preview.jpg"
    End Sub

    Private Sub ApplyGFX_Click(sender As Object, e As EventArgs) Handles ApplyGFX.Click
        Dim selectedGFX As String = GFXItems.SelectedItem.ToString()
        ' True overwrites same-named files in current; files only present there are kept.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\content\superLoader\RESOURCES\gfx\options\" & selectedGFX & "\", Application.StartupPath & "\content\superLoader\RESOURCES\gfx\current", True)
        MessageBox.Show("Successfully Changed Graphics and Colors", "CALROLIA Professionals Patch Launcher", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

End Class
