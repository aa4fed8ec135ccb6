Public Class PressRoom
    Private Sub PressRoom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PressRoomTitle.Font = FormMainMenu.ConthraxSemiBold

        ' Items come from InitializeComponent; index 0 throws if that list is ever left empty.
        Me.PressRoomItems.SelectedIndex = 0

        Me.PressRoomItems.ItemsAppearance.Font = FormMainMenu.PFBeauSansProRegular

        Me.PressRoomItems.Font = FormMainMenu.PFBeauSansProRegular

        Me.ApplyPressRoom.Font = FormMainMenu.PFBeauSansProSemiBoldL
    End Sub
End Class
