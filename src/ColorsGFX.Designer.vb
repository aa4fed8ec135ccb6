<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorsGFX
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
        Me.ColorsTITLE = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.GFXPreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ApplyGFX = New Guna.UI2.WinForms.Guna2Button()
        Me.GFXItems = New Guna.UI2.WinForms.Guna2ComboBox()
        CType(Me.GFXPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorsTITLE
        '
        Me.ColorsTITLE.BackColor = System.Drawing.Color.Transparent
        Me.ColorsTITLE.ForeColor = System.Drawing.Color.White
        Me.ColorsTITLE.IsSelectionEnabled = False
        Me.ColorsTITLE.Location = New System.Drawing.Point(183, 8)
        Me.ColorsTITLE.Name = "ColorsTITLE"
        Me.ColorsTITLE.Size = New System.Drawing.Size(130, 15)
        Me.ColorsTITLE.TabIndex = 18
        Me.ColorsTITLE.Text = "Colors & Graphics Switcher"
        '
        'GFXPreview
        '
        Me.GFXPreview.BackColor = System.Drawing.Color.Transparent
        Me.GFXPreview.FillColor = System.Drawing.Color.Transparent
        Me.GFXPreview.Location = New System.Drawing.Point(308, 60)
        Me.GFXPreview.Name = "GFXPreview"
        Me.GFXPreview.ShadowDecoration.Enabled = True
        Me.GFXPreview.ShadowDecoration.Parent = Me.GFXPreview
        Me.GFXPreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.GFXPreview.Size = New System.Drawing.Size(472, 266)
        Me.GFXPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GFXPreview.TabIndex = 17
        Me.GFXPreview.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ApplyGFX)
        Me.GroupBox4.Controls.Add(Me.GFXItems)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(21, 55)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 370)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Your Favourite Colors Type"
        '
        'ApplyGFX
        '
        Me.ApplyGFX.CheckedState.Parent = Me.ApplyGFX
        Me.ApplyGFX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyGFX.CustomImages.Parent = Me.ApplyGFX
        Me.ApplyGFX.FillColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ApplyGFX.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyGFX.ForeColor = System.Drawing.Color.White
        Me.ApplyGFX.HoverState.Parent = Me.ApplyGFX
        Me.ApplyGFX.Location = New System.Drawing.Point(37, 314)
        Me.ApplyGFX.Name = "ApplyGFX"
        Me.ApplyGFX.ShadowDecoration.Parent = Me.ApplyGFX
        Me.ApplyGFX.Size = New System.Drawing.Size(180, 45)
        Me.ApplyGFX.TabIndex = 12
        Me.ApplyGFX.Text = "Apply"
        '
        'GFXItems
        '
        Me.GFXItems.Animated = True
        Me.GFXItems.BackColor = System.Drawing.Color.Transparent
        Me.GFXItems.BorderRadius = 10
        Me.GFXItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GFXItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GFXItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GFXItems.FocusedColor = System.Drawing.Color.Empty
        Me.GFXItems.FocusedState.Parent = Me.GFXItems
        Me.GFXItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.GFXItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.GFXItems.FormattingEnabled = True
        Me.GFXItems.HoverState.Parent = Me.GFXItems
        Me.GFXItems.IntegralHeight = False
        Me.GFXItems.ItemHeight = 30
        Me.GFXItems.Items.AddRange(New Object() {"Deep Colours", "FIFA Colors", "Natural Colors", "Deep Colours With Fog", "FIFA Colors With Fog", "Natural Colors With Fog"})
        Me.GFXItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GFXItems.ItemsAppearance.Parent = Me.GFXItems
        Me.GFXItems.Location = New System.Drawing.Point(6, 19)
        Me.GFXItems.Name = "GFXItems"
        Me.GFXItems.ShadowDecoration.Parent = Me.GFXItems
        Me.GFXItems.Size = New System.Drawing.Size(257, 36)
        Me.GFXItems.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.GFXItems.TabIndex = 11
        '
        'ColorsGFX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.CYMELIX.My.Resources.Resources.BG
        Me.ClientSize = New System.Drawing.Size(793, 439)
        Me.Controls.Add(Me.ColorsTITLE)
        Me.Controls.Add(Me.GFXPreview)
        Me.Controls.Add(Me.GroupBox4)
        Me.DoubleBuffered = True
        Me.Name = "ColorsGFX"
        Me.Text = "ColorsGFX"
        CType(Me.GFXPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ColorsTITLE As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GFXPreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyGFX As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GFXItems As Guna.UI2.WinForms.Guna2ComboBox
End Class
