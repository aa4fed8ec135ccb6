''' <summary>
''' Lets the user choose a goal-net physics variant and a goal-net weave variant from two lists,
''' where each entry's text names a subfolder under the launcher's GFX directory. Changing a
''' selection shows that subfolder's Preview.jpg, and each Apply button copies the subfolder's files
''' over the same-named files in the patch's goal model folders.
''' </summary>
Public Class NetStyle
    Private Sub NetStyle_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NetStyleTITLE.Font = FormMainMenu.ConthraxSemiBold

        ' Selecting the first entry gives both Apply handlers a selection to read; on an empty
        ' list this assignment throws.
        NetWeaveItems.SelectedIndex = 0
        NetPhysicsitems.SelectedIndex = 0


        NetWeaveItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular


        NetPhysicsitems.Font = FormMainMenu.PFBeauSansProRegular


        ApplyNetPhysics.Font = FormMainMenu.PFBeauSansProSemiBoldL


        ApplyNetWeave.Font = FormMainMenu.PFBeauSansProSemiBoldL


    End Sub

    Private Sub NetPhysicsitems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NetPhysicsitems.SelectedIndexChanged
        Dim gn = NetPhysicsitems.SelectedItem.ToString()

        ' The item text is used directly as a folder name, so an entry named X previews
        ' GoalNetPhysics\X\Preview.jpg.
        NetPhysicsPreview.ImageLocation = Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetPhysics\" + gn + "\Preview.jpg"
    End Sub
    Private Sub NetWeaveItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NetWeaveItems.SelectedIndexChanged
        Dim gn = NetWeaveItems.SelectedItem.ToString()
        NetWeavePreview.ImageLocation = Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetWeave\" + gn + "\Preview.jpg"

    End Sub

    Private Sub ApplyNetPhysics_Click(sender As Object, e As EventArgs) Handles ApplyNetPhysics.Click
        Dim Gn = NetPhysicsitems.SelectedItem.ToString()

        ' Overwrite is True, so existing left and right net files are replaced; if a source file
        ' is missing, CopyFile throws and the success message never shows.
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetPhysics\" + Gn + "\goalnet_L.xml", Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\goal\goalnet_L.xml", True)
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetPhysics\" + Gn + "\goalnet_R.xml", Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\goal\goalnet_R.xml", True)
        MessageBox.Show("Successfully Changed Net Physics", "LantaTo Patch Launcher", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ApplyNetWeave_Click(sender As Object, e As EventArgs) Handles ApplyNetWeave.Click

        Dim Gn = NetWeaveItems.SelectedItem.ToString()

        ' The three textures are copied in order, so a failure partway leaves earlier textures
        ' replaced and later ones unchanged.
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetWeave\" + Gn + "\x_net00.dds", Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\goal\texture\x_net00.dds", True)
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetWeave\" + Gn + "\x_net01.dds", Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\goal\texture\x_net01.dds", True)
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Patch Launcher\GFX\GoalNetWeave\" + Gn + "\x_net02.dds", Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\goal\texture\x_net02.dds", True)
        MessageBox.Show("Successfully Changed Net Weaves Style", "LantaTo Patch Launcher", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub
End Class
