<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetStyle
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
        Me.NetStyleTITLE = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.NetPhysicsPreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ApplyNetPhysics = New Guna.UI2.WinForms.Guna2Button()
        Me.NetPhysicsitems = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.NetWeavePreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ApplyNetWeave = New Guna.UI2.WinForms.Guna2Button()
        Me.NetWeaveItems = New Guna.UI2.WinForms.Guna2ComboBox()
        CType(Me.NetPhysicsPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NetWeavePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NetStyleTITLE
        '
        Me.NetStyleTITLE.BackColor = System.Drawing.Color.Transparent
        Me.NetStyleTITLE.ForeColor = System.Drawing.Color.White
        Me.NetStyleTITLE.IsSelectionEnabled = False
        Me.NetStyleTITLE.Location = New System.Drawing.Point(167, -1)
        Me.NetStyleTITLE.Name = "NetStyleTITLE"
        Me.NetStyleTITLE.Size = New System.Drawing.Size(115, 15)
        Me.NetStyleTITLE.TabIndex = 21
        Me.NetStyleTITLE.Text = "Goal Net Style Switcher"
        '
        'NetPhysicsPreview
        '
        Me.NetPhysicsPreview.BackColor = System.Drawing.Color.Transparent
        Me.NetPhysicsPreview.FillColor = System.Drawing.Color.Transparent
        Me.NetPhysicsPreview.Location = New System.Drawing.Point(92, 41)
        Me.NetPhysicsPreview.Name = "NetPhysicsPreview"
        Me.NetPhysicsPreview.ShadowDecoration.Enabled = True
        Me.NetPhysicsPreview.ShadowDecoration.Parent = Me.NetPhysicsPreview
        Me.NetPhysicsPreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.NetPhysicsPreview.Size = New System.Drawing.Size(269, 234)
        Me.NetPhysicsPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NetPhysicsPreview.TabIndex = 20
        Me.NetPhysicsPreview.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ApplyNetPhysics)
        Me.GroupBox4.Controls.Add(Me.NetPhysicsitems)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(92, 288)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 141)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Your Favourite Goal Net Physics"
        '
        'ApplyNetPhysics
        '
        Me.ApplyNetPhysics.CheckedState.Parent = Me.ApplyNetPhysics
        Me.ApplyNetPhysics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyNetPhysics.CustomImages.Parent = Me.ApplyNetPhysics
        Me.ApplyNetPhysics.FillColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ApplyNetPhysics.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyNetPhysics.ForeColor = System.Drawing.Color.White
        Me.ApplyNetPhysics.HoverState.Parent = Me.ApplyNetPhysics
        Me.ApplyNetPhysics.Location = New System.Drawing.Point(41, 82)
        Me.ApplyNetPhysics.Name = "ApplyNetPhysics"
        Me.ApplyNetPhysics.ShadowDecoration.Parent = Me.ApplyNetPhysics
        Me.ApplyNetPhysics.Size = New System.Drawing.Size(180, 45)
        Me.ApplyNetPhysics.TabIndex = 12
        Me.ApplyNetPhysics.Text = "Apply"
        '
        'NetPhysicsitems
        '
        Me.NetPhysicsitems.Animated = True
        Me.NetPhysicsitems.BackColor = System.Drawing.Color.Transparent
        Me.NetPhysicsitems.BorderRadius = 10
        Me.NetPhysicsitems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetPhysicsitems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NetPhysicsitems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NetPhysicsitems.FocusedColor = System.Drawing.Color.Empty
        Me.NetPhysicsitems.FocusedState.Parent = Me.NetPhysicsitems
        Me.NetPhysicsitems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.NetPhysicsitems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.NetPhysicsitems.FormattingEnabled = True
        Me.NetPhysicsitems.HoverState.Parent = Me.NetPhysicsitems
        Me.NetPhysicsitems.IntegralHeight = False
        Me.NetPhysicsitems.ItemHeight = 30
        Me.NetPhysicsitems.Items.AddRange(New Object() {"2 Joints", "3 Joints", "4 Joints", "5 Joints "})
        Me.NetPhysicsitems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NetPhysicsitems.ItemsAppearance.Parent = Me.NetPhysicsitems
        Me.NetPhysicsitems.Location = New System.Drawing.Point(6, 19)
        Me.NetPhysicsitems.Name = "NetPhysicsitems"
        Me.NetPhysicsitems.ShadowDecoration.Parent = Me.NetPhysicsitems
        Me.NetPhysicsitems.Size = New System.Drawing.Size(257, 36)
        Me.NetPhysicsitems.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.NetPhysicsitems.TabIndex = 11
        '
        'NetWeavePreview
        '
        Me.NetWeavePreview.BackColor = System.Drawing.Color.Transparent
        Me.NetWeavePreview.FillColor = System.Drawing.Color.Transparent
        Me.NetWeavePreview.Location = New System.Drawing.Point(401, 42)
        Me.NetWeavePreview.Name = "NetWeavePreview"
        Me.NetWeavePreview.ShadowDecoration.Enabled = True
        Me.NetWeavePreview.ShadowDecoration.Parent = Me.NetWeavePreview
        Me.NetWeavePreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.NetWeavePreview.Size = New System.Drawing.Size(269, 234)
        Me.NetWeavePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NetWeavePreview.TabIndex = 23
        Me.NetWeavePreview.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ApplyNetWeave)
        Me.GroupBox1.Controls.Add(Me.NetWeaveItems)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(400, 289)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 141)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Your Favourite Goal Net Weave"
        '
        'ApplyNetWeave
        '
        Me.ApplyNetWeave.CheckedState.Parent = Me.ApplyNetWeave
        Me.ApplyNetWeave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyNetWeave.CustomImages.Parent = Me.ApplyNetWeave
        Me.ApplyNetWeave.FillColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ApplyNetWeave.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyNetWeave.ForeColor = System.Drawing.Color.White
        Me.ApplyNetWeave.HoverState.Parent = Me.ApplyNetWeave
        Me.ApplyNetWeave.Location = New System.Drawing.Point(41, 82)
        Me.ApplyNetWeave.Name = "ApplyNetWeave"
        Me.ApplyNetWeave.ShadowDecoration.Parent = Me.ApplyNetWeave
        Me.ApplyNetWeave.Size = New System.Drawing.Size(180, 45)
        Me.ApplyNetWeave.TabIndex = 12
        Me.ApplyNetWeave.Text = "Apply"
        '
        'NetWeaveItems
        '
        Me.NetWeaveItems.Animated = True
        Me.NetWeaveItems.BackColor = System.Drawing.Color.Transparent
        Me.NetWeaveItems.BorderRadius = 10
        Me.NetWeaveItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetWeaveItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.NetWeaveItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NetWeaveItems.FocusedColor = System.Drawing.Color.Empty
        Me.NetWeaveItems.FocusedState.Parent = Me.NetWeaveItems
        Me.NetWeaveItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.NetWeaveItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.NetWeaveItems.FormattingEnabled = True
        Me.NetWeaveItems.HoverState.Parent = Me.NetWeaveItems
        Me.NetWeaveItems.IntegralHeight = False
        Me.NetWeaveItems.ItemHeight = 30
        Me.NetWeaveItems.Items.AddRange(New Object() {"Hexagonal", "Square"})
        Me.NetWeaveItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NetWeaveItems.ItemsAppearance.Parent = Me.NetWeaveItems
        Me.NetWeaveItems.Location = New System.Drawing.Point(6, 19)
        Me.NetWeaveItems.Name = "NetWeaveItems"
        Me.NetWeaveItems.ShadowDecoration.Parent = Me.NetWeaveItems
        Me.NetWeaveItems.Size = New System.Drawing.Size(257, 36)
        Me.NetWeaveItems.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.NetWeaveItems.TabIndex = 11
        '
        'NetStyle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.CYMELIX.My.Resources.Resources.BG
        Me.ClientSize = New System.Drawing.Size(793, 439)
        Me.Controls.Add(Me.NetWeavePreview)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.NetStyleTITLE)
        Me.Controls.Add(Me.NetPhysicsPreview)
        Me.Controls.Add(Me.GroupBox4)
        Me.DoubleBuffered = True
        Me.Name = "NetStyle"
        Me.Text = "NetStyle"
        CType(Me.NetPhysicsPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NetWeavePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NetStyleTITLE As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents NetPhysicsPreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyNetPhysics As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents NetPhysicsitems As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents NetWeavePreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyNetWeave As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents NetWeaveItems As Guna.UI2.WinForms.Guna2ComboBox
End Class
