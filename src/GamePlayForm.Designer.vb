<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GamePlayForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.GamePlayTITLE = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.GameplayPreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ApplyGameplay = New Guna.UI2.WinForms.Guna2Button()
        Me.GameplayItems = New Guna.UI2.WinForms.Guna2ComboBox()
        CType(Me.GameplayPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2AnimateWindow1
        '
        Me.Guna2AnimateWindow1.AnimationType = Guna.UI2.WinForms.Guna2AnimateWindow.AnimateWindowType.AW_HOR_POSITIVE
        Me.Guna2AnimateWindow1.Interval = 3000
        '
        'GamePlayTITLE
        '
        Me.GamePlayTITLE.BackColor = System.Drawing.Color.Transparent
        Me.GamePlayTITLE.ForeColor = System.Drawing.Color.White
        Me.GamePlayTITLE.IsSelectionEnabled = False
        Me.GamePlayTITLE.Location = New System.Drawing.Point(287, 13)
        Me.GamePlayTITLE.Name = "GamePlayTITLE"
        Me.GamePlayTITLE.Size = New System.Drawing.Size(93, 15)
        Me.GamePlayTITLE.TabIndex = 10
        Me.GamePlayTITLE.Text = "GamePlay Selector"
        '
        'GameplayPreview
        '
        Me.GameplayPreview.BackColor = System.Drawing.Color.Transparent
        Me.GameplayPreview.Location = New System.Drawing.Point(302, 61)
        Me.GameplayPreview.Name = "GameplayPreview"
        Me.GameplayPreview.ShadowDecoration.Enabled = True
        Me.GameplayPreview.ShadowDecoration.Parent = Me.GameplayPreview
        Me.GameplayPreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.GameplayPreview.Size = New System.Drawing.Size(658, 370)
        Me.GameplayPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GameplayPreview.TabIndex = 13
        Me.GameplayPreview.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ApplyGameplay)
        Me.GroupBox4.Controls.Add(Me.GameplayItems)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 370)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select GamePlay"
        '
        'ApplyGameplay
        '
        Me.ApplyGameplay.CheckedState.Parent = Me.ApplyGameplay
        Me.ApplyGameplay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ApplyGameplay.CustomImages.Parent = Me.ApplyGameplay
        Me.ApplyGameplay.FillColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ApplyGameplay.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyGameplay.ForeColor = System.Drawing.Color.White
        Me.ApplyGameplay.HoverState.Parent = Me.ApplyGameplay
        Me.ApplyGameplay.Location = New System.Drawing.Point(40, 316)
        Me.ApplyGameplay.Name = "ApplyGameplay"
        Me.ApplyGameplay.ShadowDecoration.Parent = Me.ApplyGameplay
        Me.ApplyGameplay.Size = New System.Drawing.Size(180, 45)
        Me.ApplyGameplay.TabIndex = 12
        Me.ApplyGameplay.Text = "Apply"
        '
        'GameplayItems
        '
        Me.GameplayItems.Animated = True
        Me.GameplayItems.BackColor = System.Drawing.Color.Transparent
        Me.GameplayItems.BorderRadius = 10
        Me.GameplayItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GameplayItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GameplayItems.FocusedColor = System.Drawing.Color.Empty
        Me.GameplayItems.FocusedState.Parent = Me.GameplayItems
        Me.GameplayItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.GameplayItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.GameplayItems.FormattingEnabled = True
        Me.GameplayItems.HoverState.Parent = Me.GameplayItems
        Me.GameplayItems.IntegralHeight = False
        Me.GameplayItems.ItemHeight = 30
        Me.GameplayItems.Items.AddRange(New Object() {"Professionals Gameplay 1", "Professionals Gameplay 2", "Default Gameplay"})
        Me.GameplayItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GameplayItems.ItemsAppearance.Parent = Me.GameplayItems
        Me.GameplayItems.Location = New System.Drawing.Point(6, 19)
        Me.GameplayItems.Name = "GameplayItems"
        Me.GameplayItems.ShadowDecoration.Parent = Me.GameplayItems
        Me.GameplayItems.Size = New System.Drawing.Size(257, 36)
        Me.GameplayItems.TabIndex = 11
        Me.GameplayItems.TextTransform = Guna.UI2.WinForms.Enums.TextTransform.UpperCase
        '
        'GamePlayForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.GameplayPreview)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GamePlayTITLE)
        Me.DoubleBuffered = True
        Me.Name = "GamePlayForm"
        Me.Text = "BodyStyleForm"
        CType(Me.GameplayPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents GamePlayTITLE As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents GameplayPreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ApplyGameplay As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GameplayItems As Guna.UI2.WinForms.Guna2ComboBox
End Class
