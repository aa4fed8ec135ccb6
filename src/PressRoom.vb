''' <summary>
''' Shows a list of press-room variants, previews the selected one's image, and on Apply copies that
''' variant's folder over the application's startup folder, with each list entry naming a subfolder
''' under Press Room.
''' </summary>
Public Class PressRoom
    Private Sub PressRoom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PressRoomTitle.Font = FormMainMenu.ConthraxSemiBold

        ' Picks the first entry so the selection handler loads a preview at once and Apply always
        ' has a selection; this assumes the list is never empty.
        Me.PressRoomItems.SelectedIndex = 0

        Me.PressRoomItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular

        Me.PressRoomItems.Font = FormMainMenu.PFBeauSansProRegular

        Me.ApplyPressRoom.Font = FormMainMenu.PFBeauSansProSemiBoldL
    End Sub

    Private Sub PressRoomItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PressRoomItems.SelectedIndexChanged
        Dim selectedManager As String = PressRoomItems.SelectedItem.ToString()
        ' Item text doubles as the manager's folder name.
        PressRoomPreview.ImageLocation = Application.StartupPath & "\CALROLIA Professionals Patch Selector\Press Room\" & selectedManager & "\Preview.jpg"
    End Sub

    Private Sub ApplyPressRoom_Click(sender As Object, e As EventArgs) Handles ApplyPressRoom.Click
        Dim selectedManager As String = PressRoomItems.SelectedItem.ToString()
        ' Overwrites game files in the startup folder; files absent from the chosen manager stay.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\CALROLIA Professionals Patch Selector\Press Room\" & selectedManager, Application.StartupPath, True)
        ' Reached only after CopyDirectory returns, so a failed copy throws before this message
        ' appears.
        MessageBox.Show("Successfully Changed Press Room", "CALROLIA Professionals Patch Selector", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
