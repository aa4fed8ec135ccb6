''' <summary>
''' Lets the user pick a menu style from a list, previews its image, and on Apply copies that
''' style's menu file into the download folder.
''' </summary>
Public Class MenuStyleForm
    Private Sub MenuStyleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MenuStyleTITLE.Font = FormMainMenu.ConthraxSemiBold
        ' The list must hold at least one item; index 0 selects the first style before the user
        ' picks one.
        MenuStyleItems.SelectedIndex = 0
        MenuStyleItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular
        MenuStyleItems.Font = FormMainMenu.PFBeauSansProRegular
        ApplyMenuStyle.Font = FormMainMenu.PFBeauSansProSemiBoldL
    End Sub

    Private Sub MenuStyleItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MenuStyleItems.SelectedIndexChanged
        Dim style As String
        style = MenuStyleItems.SelectedItem.ToString
        ' Each style name doubles as a folder name, so "Classic" loads StartupPath\LantaTo Patch
        ' Selector\Menu Style\Classic\Preview.jpg.
        MenuStylePreview.ImageLocation = Application.StartupPath + "\LantaTo Patch Selector\Menu Style\" + style + "\Preview.jpg"

    End Sub

    Private Sub ApplyMenuStyle_Click(sender As Object, e As EventArgs) Handles ApplyMenuStyle.Click
        Dim style As String
        style = MenuStyleItems.SelectedItem.ToString
        ' The True argument overwrites any existing download\11LantaTo_Menus.cpk; if the style's
        ' file is absent, CopyFile throws and the success message is never shown.
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Patch Selector\Menu Style\" + style + "\11LantaTo_Menus.cpk", Application.StartupPath + "\download\11LantaTo_Menus.cpk", True)
        MessageBox.Show("Successfully Changed Menu Style", "LantaTo Patch Selector", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
