''' <summary>
''' Shows a list of body style folders, displays the selected folder's Preview.png, and on Apply
''' copies that folder's 09LantaTo_BodyStyle.cpk into the download folder under the startup path.
''' </summary>
Public Class BodyStyleForm

    Private Sub BodyStyleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BodyStyleTITLE.Font = FormMainMenu.ConthraxSemiBold
        ' Index 0 needs at least one item in the list; when this changes the selection it raises
        ' SelectedIndexChanged, which fills the preview.
        BodyStyleItems.SelectedIndex = 0 'Always Set to First
        BodyStyleItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular
        BodyStyleItems.Font = FormMainMenu.PFBeauSansProRegular
        ApplyBodyStyle.Font = FormMainMenu.PFBeauSansProRegular
    End Sub

    Private Sub BodyStyleItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BodyStyleItems.SelectedIndexChanged
        ' The item text is used directly as the folder name under Body Style Mod.
        Dim selectedBodyStyle As String = BodyStyleItems.SelectedItem.ToString()
        BodyStylePreview.ImageLocation = Application.StartupPath & "\CALROLIA Professionals Patch Selector\Body Style Mod\" & selectedBodyStyle & "\Preview.png"
    End Sub

    Private Sub ApplyBodyStyle_Click(sender As Object, e As EventArgs) Handles ApplyBodyStyle.Click
        Dim selectedBodyStyle As String = BodyStyleItems.SelectedItem.ToString()

        ' True overwrites any existing file; if the copy throws, the message below is never shown.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\CALROLIA Professionals Patch Selector\Body Style Mod\" & selectedBodyStyle & "\09LantaTo_BodyStyle.cpk", Application.StartupPath & "\download\09LantaTo_BodyStyle.cpk", True)

        MessageBox.Show("Successfully Changed Body Style MOD", "CALROLIA Professionals Patch Selector", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
