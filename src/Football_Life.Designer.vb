<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Football_Life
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
        Me.FL_Panel = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Football_Life_PanelDesktop = New Guna.UI2.WinForms.Guna2Panel()
        Me.PressRoom = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.MasterLeague = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.FL_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'FL_Panel
        '
        Me.FL_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.FL_Panel.Controls.Add(Me.PressRoom)
        Me.FL_Panel.Controls.Add(Me.MasterLeague)
        Me.FL_Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.FL_Panel.FillColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.FL_Panel.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.FL_Panel.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.FL_Panel.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.FL_Panel.Location = New System.Drawing.Point(0, 0)
        Me.FL_Panel.Name = "FL_Panel"
        Me.FL_Panel.ShadowDecoration.Parent = Me.FL_Panel
        Me.FL_Panel.Size = New System.Drawing.Size(200, 443)
        Me.FL_Panel.TabIndex = 0
        '
        'Football_Life_PanelDesktop
        '
        Me.Football_Life_PanelDesktop.BackColor = System.Drawing.Color.Transparent
        Me.Football_Life_PanelDesktop.Dock = System.Windows.Forms.DockStyle.Right
        Me.Football_Life_PanelDesktop.Location = New System.Drawing.Point(198, 0)
        Me.Football_Life_PanelDesktop.Name = "Football_Life_PanelDesktop"
        Me.Football_Life_PanelDesktop.ShadowDecoration.Parent = Me.Football_Life_PanelDesktop
        Me.Football_Life_PanelDesktop.Size = New System.Drawing.Size(798, 443)
        Me.Football_Life_PanelDesktop.TabIndex = 10
        '
        'PressRoom
        '
        Me.PressRoom.Animated = True
        Me.PressRoom.AnimationHoverSpeed = 0.02!
        Me.PressRoom.AnimationSpeed = 0.01!
        Me.PressRoom.BackColor = System.Drawing.Color.Transparent
        Me.PressRoom.BaseColor = System.Drawing.Color.Transparent
        Me.PressRoom.BorderColor = System.Drawing.Color.Black
        Me.PressRoom.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.PressRoom.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.PressRoom.CheckedBorderColor = System.Drawing.Color.Black
        Me.PressRoom.CheckedForeColor = System.Drawing.Color.White
        Me.PressRoom.CheckedImage = Nothing
        Me.PressRoom.CheckedLineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PressRoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PressRoom.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PressRoom.FocusedColor = System.Drawing.Color.Empty
        Me.PressRoom.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PressRoom.ForeColor = System.Drawing.Color.White
        Me.PressRoom.Image = Global.CYMELIX.My.Resources.Resources.PressRoom
        Me.PressRoom.ImageSize = New System.Drawing.Size(35, 35)
        Me.PressRoom.LineColor = System.Drawing.Color.Transparent
        Me.PressRoom.LineLeft = 5
        Me.PressRoom.Location = New System.Drawing.Point(0, 46)
        Me.PressRoom.Margin = New System.Windows.Forms.Padding(4)
        Me.PressRoom.Name = "PressRoom"
        Me.PressRoom.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.PressRoom.OnHoverBorderColor = System.Drawing.Color.Black
        Me.PressRoom.OnHoverForeColor = System.Drawing.Color.White
        Me.PressRoom.OnHoverImage = Nothing
        Me.PressRoom.OnHoverLineColor = System.Drawing.Color.Transparent
        Me.PressRoom.OnPressedColor = System.Drawing.Color.Black
        Me.PressRoom.OnPressedDepth = 0
        Me.PressRoom.Size = New System.Drawing.Size(200, 45)
        Me.PressRoom.TabIndex = 5
        Me.PressRoom.Text = "Press Room"
        Me.PressRoom.TextOffsetX = 8
        '
        'MasterLeague
        '
        Me.MasterLeague.Animated = True
        Me.MasterLeague.AnimationHoverSpeed = 0.02!
        Me.MasterLeague.AnimationSpeed = 0.01!
        Me.MasterLeague.BackColor = System.Drawing.Color.Transparent
        Me.MasterLeague.BaseColor = System.Drawing.Color.Transparent
        Me.MasterLeague.BorderColor = System.Drawing.Color.Black
        Me.MasterLeague.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.MasterLeague.Checked = True
        Me.MasterLeague.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MasterLeague.CheckedBorderColor = System.Drawing.Color.Black
        Me.MasterLeague.CheckedForeColor = System.Drawing.Color.White
        Me.MasterLeague.CheckedImage = Nothing
        Me.MasterLeague.CheckedLineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MasterLeague.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MasterLeague.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.MasterLeague.FocusedColor = System.Drawing.Color.Empty
        Me.MasterLeague.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MasterLeague.ForeColor = System.Drawing.Color.White
        Me.MasterLeague.Image = Global.CYMELIX.My.Resources.Resources.Coach
        Me.MasterLeague.ImageSize = New System.Drawing.Size(35, 35)
        Me.MasterLeague.LineColor = System.Drawing.Color.Transparent
        Me.MasterLeague.LineLeft = 5
        Me.MasterLeague.Location = New System.Drawing.Point(0, 0)
        Me.MasterLeague.Margin = New System.Windows.Forms.Padding(0)
        Me.MasterLeague.Name = "MasterLeague"
        Me.MasterLeague.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MasterLeague.OnHoverBorderColor = System.Drawing.Color.Black
        Me.MasterLeague.OnHoverForeColor = System.Drawing.Color.White
        Me.MasterLeague.OnHoverImage = Nothing
        Me.MasterLeague.OnHoverLineColor = System.Drawing.Color.Transparent
        Me.MasterLeague.OnPressedColor = System.Drawing.Color.Black
        Me.MasterLeague.OnPressedDepth = 0
        Me.MasterLeague.Size = New System.Drawing.Size(200, 45)
        Me.MasterLeague.TabIndex = 4
        Me.MasterLeague.Text = "MasterLeague Coach"
        Me.MasterLeague.TextOffsetX = 8
        '
        'Football_Life
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.Football_Life_PanelDesktop)
        Me.Controls.Add(Me.FL_Panel)
        Me.Name = "Football_Life"
        Me.Text = "Football_Life"
        Me.FL_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FL_Panel As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents MasterLeague As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents PressRoom As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents Football_Life_PanelDesktop As Guna.UI2.WinForms.Guna2Panel
End Class
