''' <summary>
''' Hosts one child form at a time inside the desktop panel, switching between the coach and press
''' room views. Loading opens the coach view first and applies the main menu's shared font to both
''' buttons. Each switch goes through OpenChildForm, which replaces the form held in
''' currentChildForm.
''' </summary>
Public Class Football_Life
    Private currentChildForm As Form
    Private Sub Football_Life_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OpenChildForm(New MasterLeagueCoachForm)
        MasterLeague.Font = FormMainMenu.PFBeauSansProSemiBold
        Me.PressRoom.Font = FormMainMenu.PFBeauSansProSemiBold
        FL_Panel.BringToFront()
    End Sub
    Private Sub OpenChildForm(childForm As Form)
        ' Closing the previous child keeps only one form in the panel; on the first call there is
        ' none yet.
        If currentChildForm IsNot Nothing Then
            currentChildForm.Close()
        End If
        currentChildForm = childForm
        ' A form must stop being top level before the panel can hold it as a control.
        childForm.TopLevel = False
        childForm.FormBorderStyle = FormBorderStyle.None
        childForm.Dock = DockStyle.Fill
        Me.Football_Life_PanelDesktop.Controls.Add(childForm)
        Me.Football_Life_PanelDesktop.Tag = childForm
        childForm.Show()
        childForm.BringToFront()
    End Sub

    Private Sub MasterLeague_Click(sender As Object, e As EventArgs) Handles MasterLeague.Click
        OpenChildForm(New MasterLeagueCoachForm)
    End Sub

    Private Sub PressRoom_Click(sender As Object, e As EventArgs) Handles PressRoom.Click
        OpenChildForm(New PressRoom)
    End Sub
End Class
