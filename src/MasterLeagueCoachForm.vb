''' <summary>
''' On load, sets this page's title to the main menu's shared ConthraxSemiBold font.
''' </summary>
Public Class MasterLeagueCoachForm
    Private Sub MasterLeagueCoachForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MasterLeagueCoachTitle.Font = FormMainMenu.ConthraxSemiBold
    End Sub
End Class
