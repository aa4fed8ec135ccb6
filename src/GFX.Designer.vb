<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GFX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GFX))
        Me.GFX_Panel = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.GFX_PanelDesktop = New Guna.UI2.WinForms.Guna2Panel()
        Me.Net = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.Graphics = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.Pitch = New Guna.UI.WinForms.GunaAdvenceButton()
        Me.GFX_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GFX_Panel
        '
        Me.GFX_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GFX_Panel.Controls.Add(Me.Net)
        Me.GFX_Panel.Controls.Add(Me.Graphics)
        Me.GFX_Panel.Controls.Add(Me.Pitch)
        Me.GFX_Panel.Dock = System.Windows.Forms.DockStyle.Left
        Me.GFX_Panel.FillColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GFX_Panel.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GFX_Panel.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GFX_Panel.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GFX_Panel.Location = New System.Drawing.Point(0, 0)
        Me.GFX_Panel.Name = "GFX_Panel"
        Me.GFX_Panel.ShadowDecoration.Parent = Me.GFX_Panel
        Me.GFX_Panel.Size = New System.Drawing.Size(200, 443)
        Me.GFX_Panel.TabIndex = 1
        '
        'GFX_PanelDesktop
        '
        Me.GFX_PanelDesktop.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.GFX_PanelDesktop.Dock = System.Windows.Forms.DockStyle.Right
        Me.GFX_PanelDesktop.Location = New System.Drawing.Point(198, 0)
        Me.GFX_PanelDesktop.Name = "GFX_PanelDesktop"
        Me.GFX_PanelDesktop.ShadowDecoration.Parent = Me.GFX_PanelDesktop
        Me.GFX_PanelDesktop.Size = New System.Drawing.Size(798, 443)
        Me.GFX_PanelDesktop.TabIndex = 11
        '
        'Net
        '
        Me.Net.Animated = True
        Me.Net.AnimationHoverSpeed = 0.02!
        Me.Net.AnimationSpeed = 0.01!
        Me.Net.BackColor = System.Drawing.Color.Transparent
        Me.Net.BaseColor = System.Drawing.Color.Transparent
        Me.Net.BorderColor = System.Drawing.Color.Black
        Me.Net.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.Net.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Net.CheckedBorderColor = System.Drawing.Color.Black
        Me.Net.CheckedForeColor = System.Drawing.Color.White
        Me.Net.CheckedImage = Nothing
        Me.Net.CheckedLineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Net.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Net.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Net.FocusedColor = System.Drawing.Color.Empty
        Me.Net.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Net.ForeColor = System.Drawing.Color.White
        Me.Net.Image = CType(resources.GetObject("Net.Image"), System.Drawing.Image)
        Me.Net.ImageSize = New System.Drawing.Size(35, 35)
        Me.Net.LineColor = System.Drawing.Color.Transparent
        Me.Net.LineLeft = 5
        Me.Net.Location = New System.Drawing.Point(0, 95)
        Me.Net.Margin = New System.Windows.Forms.Padding(4)
        Me.Net.Name = "Net"
        Me.Net.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Net.OnHoverBorderColor = System.Drawing.Color.Black
        Me.Net.OnHoverForeColor = System.Drawing.Color.White
        Me.Net.OnHoverImage = Nothing
        Me.Net.OnHoverLineColor = System.Drawing.Color.Transparent
        Me.Net.OnPressedColor = System.Drawing.Color.Black
        Me.Net.OnPressedDepth = 0
        Me.Net.Size = New System.Drawing.Size(200, 45)
        Me.Net.TabIndex = 6
        Me.Net.Text = "Net Style"
        Me.Net.TextOffsetX = 8
        '
        'Graphics
        '
        Me.Graphics.Animated = True
        Me.Graphics.AnimationHoverSpeed = 0.02!
        Me.Graphics.AnimationSpeed = 0.01!
        Me.Graphics.BackColor = System.Drawing.Color.Transparent
        Me.Graphics.BaseColor = System.Drawing.Color.Transparent
        Me.Graphics.BorderColor = System.Drawing.Color.Black
        Me.Graphics.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.Graphics.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Graphics.CheckedBorderColor = System.Drawing.Color.Black
        Me.Graphics.CheckedForeColor = System.Drawing.Color.White
        Me.Graphics.CheckedImage = Nothing
        Me.Graphics.CheckedLineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Graphics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Graphics.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Graphics.FocusedColor = System.Drawing.Color.Empty
        Me.Graphics.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Graphics.ForeColor = System.Drawing.Color.White
        Me.Graphics.Image = CType(resources.GetObject("Graphics.Image"), System.Drawing.Image)
        Me.Graphics.ImageSize = New System.Drawing.Size(35, 35)
        Me.Graphics.LineColor = System.Drawing.Color.Transparent
        Me.Graphics.LineLeft = 5
        Me.Graphics.Location = New System.Drawing.Point(0, 46)
        Me.Graphics.Margin = New System.Windows.Forms.Padding(4)
        Me.Graphics.Name = "Graphics"
        Me.Graphics.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Graphics.OnHoverBorderColor = System.Drawing.Color.Black
        Me.Graphics.OnHoverForeColor = System.Drawing.Color.White
        Me.Graphics.OnHoverImage = Nothing
        Me.Graphics.OnHoverLineColor = System.Drawing.Color.Transparent
        Me.Graphics.OnPressedColor = System.Drawing.Color.Black
        Me.Graphics.OnPressedDepth = 0
        Me.Graphics.Size = New System.Drawing.Size(200, 45)
        Me.Graphics.TabIndex = 5
        Me.Graphics.Text = "Graphics and Colors"
        Me.Graphics.TextOffsetX = 8
        '
        'Pitch
        '
        Me.Pitch.Animated = True
        Me.Pitch.AnimationHoverSpeed = 0.02!
        Me.Pitch.AnimationSpeed = 0.01!
        Me.Pitch.BackColor = System.Drawing.Color.Transparent
        Me.Pitch.BaseColor = System.Drawing.Color.Transparent
        Me.Pitch.BorderColor = System.Drawing.Color.Black
        Me.Pitch.ButtonType = Guna.UI.WinForms.AdvenceButtonType.RadioButton
        Me.Pitch.Checked = True
        Me.Pitch.CheckedBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Pitch.CheckedBorderColor = System.Drawing.Color.Black
        Me.Pitch.CheckedForeColor = System.Drawing.Color.White
        Me.Pitch.CheckedImage = Nothing
        Me.Pitch.CheckedLineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Pitch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pitch.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Pitch.FocusedColor = System.Drawing.Color.Empty
        Me.Pitch.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Pitch.ForeColor = System.Drawing.Color.White
        Me.Pitch.Image = My.Resources.Resources.Pitch
        Me.Pitch.ImageSize = New System.Drawing.Size(35, 35)
        Me.Pitch.LineColor = System.Drawing.Color.Transparent
        Me.Pitch.LineLeft = 5
        Me.Pitch.Location = New System.Drawing.Point(0, 0)
        Me.Pitch.Margin = New System.Windows.Forms.Padding(0)
        Me.Pitch.Name = "Pitch"
        Me.Pitch.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Pitch.OnHoverBorderColor = System.Drawing.Color.Black
        Me.Pitch.OnHoverForeColor = System.Drawing.Color.White
        Me.Pitch.OnHoverImage = Nothing
        Me.Pitch.OnHoverLineColor = System.Drawing.Color.Transparent
        Me.Pitch.OnPressedColor = System.Drawing.Color.Black
        Me.Pitch.OnPressedDepth = 0
        Me.Pitch.Size = New System.Drawing.Size(200, 45)
        Me.Pitch.TabIndex = 4
        Me.Pitch.Text = "Pitch"
        Me.Pitch.TextOffsetX = 8
        '
        'GFX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.GFX_PanelDesktop)
        Me.Controls.Add(Me.GFX_Panel)
        Me.DoubleBuffered = True
        Me.Name = "GFX"
        Me.Text = "GFX"
        Me.GFX_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GFX_Panel As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Graphics As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents Pitch As Guna.UI.WinForms.GunaAdvenceButton
    Friend WithEvents GFX_PanelDesktop As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Net As Guna.UI.WinForms.GunaAdvenceButton
End Class
