<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuStyleForm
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ApplyMenuStyle = New Guna.UI2.WinForms.Guna2Button()
        Me.MenuStyleItems = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.MenuStyleTITLE = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.MenuStylePreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.GroupBox4.SuspendLayout()
        CType(Me.MenuStylePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ApplyMenuStyle)
        Me.GroupBox4.Controls.Add(Me.MenuStyleItems)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 370)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select MENU STYLE"
        '
        'ApplyMenuStyle
        '
        Me.ApplyMenuStyle.CheckedState.Parent = Me.ApplyMenuStyle
        Me.ApplyMenuStyle.CustomImages.Parent = Me.ApplyMenuStyle
        Me.ApplyMenuStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyMenuStyle.ForeColor = System.Drawing.Color.White
        Me.ApplyMenuStyle.HoverState.Parent = Me.ApplyMenuStyle
        Me.ApplyMenuStyle.Location = New System.Drawing.Point(40, 316)
        Me.ApplyMenuStyle.Name = "ApplyMenuStyle"
        Me.ApplyMenuStyle.ShadowDecoration.Parent = Me.ApplyMenuStyle
        Me.ApplyMenuStyle.Size = New System.Drawing.Size(180, 45)
        Me.ApplyMenuStyle.TabIndex = 13
        Me.ApplyMenuStyle.Text = "Apply"
        '
        'MenuStyleItems
        '
        Me.MenuStyleItems.Animated = True
        Me.MenuStyleItems.BackColor = System.Drawing.Color.Transparent
        Me.MenuStyleItems.BorderRadius = 10
        Me.MenuStyleItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MenuStyleItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MenuStyleItems.FocusedColor = System.Drawing.Color.Empty
        Me.MenuStyleItems.FocusedState.Parent = Me.MenuStyleItems
        Me.MenuStyleItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MenuStyleItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MenuStyleItems.FormattingEnabled = True
        Me.MenuStyleItems.HoverState.Parent = Me.MenuStyleItems
        Me.MenuStyleItems.ItemHeight = 30
        Me.MenuStyleItems.Items.AddRange(New Object() {"LANTATO MENU", "DARK MENU", "FOOTBALL MANAGER 22 MENU", "NEON MENU", "EAFC 24 MENU", "eFootball 24 Menu", "EURO 24"})
        Me.MenuStyleItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MenuStyleItems.ItemsAppearance.Parent = Me.MenuStyleItems
        Me.MenuStyleItems.Location = New System.Drawing.Point(6, 19)
        Me.MenuStyleItems.Name = "MenuStyleItems"
        Me.MenuStyleItems.ShadowDecoration.Parent = Me.MenuStyleItems
        Me.MenuStyleItems.Size = New System.Drawing.Size(257, 36)
        Me.MenuStyleItems.TabIndex = 11
        Me.MenuStyleItems.TextTransform = Guna.UI2.WinForms.Enums.TextTransform.None
        '
        'MenuStyleTITLE
        '
        Me.MenuStyleTITLE.BackColor = System.Drawing.Color.Transparent
        Me.MenuStyleTITLE.ForeColor = System.Drawing.Color.White
        Me.MenuStyleTITLE.IsSelectionEnabled = False
        Me.MenuStyleTITLE.Location = New System.Drawing.Point(287, 13)
        Me.MenuStyleTITLE.Name = "MenuStyleTITLE"
        Me.MenuStyleTITLE.Size = New System.Drawing.Size(133, 15)
        Me.MenuStyleTITLE.TabIndex = 10
        Me.MenuStyleTITLE.Text = "MENU STYLE SWITCHER"
        '
        'MenuStylePreview
        '
        Me.MenuStylePreview.BackColor = System.Drawing.Color.Transparent
        Me.MenuStylePreview.Location = New System.Drawing.Point(302, 61)
        Me.MenuStylePreview.Name = "MenuStylePreview"
        Me.MenuStylePreview.ShadowDecoration.Enabled = True
        Me.MenuStylePreview.ShadowDecoration.Parent = Me.MenuStylePreview
        Me.MenuStylePreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.MenuStylePreview.Size = New System.Drawing.Size(658, 370)
        Me.MenuStylePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MenuStylePreview.TabIndex = 11
        Me.MenuStylePreview.TabStop = False
        '
        'Guna2AnimateWindow1
        '
        Me.Guna2AnimateWindow1.AnimationType = Guna.UI2.WinForms.Guna2AnimateWindow.AnimateWindowType.AW_BLEND
        Me.Guna2AnimateWindow1.Interval = 3000
        '
        'MenuStyleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.MenuStylePreview)
        Me.Controls.Add(Me.MenuStyleTITLE)
        Me.Controls.Add(Me.GroupBox4)
        Me.DoubleBuffered = True
        Me.Name = "MenuStyleForm"
        Me.Text = "StartScreenForm"
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.MenuStylePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents MenuStyleTITLE As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents MenuStyleItems As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents MenuStylePreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents ApplyMenuStyle As Guna.UI2.WinForms.Guna2Button
End Class
