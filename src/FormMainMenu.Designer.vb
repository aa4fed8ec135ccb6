<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuPanel = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.PanelDesktop = New Guna.UI2.WinForms.Guna2Panel()
        Me.GFXButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.FootballLifeButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.BodyStyleButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.MenuStyleButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.GamePlayButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.OthersButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.CustomCupButton = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.MenuPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuPanel
        '
        Me.MenuPanel.Controls.Add(Me.GFXButton)
        Me.MenuPanel.Controls.Add(Me.FootballLifeButton)
        Me.MenuPanel.Controls.Add(Me.BodyStyleButton)
        Me.MenuPanel.Controls.Add(Me.MenuStyleButton)
        Me.MenuPanel.Controls.Add(Me.GamePlayButton)
        Me.MenuPanel.Controls.Add(Me.OthersButton)
        Me.MenuPanel.Controls.Add(Me.CustomCupButton)
        Me.MenuPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuPanel.FillColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.MenuPanel.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.MenuPanel.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.MenuPanel.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.MenuPanel.Location = New System.Drawing.Point(0, 0)
        Me.MenuPanel.Name = "MenuPanel"
        Me.MenuPanel.ShadowDecoration.Parent = Me.MenuPanel
        Me.MenuPanel.Size = New System.Drawing.Size(996, 50)
        Me.MenuPanel.TabIndex = 0
        '
        'PanelDesktop
        '
        Me.PanelDesktop.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.PanelDesktop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDesktop.Location = New System.Drawing.Point(0, 50)
        Me.PanelDesktop.Name = "PanelDesktop"
        Me.PanelDesktop.ShadowDecoration.Parent = Me.PanelDesktop
        Me.PanelDesktop.Size = New System.Drawing.Size(996, 443)
        Me.PanelDesktop.TabIndex = 1
        '
        'GFXButton
        '
        Me.GFXButton.BaseColor = System.Drawing.Color.Transparent
        Me.GFXButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.GFXButton.Checked = True
        Me.GFXButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GFXButton.CheckedForeColor = System.Drawing.Color.White
        Me.GFXButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GFXButton.ForeColor = System.Drawing.Color.White
        Me.GFXButton.Image = Global.CYMELIX.My.Resources.Resources.PITCH1
        Me.GFXButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.GFXButton.Location = New System.Drawing.Point(0, 0)
        Me.GFXButton.Name = "GFXButton"
        Me.GFXButton.Size = New System.Drawing.Size(142, 50)
        Me.GFXButton.TabIndex = 0
        Me.GFXButton.Text = "GFX"
        '
        'FootballLifeButton
        '
        Me.FootballLifeButton.BaseColor = System.Drawing.Color.Transparent
        Me.FootballLifeButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.FootballLifeButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.FootballLifeButton.CheckedForeColor = System.Drawing.Color.White
        Me.FootballLifeButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FootballLifeButton.ForeColor = System.Drawing.Color.White
        Me.FootballLifeButton.Image = Global.CYMELIX.My.Resources.Resources.MasterLeagueMoney
        Me.FootballLifeButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.FootballLifeButton.Location = New System.Drawing.Point(142, 0)
        Me.FootballLifeButton.Name = "FootballLifeButton"
        Me.FootballLifeButton.Size = New System.Drawing.Size(142, 50)
        Me.FootballLifeButton.TabIndex = 1
        Me.FootballLifeButton.Text = "Football Life"
        '
        'BodyStyleButton
        '
        Me.BodyStyleButton.BaseColor = System.Drawing.Color.Transparent
        Me.BodyStyleButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.BodyStyleButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BodyStyleButton.CheckedForeColor = System.Drawing.Color.White
        Me.BodyStyleButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BodyStyleButton.ForeColor = System.Drawing.Color.White
        Me.BodyStyleButton.Image = Global.CYMELIX.My.Resources.Resources.bodystyle
        Me.BodyStyleButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.BodyStyleButton.Location = New System.Drawing.Point(284, 0)
        Me.BodyStyleButton.Name = "BodyStyleButton"
        Me.BodyStyleButton.Size = New System.Drawing.Size(142, 50)
        Me.BodyStyleButton.TabIndex = 2
        Me.BodyStyleButton.Text = "Body Style"
        '
        'MenuStyleButton
        '
        Me.MenuStyleButton.BaseColor = System.Drawing.Color.Transparent
        Me.MenuStyleButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.MenuStyleButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MenuStyleButton.CheckedForeColor = System.Drawing.Color.White
        Me.MenuStyleButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuStyleButton.ForeColor = System.Drawing.Color.White
        Me.MenuStyleButton.Image = Global.CYMELIX.My.Resources.Resources.MenuStyle
        Me.MenuStyleButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.MenuStyleButton.Location = New System.Drawing.Point(426, 0)
        Me.MenuStyleButton.Name = "MenuStyleButton"
        Me.MenuStyleButton.Size = New System.Drawing.Size(142, 50)
        Me.MenuStyleButton.TabIndex = 3
        Me.MenuStyleButton.Text = "Menu Style"
        '
        'GamePlayButton
        '
        Me.GamePlayButton.BaseColor = System.Drawing.Color.Transparent
        Me.GamePlayButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.GamePlayButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GamePlayButton.CheckedForeColor = System.Drawing.Color.White
        Me.GamePlayButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePlayButton.ForeColor = System.Drawing.Color.White
        Me.GamePlayButton.Image = Global.CYMELIX.My.Resources.Resources.GameSettings
        Me.GamePlayButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.GamePlayButton.Location = New System.Drawing.Point(568, 0)
        Me.GamePlayButton.Name = "GamePlayButton"
        Me.GamePlayButton.Size = New System.Drawing.Size(142, 50)
        Me.GamePlayButton.TabIndex = 4
        Me.GamePlayButton.Text = "Gameplay"
        '
        'OthersButton
        '
        Me.OthersButton.BaseColor = System.Drawing.Color.Transparent
        Me.OthersButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.OthersButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OthersButton.CheckedForeColor = System.Drawing.Color.White
        Me.OthersButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OthersButton.ForeColor = System.Drawing.Color.White
        Me.OthersButton.Image = Global.CYMELIX.My.Resources.Resources.Others
        Me.OthersButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.OthersButton.Location = New System.Drawing.Point(710, 0)
        Me.OthersButton.Name = "OthersButton"
        Me.OthersButton.Size = New System.Drawing.Size(142, 50)
        Me.OthersButton.TabIndex = 5
        Me.OthersButton.Text = "Others"
        '
        'CustomCupButton
        '
        Me.CustomCupButton.BaseColor = System.Drawing.Color.Transparent
        Me.CustomCupButton.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.CustomCupButton.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CustomCupButton.CheckedForeColor = System.Drawing.Color.White
        Me.CustomCupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomCupButton.ForeColor = System.Drawing.Color.White
        Me.CustomCupButton.Image = Global.CYMELIX.My.Resources.Resources.cup
        Me.CustomCupButton.ImageSize = New System.Drawing.Size(30, 30)
        Me.CustomCupButton.Location = New System.Drawing.Point(852, 0)
        Me.CustomCupButton.Name = "CustomCupButton"
        Me.CustomCupButton.Size = New System.Drawing.Size(142, 50)
        Me.CustomCupButton.TabIndex = 6
        Me.CustomCupButton.Text = "Custom Cup"
        '
        'FormMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(996, 493)
        Me.Controls.Add(Me.PanelDesktop)
        Me.Controls.Add(Me.MenuPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormMainMenu"
        Me.MenuPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MenuPanel As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents PanelDesktop As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents GFXButton As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents FootballLifeButton As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents BodyStyleButton As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents MenuStyleButton As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents GamePlayButton As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents OthersButton As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents CustomCupButton As Guna.UI.WinForms.GunaAdvenceButton
End Class
