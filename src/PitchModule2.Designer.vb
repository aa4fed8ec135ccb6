<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PitchModule2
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
        Me.PitchPreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ApplyPitch = New Guna.UI2.WinForms.Guna2Button()
        Me.PitchItems = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.PitchTITLE = New Guna.UI2.WinForms.Guna2HtmlLabel()
        CType(Me.PitchPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PitchPreview
        '
        Me.PitchPreview.BackColor = System.Drawing.Color.Transparent
        Me.PitchPreview.FillColor = System.Drawing.Color.Transparent
        Me.PitchPreview.Location = New System.Drawing.Point(308, 60)
        Me.PitchPreview.Name = "PitchPreview"
        Me.PitchPreview.ShadowDecoration.Enabled = True
        Me.PitchPreview.ShadowDecoration.Parent = Me.PitchPreview
        Me.PitchPreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.PitchPreview.Size = New System.Drawing.Size(472, 266)
        Me.PitchPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PitchPreview.TabIndex = 14
        Me.PitchPreview.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ApplyPitch)
        Me.GroupBox4.Controls.Add(Me.PitchItems)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(21, 55)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 370)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Your Favourite Pitch"
        '
        'ApplyPitch
        '
        Me.ApplyPitch.CheckedState.Parent = Me.ApplyPitch
        Me.ApplyPitch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyPitch.CustomImages.Parent = Me.ApplyPitch
        Me.ApplyPitch.FillColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ApplyPitch.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyPitch.ForeColor = System.Drawing.Color.White
        Me.ApplyPitch.HoverState.Parent = Me.ApplyPitch
        Me.ApplyPitch.Location = New System.Drawing.Point(37, 314)
        Me.ApplyPitch.Name = "ApplyPitch"
        Me.ApplyPitch.ShadowDecoration.Parent = Me.ApplyPitch
        Me.ApplyPitch.Size = New System.Drawing.Size(180, 45)
        Me.ApplyPitch.TabIndex = 12
        Me.ApplyPitch.Text = "Apply"
        '
        'PitchItems
        '
        Me.PitchItems.Animated = True
        Me.PitchItems.BackColor = System.Drawing.Color.Transparent
        Me.PitchItems.BorderRadius = 10
        Me.PitchItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PitchItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PitchItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PitchItems.FocusedColor = System.Drawing.Color.Empty
        Me.PitchItems.FocusedState.Parent = Me.PitchItems
        Me.PitchItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.PitchItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.PitchItems.FormattingEnabled = True
        Me.PitchItems.HoverState.Parent = Me.PitchItems
        Me.PitchItems.IntegralHeight = False
        Me.PitchItems.ItemHeight = 30
        Me.PitchItems.Items.AddRange(New Object() {"eFootball", "Famous Dogg bright", "Famous Dogg default", "Famous Dogg muddy", "Famous Dogg next gen", "FC 24", "YRF Mods"})
        Me.PitchItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PitchItems.ItemsAppearance.Parent = Me.PitchItems
        Me.PitchItems.Location = New System.Drawing.Point(6, 19)
        Me.PitchItems.Name = "PitchItems"
        Me.PitchItems.ShadowDecoration.Parent = Me.PitchItems
        Me.PitchItems.Size = New System.Drawing.Size(257, 36)
        Me.PitchItems.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Guna
        Me.PitchItems.TabIndex = 11
        '
        'PitchTITLE
        '
        Me.PitchTITLE.BackColor = System.Drawing.Color.Transparent
        Me.PitchTITLE.ForeColor = System.Drawing.Color.White
        Me.PitchTITLE.IsSelectionEnabled = False
        Me.PitchTITLE.Location = New System.Drawing.Point(183, 8)
        Me.PitchTITLE.Name = "PitchTITLE"
        Me.PitchTITLE.Size = New System.Drawing.Size(71, 15)
        Me.PitchTITLE.TabIndex = 15
        Me.PitchTITLE.Text = "Pitch Switcher"
        '
        'PitchModule2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.BG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(793, 439)
        Me.Controls.Add(Me.PitchTITLE)
        Me.Controls.Add(Me.PitchPreview)
        Me.Controls.Add(Me.GroupBox4)
        Me.DoubleBuffered = True
        Me.Name = "PitchModule2"
        Me.Text = "PitchModule2"
        CType(Me.PitchPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PitchPreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ApplyPitch As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents PitchItems As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents PitchTITLE As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
