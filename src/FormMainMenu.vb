''' <summary>
''' Main window that hosts one page form at a time inside PanelDesktop. Its five fonts are built
''' from embedded font bytes when the window is constructed. On load it sets the menu buttons' font
''' and opens the GFX page. Each menu button's click builds a fresh page and passes it to
''' OpenChildForm, which swaps it in for the page currentChildForm holds.
''' </summary>
Public Class FormMainMenu
    ' The pages read these fonts through the default instance, so they are made with the form.
    ' Under libgdiplus a Font made from a private FontFamily throws once a control reads its
    ' Height, so each is made by its family's name.
    Public ConthraxSemiBold As Font = LoadFont(My.Resources.ConthraxSemiBold, 14.0!, FontStyle.Bold)
    Public PFBeauSansProRegular As Font = LoadFont(My.Resources.PFBeauSansProRegular, 10.0!, FontStyle.Regular)
    Public PFBeauSansProSemiBold As Font = LoadFont(My.Resources.PFBeauSansProSemiBold, 10.0!, FontStyle.Bold)
    Public PFBeauSansProSemiBoldL As Font = LoadFont(My.Resources.PFBeauSansProSemiBold, 12.0!, FontStyle.Bold)
    Public PFBeauSansProSemiBoldS As Font = LoadFont(My.Resources.PFBeauSansProSemiBold, 8.0!, FontStyle.Bold)

    ''' <summary>
    ''' The page now shown, which the next OpenChildForm closes; it is Nothing until the first page
    ''' opens.
    ''' </summary>
    Private currentChildForm As Form

    Private Shared Function LoadFont(data As Byte(), size As Single, style As FontStyle) As Font
        Dim fonts As New System.Drawing.Text.PrivateFontCollection()
        ' AddMemoryFont reads from a pointer, so the resource bytes are copied to unmanaged memory
        ' first.
        Dim memory = System.Runtime.InteropServices.Marshal.AllocCoTaskMem(data.Length)
        System.Runtime.InteropServices.Marshal.Copy(data, 0, memory, data.Length)
        fonts.AddMemoryFont(memory, data.Length)
        ' Families(0) needs data to hold at least one font family. Only the family's name leaves
        ' this method.
        Return New Font(fonts.Families(0).Name, size, style)
    End Function

    Private Sub FormMainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only direct children of MenuPanel that are GunaAdvenceButton get the font; other
        ' controls keep theirs.
        For Each menuButton In MenuPanel.Controls.OfType(Of Guna.UI.WinForms.GunaAdvenceButton)()
            menuButton.Font = PFBeauSansProSemiBold
        Next
        OpenChildForm(New GFX)
    End Sub

    Private Sub OpenChildForm(childForm As Form)
        ' Closing the previous page first keeps only one open in the desktop panel.
        If currentChildForm IsNot Nothing Then currentChildForm.Close()
        currentChildForm = childForm
        ' A form must stop being top-level before another control's Controls will take it.
        childForm.TopLevel = False
        childForm.FormBorderStyle = FormBorderStyle.None
        childForm.Dock = DockStyle.Fill
        PanelDesktop.Controls.Add(childForm)
        PanelDesktop.Tag = childForm
        childForm.Show()
        childForm.BringToFront()
    End Sub

    Private Sub GFXButton_Click(sender As Object, e As EventArgs) Handles GFXButton.Click
        ' Every click builds a new instance, so a page's earlier state is not kept.
        OpenChildForm(New GFX)
    End Sub

    Private Sub FootballLifeButton_Click(sender As Object, e As EventArgs) Handles FootballLifeButton.Click
        OpenChildForm(New Football_Life)
    End Sub

    Private Sub BodyStyleButton_Click(sender As Object, e As EventArgs) Handles BodyStyleButton.Click
        OpenChildForm(New BodyStyleForm)
    End Sub

    Private Sub MenuStyleButton_Click(sender As Object, e As EventArgs) Handles MenuStyleButton.Click
        OpenChildForm(New MenuStyleForm)
    End Sub

    Private Sub GamePlayButton_Click(sender As Object, e As EventArgs) Handles GamePlayButton.Click
        OpenChildForm(New GamePlayForm)
    End Sub

    Private Sub OthersButton_Click(sender As Object, e As EventArgs) Handles OthersButton.Click
        OpenChildForm(New OthersForm)
    End Sub

    Private Sub CustomCupButton_Click(sender As Object, e As EventArgs) Handles CustomCupButton.Click
        OpenChildForm(New CustomCup)
    End Sub
End Class
