''' <summary>
''' Keeps one child form at a time inside GFX_PanelDesktop, showing PitchModule2 on load and
''' swapping in PitchModule2, ColorsGFX or NetStyle when a button is clicked.
''' </summary>
Public Class GFX

    Private Sub GFX_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        OpenChildForm(New PitchModule2)


        Pitch.Font = FormMainMenu.PFBeauSansProSemiBold
        Graphics.Font = FormMainMenu.PFBeauSansProSemiBold
        Net.Font = FormMainMenu.PFBeauSansProSemiBold

        GFX_Panel.BringToFront()

    End Sub

    ''' <summary>
    ''' Lets OpenChildForm close the previous child before showing a new one.
    ''' </summary>
    Private currentChildForm As Form

    Private Sub OpenChildForm(childForm As Form)
        ' On the first call this is Nothing, so nothing is closed.
        If currentChildForm IsNot Nothing Then currentChildForm.Close()

        currentChildForm = childForm

        '-- Points to the panel
        childForm.TopLevel = False
        childForm.FormBorderStyle = FormBorderStyle.None
        childForm.Dock = DockStyle.Fill

        GFX_PanelDesktop.Controls.Add(childForm)
        GFX_PanelDesktop.Tag = childForm
        childForm.Show()
        childForm.BringToFront()
    End Sub

    Private Sub Pitch_Click(sender As Object, e As EventArgs) Handles Pitch.Click

        ' Always builds a new instance, so clicking the current button again closes and replaces
        ' its form.
        OpenChildForm(New PitchModule2)

    End Sub

    Private Sub Graphics_Click(sender As Object, e As EventArgs) Handles Graphics.Click

        OpenChildForm(New ColorsGFX)

    End Sub

    Private Sub Net_Click(sender As Object, e As EventArgs) Handles Net.Click

        OpenChildForm(New NetStyle)

    End Sub
End Class
